Imports System.Data.SqlClient


Public Class Network

    Private Sub Network_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NetworkPowerTableAdapter.Fill(Me.Database1DataSet.NetworkPower)
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        cmbChapter.SelectedIndex = ChapterBindingSource.Position

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Writes rows added, changed or deleted in the grid since the last Fill back to the
        ' database.
        Me.NetworkPowerBindingSource.EndEdit()
        Me.NetworkPowerTableAdapter.Update(Database1DataSet.NetworkPower)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim con As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)

        Dim cmd As New SqlCommand
        con.Open()
        cmd.Connection = con
        cmd.CommandText = ("INSERT INTO NetworkPower" & vbCrLf & " (idChapter, codeamval, Noserial, model, typeDastgah)" & vbCrLf & " VALUES(@idChapter,@codeamval,@Noserial,@model,@typeDastgah)")
        ' SelectedValue is the branch's idChapter; with no branch selected it is Nothing and
        ' ToString throws.
        cmd.Parameters.AddWithValue("@idChapter", cmbChapter.SelectedValue.ToString())
        cmd.Parameters.AddWithValue("@codeamval", codeamvalTextBox.Text)
        cmd.Parameters.AddWithValue("@Noserial", noserialTextBox.Text)
        cmd.Parameters.AddWithValue("@model", modelTextBox.Text)
        cmd.Parameters.AddWithValue("@typeDastgah", typeDastgahTextBox.Text)
        Dim result As Integer = cmd.ExecuteNonQuery()
        If result > 0 Then
            MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
        End If
        con.Close()
        codeamvalTextBox.Text = ""
        noserialTextBox.Text = ""
        modelTextBox.Text = ""
        typeDastgahTextBox.Text = ""
        ' Refill so the new row shows with its idNetworkPower, which the insert does not supply.
        Me.NetworkPowerTableAdapter.Fill(Me.Database1DataSet.NetworkPower)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
        Else
            Dim con As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
            Dim cmd As New SqlCommand
            con.Open()
            cmd.Connection = con
            cmd.CommandText = ("DELETE FROM NetworkPower" & vbCrLf & " WHERE (idNetworkPower=@idNetworkPower ) ")
            ' Cells(0) must stay the idNetworkPower column, first in the grid; the deleted row is
            ' the selected row, read from that cell.
            cmd.Parameters.AddWithValue("@idNetworkPower", dataGridView1.SelectedRows(0).Cells(0).Value)
            Dim result As Integer = cmd.ExecuteNonQuery()
            If result > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
            con.Close()

            ' Refill because the delete bypassed the dataset; ClearBeforeFill makes this replace
            ' the grid's rows.
            Me.NetworkPowerTableAdapter.Fill(Me.Database1DataSet.NetworkPower)


        End If
    End Sub

End Class
