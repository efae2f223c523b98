' Maintains chapter rows on a form. On load it fills the chapter and user-type tables of a typed
' dataset. Its buttons insert or delete chapters with parameterized SQL on the shared connection,
' or write grid edits back through the table adapter. Save and delete both run the edit handler
' first, then their own command, then refill the chapter table so the grid matches the database.
Imports System.Data.SqlClient
Public Class Chapter

    ''' <summary>
    ''' One connection and one command serve every handler. Each handler opens the connection and
    ''' closes it in a Finally, so it is closed before the next click even when the command fails.
    ''' </summary>
    Dim connection As New SqlConnection(My.Settings.Database1ConnectionString)
    Dim command As New SqlCommand

    Private Sub Chapter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        Me.TypeUserTableAdapter.Fill(Me.Database1DataSet.TypeUser)
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' With nothing selected, only a message is shown and nothing is written or deleted.
        If dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
            Exit Sub

        End If
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)
        connection.Open()
        Try
            command.Connection = connection
            command.CommandText = "DELETE FROM Chapter" & vbCrLf & " WHERE (idChapter = @idChapter ) "
            Dim rows As Integer
            For Each row As DataGridViewRow In dataGridView1.SelectedRows
                ' The shared command keeps parameters from the last use, so without this clear
                ' @idChapter would be added twice.
                command.Parameters.Clear()
                ' The first grid column is taken as the chapter key.
                command.Parameters.AddWithValue("@idChapter", row.Cells(0).Value)
                ' Affected counts are summed over the selection, so three selected rows that each
                ' delete one record give 3, and the message appears if at least one was removed.
                rows += command.ExecuteNonQuery
            Next
            If rows > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
        Finally
            connection.Close()
        End Try
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        btnEdit_Click(sender, e)
        connection.Open()
        Try
            command.Connection = connection
            ' If ExecuteNonQuery throws, the Finally closes the connection and the exception
            ' leaves the handler before the name box is cleared or the grid refilled.
            command.CommandText = "INSERT INTO Chapter (idChapter,nameChapter)" & vbCrLf & " VALUES(@idChapter,@nameChapter)"
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@idChapter", Me.txtCode.Text)
            command.Parameters.AddWithValue("@nameChapter", Me.nameChapterTextBox.Text)
            Dim r As Integer = command.ExecuteNonQuery
            If r > 0 Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If
        Finally
            connection.Close()
        End Try
        ' Only the name box is cleared, so the code text stays for the next entry.
        Me.nameChapterTextBox.Text = ""
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' EndEdit commits the grid's current edit into the dataset row so that Update sees it.
        Me.ChapterBindingSource.EndEdit()
        Me.ChapterTableAdapter.Update(Me.Database1DataSet.Chapter)
    End Sub
End Class
