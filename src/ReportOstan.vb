''' <summary>
''' Report of the whole province: the computer cases of every branch.
''' </summary>
Public Class ReportOstan

    Private Sub ReportOstan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DsChapter1.Clear()
        sdaChapter.Fill(DsChapter1)
        CrystalReportChapter1.SetDataSource(DsChapter1)
    End Sub
End Class
