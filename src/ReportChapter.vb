''' <summary>
''' Fills the chapter list on load, rebuilds the viewer's report for the chosen chapter on each
''' selection, and opens a second report form modally.
''' </summary>
Public Class ReportChapter

    Private Sub ReportChapter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
    End Sub

    Private Sub cmbChapter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbChapter.SelectedIndexChanged
        CrystalReportViewer1.ReportSource = Nothing
        CrystalReportViewer1.ReportSource = CrystalReportChapter1

        ' Clearing first keeps rows from the previously chosen chapter out of the refilled
        ' dataset.
        DsChapter1.Clear()

        sdaChapter.SelectCommand.Parameters(0).Value = cmbChapter.SelectedValue

        sdaChapter.Fill(DsChapter1)

        CrystalReportChapter1.SetDataSource(DsChapter1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim page As New ReportChapter2

        page.ShowDialog()
        ' ShowDialog returns only after the form closes, so disposing it here happens after use.
        page.Dispose()
    End Sub
End Class
