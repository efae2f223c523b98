Imports System.Data.SqlClient
Public Class Belonging

    ''' <summary>
    ''' Fills the Belonging grid and the Chapter list, then points the branch combo at the Chapter
    ''' binding's current position, which is the first branch after a fill, or no selection when the
    ''' table is empty.
    ''' </summary>
    Private Sub Belonging_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BelongingTableAdapter.Fill(Me.Database1DataSet.Belonging)
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        cmbShobe.SelectedIndex = ChapterBindingSource.Position

    End Sub

   
    ''' <summary>
    ''' Adds one Belonging row from the input controls with a parameterized INSERT, then clears the
    ''' inputs and refills the grid so the new row appears.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim conn As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        Dim command As New SqlClient.SqlCommand
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)
        conn.Open()
        Try
            command.Connection = conn
            'query insert
            command.CommandText = "INSERT INTO Belonging" & vbNewLine & _
                    " (idChapter, codeamval, type, model, mark, NoSeriyal)" & vbNewLine & _
                    " VALUES(@idChapter, @codeamval, @type, @model, @mark, @NoSeriyal)"
            ' SelectedValue is the branch's idChapter, set as ValueMember. With no branches loaded it
            ' is Nothing, and the row is stored with no branch.
            command.Parameters.AddWithValue("@idChapter", If(cmbShobe.SelectedValue, DBNull.Value))
            command.Parameters.AddWithValue("@codeamval", codeamvalTextBox.Text)
            command.Parameters.AddWithValue("@type", cmbtype.Text)
            command.Parameters.AddWithValue("@model", modelTextBox.Text)
            command.Parameters.AddWithValue("@mark", markTextBox.Text)
            command.Parameters.AddWithValue("@NoSeriyal", noSeriyalTextBox.Text)
            Dim counter As Integer
            counter = command.ExecuteNonQuery()
            ' ExecuteNonQuery returns the number of rows inserted, so the success message shows
            ' only when the row was written.
            If counter > 0 Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If
        Finally
            conn.Close()
        End Try
        ' The type combo is not cleared, so the same type carries over to the next entry.
        noSeriyalTextBox.Text = ""
        codeamvalTextBox.Text = ""
        modelTextBox.Text = ""
        markTextBox.Text = ""
        Me.BelongingTableAdapter.Fill(Me.Database1DataSet.Belonging)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' EndEdit commits the grid's pending edit into the DataSet; without it, Update would not
        ' send the row still being edited.
        Me.BelongingBindingSource.EndEdit()
        Me.BelongingTableAdapter.Update(Me.Database1DataSet.Belonging)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' With no selected rows there is nothing to delete, so the method stops before opening a
        ' connection.
        If dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
            Exit Sub
        End If
        Dim conn As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        Dim command As New SqlClient.SqlCommand
        ' Grid edits are written before the delete because the refill at the end would otherwise
        ' discard them.
        btnEdit_Click(sender, e)
        conn.Open()
        Try
            command.Connection = conn
            command.CommandText = "DELETE FROM Belonging" & vbNewLine & _
                    " WHERE (idBelonging = @idBelonging ) "
            Dim counter As Integer
            ' One command serves every selected row; the parameter is cleared each pass so it is
            ' not added twice, and cell 0 supplies that row's key.
            For Each row As DataGridViewRow In dataGridView1.SelectedRows
                command.Parameters.Clear()
                command.Parameters.AddWithValue("@idBelonging", row.Cells(0).Value)
                ' The counts add up, so deleting three selected rows gives 3.
                counter += command.ExecuteNonQuery()
            Next
            If counter > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
        Finally
            conn.Close()
        End Try
        Me.BelongingTableAdapter.Fill(Me.Database1DataSet.Belonging)
    End Sub

End Class
