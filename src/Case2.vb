''' <summary>
''' A data-entry form for computer cases. On load it fills the Room, Chapter and Case tables of one
''' shared typed dataset. Save inserts a new case and Delete removes the selected grid rows, each by
''' running its own SQL command on a fresh connection. Both handlers first call the edit handler,
''' which pushes pending grid edits through the table adapter. Afterwards they refill the Case
''' table, so the grid shows the rows now in the database.
''' </summary>
Public Class Case2

    Private Sub Case2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RoomTableAdapter.Fill(Me.Database1DataSet.Room)
        Me.ChapterTableAdapter.Fill(Me.Database1DataSet.Chapter)
        Me.CaseTableAdapter.Fill(Me.Database1DataSet._Case)
        ' Each combo box starts on its binding source's current row. Right after a fill that is
        ' position 0, so the first chapter and the first room are selected.
        cmbChapter.SelectedIndex = ChapterBindingSource.Position
        cmbRoom.SelectedIndex = RoomBindingSource.Position

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' One connection per click. It is opened just before the Try, and the Finally closes it.
        Dim conn As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        Dim command As New SqlClient.SqlCommand
        ' The edit button's write of pending grid edits goes first, or the refill would drop them.
        btnEdit_Click(sender, e)
        conn.Open()
        Try
            command.Connection = conn
            command.CommandText = "INSERT INTO [Case]" & vbCrLf & _
                                    " (name, idChapter, idRoom, codeAmval, MB, CPU, HDD, RAM, FDD, VGA, MONITOR, POWER, MOUSE," & vbCrLf & _
                                    " SOUND, SPEAKER, CDROM, CDRW, DVDROM,DVDRW, COMBO, other, Garranty, dateGarranty)" & vbCrLf & _
                                    " VALUES(@name,@idChapter,@idRoom," & vbCrLf & _
                                    " @codeAmval,@MB,@CPU,@HDD," & vbCrLf & _
                                    " @RAM,@FDD,@VGA,@MONITOR," & vbCrLf & _
                                    " @POWER,@MOUSE,@SOUND," & vbCrLf & _
                                    " @SPEAKER,@CDROM,@CDRW,@DVDROM," & vbCrLf & _
                                    " @DVDRW,@COMBO,@other,@Garranty,@dateGarranty)"
            ' Every field is sent as the text box's string, so AddWithValue types each parameter
            ' as a string. Columns of other types rely on the server converting the text. If a
            ' value cannot be converted, ExecuteNonQuery throws; the Finally still closes the
            ' connection, but the fields are not cleared and the grid is not refilled.
            command.Parameters.AddWithValue("@name", nameTextBox.Text)
            ' SelectedValue holds the idChapter of the chosen row (the ValueMember). It is Nothing
            ' when the list is empty, and the case is then stored without that branch or room.
            command.Parameters.AddWithValue("@idChapter", If(Me.cmbChapter.SelectedValue, DBNull.Value))
            command.Parameters.AddWithValue("@idRoom", If(Me.cmbRoom.SelectedValue, DBNull.Value))
            command.Parameters.AddWithValue("@codeAmval", codeAmvalTextBox.Text)
            command.Parameters.AddWithValue("@MB", mBTextBox.Text)
            command.Parameters.AddWithValue("@CPU", cPUTextBox.Text)
            command.Parameters.AddWithValue("@HDD", Me.hDDTextBox.Text)
            command.Parameters.AddWithValue("@RAM", Me.rAMTextBox.Text)
            command.Parameters.AddWithValue("@FDD", Me.fDDTextBox.Text)
            command.Parameters.AddWithValue("@VGA", Me.vGATextBox.Text)
            command.Parameters.AddWithValue("@MONITOR", Me.mONITORTextBox.Text)
            command.Parameters.AddWithValue("@POWER", Me.pOWERTextBox.Text)
            command.Parameters.AddWithValue("@MOUSE", Me.mOUSETextBox.Text)
            command.Parameters.AddWithValue("@SOUND", Me.sOUNDTextBox.Text)
            command.Parameters.AddWithValue("@SPEAKER", Me.sPEAKERTextBox.Text)
            command.Parameters.AddWithValue("@CDROM", Me.cDROMTextBox.Text)
            command.Parameters.AddWithValue("@CDRW", Me.cDRWTextBox.Text)
            command.Parameters.AddWithValue("@DVDROM", Me.dVDROMTextBox.Text)
            command.Parameters.AddWithValue("@DVDRW", Me.dVDRWTextBox.Text)
            command.Parameters.AddWithValue("@COMBO", Me.cOMBOTextBox.Text)
            command.Parameters.AddWithValue("@other", Me.otherTextBox.Text)
            command.Parameters.AddWithValue("@Garranty", Me.garrantyTextBox.Text)
            command.Parameters.AddWithValue("@dateGarranty", Me.dateGarrantyTextBox.Text)
            ' ExecuteNonQuery returns the number of rows affected, which is 1 for this single-row
            ' insert. The message appears only when that count is positive.
            Dim counter As Integer = command.ExecuteNonQuery()
            If counter > 0 Then
                MessageBox.Show("اطلاعات با موفقیت به ثبت رسید")
            End If
        Finally
            conn.Close()
        End Try

        ' All 21 text boxes are cleared after a successful insert. The chapter and room combos
        ' keep their selection, so the next case defaults to the same ones.
        Me.nameTextBox.Text = ""
        Me.codeAmvalTextBox.Text = ""
        Me.mBTextBox.Text = ""
        Me.cPUTextBox.Text = ""
        Me.vGATextBox.Text = ""
        Me.mONITORTextBox.Text = ""
        Me.pOWERTextBox.Text = ""
        Me.cDROMTextBox.Text = ""
        Me.cDRWTextBox.Text = ""
        Me.dVDROMTextBox.Text = ""
        Me.dVDRWTextBox.Text = ""
        Me.cOMBOTextBox.Text = ""
        Me.otherTextBox.Text = ""
        Me.garrantyTextBox.Text = ""
        Me.dateGarrantyTextBox.Text = ""
        Me.fDDTextBox.Text = ""
        Me.hDDTextBox.Text = ""
        Me.rAMTextBox.Text = ""
        Me.mOUSETextBox.Text = ""
        Me.sOUNDTextBox.Text = ""
        Me.sPEAKERTextBox.Text = ""

        ' The insert bypassed the dataset, so the grid only shows the new row after this refill.
        Me.CaseTableAdapter.Fill(Me.Database1DataSet._Case)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' EndEdit commits the grid's in-progress row edit to the DataTable. Update then sends
        ' every added, changed or deleted row to the database through the adapter's commands.
        Me.CaseBindingSource.EndEdit()
        Me.CaseTableAdapter.Update(Me.Database1DataSet._Case)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' SelectedRows counts only whole selected rows. Selecting cells alone leaves it at 0 and
        ' shows this message.
        If Me.dataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما باید یک ردیف انتخاب کنید")
        Else
            Dim conn As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
            Dim command As New SqlClient.SqlCommand
            btnEdit_Click(sender, e)
            conn.Open()
            Try
                command.Connection = conn
                command.CommandText = "DELETE FROM [Case]" & vbCrLf & _
                                      " WHERE (idCase =@idCase ) "
                Dim counter As Integer
                ' One command is reused for every selected row. Clearing its parameters each pass
                ' leaves exactly one @idCase. The first grid column is taken as the case id, and
                ' counter sums the rows removed: three selected rows that each match one case give
                ' 3.
                For Each row As DataGridViewRow In Me.dataGridView1.SelectedRows
                    command.Parameters.Clear()
                    command.Parameters.AddWithValue("@idCase", row.Cells(0).Value)
                    counter += command.ExecuteNonQuery()
                Next
                If counter > 0 Then
                    MessageBox.Show("اطلاعات با موفقیت حذف شد")
                End If
            Finally
                conn.Close()
            End Try
            ' The deletes bypassed the dataset, so this refill is what removes those rows from the
            ' grid.
            Me.CaseTableAdapter.Fill(Me.Database1DataSet._Case)
        End If
    End Sub
End Class
