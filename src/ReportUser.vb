''' <summary>
''' Loads the chapter list with the form. Each chapter choice reruns the parameterized personal
''' query into the dataset and binds it to the Crystal report shown in the viewer.
''' </summary>
Public Class ReportUser
    Private Sub ReportUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)

    End Sub

    Private Sub cmbChapter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbChapter.SelectedIndexChanged
        Me.CrystalReportViewer1.ReportSource = Nothing
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportPersonal1
        Me.DsRP1.Clear()
        Me.sdaRP.SelectCommand.Parameters(0).Value = Me.cmbChapter.SelectedValue
        Me.sdaRP.Fill(Me.DsRP1)
        ' This comes after Fill so the report gets the new chapter's rows.
        Me.CrystalReportPersonal1.SetDataSource(Me.DsRP1)
    End Sub

End Class
