<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportOstan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportOstan))
        Me.sqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.sdaChapter = New System.Data.SqlClient.SqlDataAdapter
        Me.sqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.DsChapter1 = New BimeVB.dsChapter
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.CrystalReportChapter1 = New BimeVB.CrystalReportChapter
        CType(Me.DsChapter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sqlConnection1
        '
        Me.sqlConnection1.ConnectionString = Global.BimeVB.My.MySettings.Default.Database1ConnectionString
        Me.sqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'sdaChapter
        '
        Me.sdaChapter.SelectCommand = Me.sqlSelectCommand1
        Me.sdaChapter.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Chapter", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idChapter", "idChapter"), New System.Data.Common.DataColumnMapping("nameChapter", "nameChapter"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("codeAmval", "codeAmval"), New System.Data.Common.DataColumnMapping("nameRoom", "nameRoom"), New System.Data.Common.DataColumnMapping("MB", "MB"), New System.Data.Common.DataColumnMapping("CPU", "CPU"), New System.Data.Common.DataColumnMapping("HDD", "HDD"), New System.Data.Common.DataColumnMapping("RAM", "RAM"), New System.Data.Common.DataColumnMapping("FDD", "FDD"), New System.Data.Common.DataColumnMapping("VGA", "VGA"), New System.Data.Common.DataColumnMapping("MONITOR", "MONITOR"), New System.Data.Common.DataColumnMapping("POWER", "POWER"), New System.Data.Common.DataColumnMapping("MOUSE", "MOUSE"), New System.Data.Common.DataColumnMapping("SOUND", "SOUND"), New System.Data.Common.DataColumnMapping("SPEAKER", "SPEAKER"), New System.Data.Common.DataColumnMapping("CDROM", "CDROM"), New System.Data.Common.DataColumnMapping("CDRW", "CDRW"), New System.Data.Common.DataColumnMapping("DVDROM", "DVDROM"), New System.Data.Common.DataColumnMapping("DVDRW", "DVDRW"), New System.Data.Common.DataColumnMapping("COMBO", "COMBO"), New System.Data.Common.DataColumnMapping("Garranty", "Garranty"), New System.Data.Common.DataColumnMapping("dateGarranty", "dateGarranty"), New System.Data.Common.DataColumnMapping("other", "other")})})
        '
        'sqlSelectCommand1
        '
        Me.sqlSelectCommand1.CommandText = resources.GetString("sqlSelectCommand1.CommandText")
        Me.sqlSelectCommand1.Connection = Me.sqlConnection1
        '
        'DsChapter1
        '
        Me.DsChapter1.DataSetName = "dsChapter"
        Me.DsChapter1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(8, 12)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportChapter1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(959, 530)
        Me.CrystalReportViewer1.TabIndex = 15
        '
        'ReportOstan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(973, 599)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "ReportOstan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارشات استانی"
        CType(Me.DsChapter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents sqlConnection1 As System.Data.SqlClient.SqlConnection
    Private WithEvents sdaChapter As System.Data.SqlClient.SqlDataAdapter
    Private WithEvents sqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DsChapter1 As BimeVB.dsChapter
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CrystalReportChapter1 As BimeVB.CrystalReportChapter
End Class
