''' <summary>
''' Loads the chapter list when the form opens. Each chapter choice then refills the room dataset
''' from a query that takes the chosen chapter, and binds those rows to the Crystal report in the
''' viewer.
''' </summary>
Public Class ReportRoom
    Private Sub ReportRoom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)

    End Sub

    Private Sub cmbChapter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbChapter.SelectedIndexChanged
        Me.CrystalReportViewer1.ReportSource = Nothing
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportchapterRoom1
        ' Clearing first keeps the previous chapter's rows out of the report, since Fill adds to
        ' rows already in the dataset.
        Me.DsChapterRoom1.Clear()
        Me.sdaChapterRoom.SelectCommand.Parameters(0).Value = Me.cmbChapter.SelectedValue
        Me.sdaChapterRoom.Fill(Me.DsChapterRoom1)
        Me.CrystalReportchapterRoom1.SetDataSource(Me.DsChapterRoom1)
    End Sub

    Private Sub idChapterLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
