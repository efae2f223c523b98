' Stand-in for the Crystal Reports runtime for BimeVB: lays out no .rpt file;
' the viewer shows the report's data rows in a grid.

Namespace CrystalDecisions.Shared

    ''' <summary>Export settings; BimeVB only names this type in a ToolboxBitmap attribute.</summary>
    Public Class ExportOptions
    End Class

End Namespace
