' Maintains the TypeUser table from a form whose grid is bound to a dataset that a table adapter
' fills. Inserts and deletes go straight to the database through parameterized commands on a fresh
' connection. Each first pushes pending grid edits through the adapter, then refills the dataset
' so the grid matches the database.
Imports System.Data.SqlClient
Public Class typePersonal

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim cnn As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        Dim cmd As New SqlClient.SqlCommand
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)
        cnn.Open()
        Try
            cmd.Connection = cnn
            cmd.CommandText = "INSERT INTO TypeUser (Comment)" & vbCrLf & _
            " VALUES(@Comment)"
            cmd.Parameters.AddWithValue("@Comment", commentTextBox.Text)
            Dim counter As Integer = cmd.ExecuteNonQuery()
            ' counter is the number of rows affected.
            If (counter > 0) Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If
        Finally
            cnn.Close()
        End Try
        ' These run after the Finally, so they also run when no row was inserted; if
        ' ExecuteNonQuery throws, the connection still closes but neither runs.
        commentTextBox.Text = ""
        Me.TypeUserTableAdapter.Fill(Me.Database1DataSet.TypeUser)
    End Sub

    Private Sub typePersonal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TypeUserTableAdapter.Fill(Me.Database1DataSet.TypeUser)

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' EndEdit commits the grid's current edit into the dataset row so that Update sees it and
        ' writes it back.
        Me.TypeUserBindingSource.EndEdit()
        Me.TypeUserTableAdapter.Update(Me.Database1DataSet.TypeUser)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If (dataGridView1.SelectedRows.Count = 0) Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
        Else
            Dim cnn As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
            Dim cmd As New SqlClient.SqlCommand
            btnEdit_Click(sender, e)
            cnn.Open()
            Try
                cmd.Connection = cnn
                cmd.CommandText = "DELETE FROM TypeUser" & vbCrLf & _
                " WHERE (idTypeUser=@idTypeUser ) "
                Dim counter As Integer
                ' Each selected row gets its own DELETE, and counter sums the affected rows, so
                ' deleting two existing ids gives 2 and one message.
                For Each row As DataGridViewRow In dataGridView1.SelectedRows
                    ' Clearing the parameters on each pass keeps the command from holding a second
                    ' @idTypeUser.
                    cmd.Parameters.Clear()
                    ' Cell 0 is taken as the key; a Nothing value becomes DBNull, and an equality
                    ' test against NULL matches no row.
                    cmd.Parameters.AddWithValue("@idTypeUser", If(row.Cells(0).Value, DBNull.Value))
                    counter += cmd.ExecuteNonQuery()
                Next
                If (counter > 0) Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If
            Finally
                cnn.Close()
            End Try
            Me.TypeUserTableAdapter.Fill(Me.Database1DataSet.TypeUser)
        End If
    End Sub
End Class
