Imports System.Data.SqlClient
''' <summary>
''' Room editing form, where the grid, the RoomBindingSource and the table adapters all share
''' Database1DataSet.Room.
''' </summary>
Public Class Room

    ''' <summary>
    ''' The insert goes straight to the database with its own connection and does not use the
    ''' RoomTableAdapter.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim Conn As New SqlConnection _
        (My.Settings.Database1ConnectionString)
        Dim com As New SqlCommand
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)

        Conn.Open()
        Try
            com.Connection = Conn
            com.CommandText = "INSERT INTO Room (idChapter, name)" + _
            vbCrLf + " VALUES(@idChapter, @name)"
            ' SelectedValue is idChapter through ValueMember; with no branch selected it is Nothing
            ' and the room is stored with no branch.
            com.Parameters.AddWithValue("@idChapter", If(cmbChapter.SelectedValue, DBNull.Value))
            com.Parameters.AddWithValue("@name", nameTextBox.Text)

            ' A one-row insert returns 1, so the message shows only when the row was written; a
            ' SQL error skips the message, the clearing and the reload, and Finally still closes
            ' the connection.
            Dim result As Integer = com.ExecuteNonQuery()

            If result > 0 Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If

        Finally
            Conn.Close()
        End Try
        nameTextBox.Text = ""
        ' The grid reloads so the new row shows with its generated idRoom; ClearBeforeFill
        ' replaces the rows, whose edits were written above.
        Me.RoomTableAdapter.Fill(Me.Database1DataSet.Room)

    End Sub

    Private Sub Room_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        Me.RoomTableAdapter.Fill(Me.Database1DataSet.Room)
        ' Sets the combo to the chapter binding's current position after the fill.
        cmbChapter.SelectedIndex = ChapterBindingSource.Position

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' EndEdit commits the grid's current-row edit into the DataTable; without it, Update would
        ' miss that row.
        Me.RoomBindingSource.EndEdit()
        Me.RoomTableAdapter.Update(Me.Database1DataSet.Room)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
        Else
            Dim Conn As New SqlConnection _
           (My.Settings.Database1ConnectionString)
            Dim com As New SqlCommand
            ' Pending edits are saved before the delete, because the refill below replaces every
            ' row.
            btnEdit_Click(sender, e)

            Conn.Open()
            Try
                com.Connection = Conn
                com.CommandText = "DELETE FROM Room" & _
                vbCrLf & " WHERE (idRoom=@idRoom ) "
                Dim result As Integer
                ' One command serves all selected rows, and its parameters are cleared on each
                ' pass so @idRoom is never added twice. Cells(0) is used as the idRoom key, so
                ' deleting three matching rows adds up to a result of 3.
                For Each row As DataGridViewRow In dataGridView1.SelectedRows
                    com.Parameters.Clear()
                    com.Parameters.AddWithValue("@idRoom", row.Cells(0).Value)

                    result += com.ExecuteNonQuery()
                Next

                ' If none of the ids match, result stays 0 and no message is shown.
                If result > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If

            Finally
                Conn.Close()
            End Try
            Me.RoomTableAdapter.Fill(Me.Database1DataSet.Room)


        End If

    End Sub

End Class
