''' <summary>
''' Continuation of a branch's report, opened by ReportChapter's "ادامه مطالب" button. It runs the
''' same branch query and shows the second part of the report.
''' </summary>
Public Class ReportChapter2

    Private Sub ReportChapter2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
    End Sub

    Private Sub cmbChapter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbChapter.SelectedIndexChanged
        CrystalReportViewer1.ReportSource = Nothing
        CrystalReportViewer1.ReportSource = CrystalReportchapter21
        DsChapter1.Clear()
        sdaChapter.SelectCommand.Parameters(0).Value = cmbChapter.SelectedValue
        sdaChapter.Fill(DsChapter1)
        CrystalReportchapter21.SetDataSource(DsChapter1)
    End Sub
End Class
