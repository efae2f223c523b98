' Adds, edits and deletes records in the Personal table, with the chapter and user type picked
' from combo boxes bound to their lookup tables. On load it fills the typed dataset tables and
' also DsPersonal1 through sdaPersonal. Save and delete first push pending grid edits through
' btnEdit_Click, then run their own parameterized SQL on a new connection. Afterwards they refill
' both the grid's Personal table and DsPersonal1 so the form shows the database's current state.
Imports System.Data.SqlClient

Public Class Personal

    Private Sub Personal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The highest idPersonal + 1 is the next personnel number shown in IdPersonalTextBox, e.g. 6
        ' when the highest is 5. Clear first, or Fill appends a row and the box keeps the stale first
        ' one.
        DsPersonal1.Clear()
        sdaPersonal.Fill(DsPersonal1)
        Me.TypeUserTableAdapter.Fill(Me.Database1DataSet.TypeUser)
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        Me.PersonalTableAdapter.Fill(Me.Database1DataSet.Personal)
        ' A BindingSource's Position is the index of its current row, or -1 for an empty list, so
        ' an empty lookup table leaves that combo with no selection.
        cmbChapter.SelectedIndex = ChapterBindingSource.Position
        cmbtype.SelectedIndex = TypeUserBindingSource.Position
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim sql As New SqlConnection(My.Settings.Database1ConnectionString)
        Dim cmd As New SqlCommand
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)
        sql.Open()
        Try
            cmd.Connection = sql
            cmd.CommandText = "INSERT INTO Personal (idChapter, idTypeUser, name)" & vbCrLf & " VALUES (@idChapter,@idTypeUser,@name)"
            ' An empty combo list leaves SelectedValue Nothing, and the person is stored without
            ' that branch or user type.
            cmd.Parameters.AddWithValue("@idChapter", If(cmbChapter.SelectedValue, DBNull.Value))
            cmd.Parameters.AddWithValue("@idTypeUser", If(cmbtype.SelectedValue, DBNull.Value))
            cmd.Parameters.AddWithValue("@name", nameTextBox.Text)
            ' A failed INSERT throws; Finally still closes the connection, but the exception skips
            ' the clearing and refills below.
            Dim rowsAffected As Integer = cmd.ExecuteNonQuery
            If rowsAffected > 0 Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If
        Finally
            sql.Close()
        End Try
        ' Both Personal copies are refilled, DsPersonal1 cleared first as on load, so the new row
        ' appears.
        Me.nameTextBox.Text = ""
        Me.PersonalTableAdapter.Fill(Me.Database1DataSet.Personal)
        DsPersonal1.Clear()
        sdaPersonal.Fill(DsPersonal1)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.PersonalBindingSource.EndEdit()
        Me.PersonalTableAdapter.Update(Me.Database1DataSet.Personal)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' SelectedRows counts only whole selected rows, not single selected cells.
        If dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
            Exit Sub
        End If
        Dim sql As New SqlConnection(My.Settings.Database1ConnectionString)
        Dim cmd As New SqlCommand
        btnEdit_Click(sender, e)
        sql.Open()
        Try
            cmd.Connection = sql
            cmd.CommandText = "DELETE FROM Personal" & vbCrLf & " WHERE (idPersonal=@idPersonal ) "
            Dim rowsAffected As Integer
            For Each row As DataGridViewRow In dataGridView1.SelectedRows
                ' One command serves every row, so the old @idPersonal is removed before each new
                ' one is added.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@idPersonal", row.Cells(0).Value)
                ' Counts are summed, so deleting three selected rows gives 3.
                rowsAffected += cmd.ExecuteNonQuery
            Next
            If rowsAffected > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
        Finally
            sql.Close()
        End Try
        ' The refill drops the deleted rows from both the grid and DsPersonal1.
        Me.PersonalTableAdapter.Fill(Me.Database1DataSet.Personal)
        DsPersonal1.Clear()
        sdaPersonal.Fill(DsPersonal1)
    End Sub
End Class
