' A form that lists NetworkPower rows in a grid bound to a typed dataset, with a Chapter list in a
' combo box, inserts a new row from text boxes and deletes the selected grid rows with direct SQL
' commands. On load both tables are filled from the database. Insert and delete first push grid
' edits through the table adapter by calling the edit handler, then run their command on their own
' connection, then refill NetworkPower so the grid matches the database.
Imports System.Data.SqlClient


Public Class Network

    Private Sub Network_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NetworkPowerTableAdapter.Fill(Me.Database1DataSet.NetworkPower)
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        ' Copies the binding source's current position into the combo box: position 0 selects the
        ' first chapter, and an empty Chapter table gives -1, which leaves nothing selected.
        cmbChapter.SelectedIndex = ChapterBindingSource.Position

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Commits the cell still being edited into its dataset row; without it, Update would not
        ' see that edit.
        Me.NetworkPowerBindingSource.EndEdit()
        ' Writes the added, changed and deleted rows of the NetworkPower table back to the
        ' database through the adapter's commands.
        Me.NetworkPowerTableAdapter.Update(Database1DataSet.NetworkPower)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim con As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)

        Dim cmd As New SqlCommand
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)
        con.Open()
        Try
            cmd.Connection = con
            cmd.CommandText = ("INSERT INTO NetworkPower" & vbCrLf & " (idChapter, codeamval, Noserial, model, typeDastgah)" & vbCrLf & " VALUES(@idChapter,@codeamval,@Noserial,@model,@typeDastgah)")
            ' SelectedValue is the branch's idChapter; with no branch selected it is Nothing, and the
            ' row is stored with no branch.
            cmd.Parameters.AddWithValue("@idChapter", If(cmbChapter.SelectedValue, DBNull.Value))
            cmd.Parameters.AddWithValue("@codeamval", codeamvalTextBox.Text)
            cmd.Parameters.AddWithValue("@Noserial", noserialTextBox.Text)
            cmd.Parameters.AddWithValue("@model", modelTextBox.Text)
            cmd.Parameters.AddWithValue("@typeDastgah", typeDastgahTextBox.Text)
            ' ExecuteNonQuery returns the number of affected rows, so a stored row gives 1 and
            ' shows the message.
            Dim result As Integer = cmd.ExecuteNonQuery()
            If result > 0 Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If
        Finally
            ' Closes the connection even when the insert throws; the exception still propagates,
            ' so clearing the text boxes and the refill are skipped.
            con.Close()
        End Try
        codeamvalTextBox.Text = ""
        noserialTextBox.Text = ""
        modelTextBox.Text = ""
        typeDastgahTextBox.Text = ""
        Me.NetworkPowerTableAdapter.Fill(Me.Database1DataSet.NetworkPower)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' SelectedRows holds only fully selected rows, so selecting single cells alone leads to
        ' this message.
        If dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
        Else
            Dim con As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
            Dim cmd As New SqlCommand
            btnEdit_Click(sender, e)
            con.Open()
            Try
                cmd.Connection = con
                cmd.CommandText = ("DELETE FROM NetworkPower" & vbCrLf & " WHERE (idNetworkPower=@idNetworkPower ) ")
                ' Cells(0) must stay the idNetworkPower column, first in the grid; the deleted rows are
                ' the selected rows, each read from that cell.
                Dim result As Integer
                For Each row As DataGridViewRow In dataGridView1.SelectedRows
                    ' One command is reused for every row, so the previous @idNetworkPower must be
                    ' removed before it is added again.
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@idNetworkPower", row.Cells(0).Value)
                    ' Adds up the affected rows, starting from 0: three selected rows that are all
                    ' found give 3, and if none match, no message is shown.
                    result += cmd.ExecuteNonQuery()
                Next
                If result > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If
            Finally
                con.Close()
            End Try

            Me.NetworkPowerTableAdapter.Fill(Me.Database1DataSet.NetworkPower)


        End If
    End Sub

End Class
