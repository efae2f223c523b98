''' <summary>
''' The data-entry and personnel forms as Form1 opens them: save from the fields, edit in the
''' grid, delete the selected rows, and delete with no row selected.
''' </summary>
<Collection("stand-in")>
Public Class FormTests
    ''' <summary>
    ''' These are the message-box texts that Click collects. The assertions compare whole lists, so
    ''' a missing or extra dialog fails a test.
    ''' </summary>
    Private Const Saved = "اطلاعات با موفقیت به ثبت رسید"
    Private Const Deleted = "اطلاعات با موفقیت حذف شد"
    Private Const NoRow = "شما باید یک ردیف انتخاب کنید"
    Private ReadOnly db As StandIn

    ''' <summary>
    ''' Two branches exist, so the idChapter of 7 asserted after each save shows which branch the
    ''' form picked without a choice being made.
    ''' </summary>
    Public Sub New(db As StandIn)
        Me.db = db
        db.Clear()
        db.Sql("INSERT INTO Chapter (idChapter, nameChapter) VALUES (@p0, @p1)", 7, "شعبه مرکزی")
        db.Sql("INSERT INTO Chapter (idChapter, nameChapter) VALUES (@p0, @p1)", 9, "شعبه شمال")
    End Sub

    Private Function Count(table As String, Optional column As String = "1", Optional value As Object = 1) As Integer
        Return CInt(db.Sql("SELECT COUNT(*) FROM " & table & " WHERE " & column & " = @p0", value).Rows(0)(0))
    End Function

    ''' <summary>
    ''' With two rows in the grid: edits a cell of the first as a user does, then deletes the
    ''' second, selected by its row header while the first stays current, and the edit is kept;
    ''' edits the one left and writes it back; then tries a delete with no row selected.
    ''' </summary>
    Private Sub DeleteAndEdit(form As Form, table As String, column As String, value As String)
        Dim grid = Find(Of DataGridView)(form, "dataGridView1")
        ' The first grid column is used as the row key, and its values identify the kept and
        ' deleted rows in the database.
        Dim key = grid.Columns(0).DataPropertyName
        ' First throws if no grid column is bound to the given field.
        Dim edited = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = column).Index
        Assert.Equal(2, Rows(grid).Count)
        Type(grid, grid.Rows(0).Cells(edited), value & " 1")
        ' The edited row is made current while a different row is selected. This checks that
        ' delete acts on the selection and not on the current row.
        grid.CurrentCell = grid.Rows(0).Cells(edited)
        ' Keys are read before the delete because the grid's row indexes shift afterwards.
        Dim kept = grid.Rows(0).Cells(0).Value
        Dim gone = grid.Rows(1).Cells(0).Value
        grid.ClearSelection()
        grid.Rows(1).Selected = True
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal(0, Count(table, key, gone))
        Assert.Equal(1, Count(table, key, kept))
        Assert.Equal(1, Rows(grid).Count)
        ' The edit typed before the delete reached the database without any click of btnEdit.
        Assert.Equal(1, Count(table, column, value & " 1"))

        Type(grid, grid.Rows(0).Cells(edited), value)
        ' A successful edit shows no message box, so the list must be empty.
        Assert.Empty(Click(form, "btnEdit"))
        Assert.Equal(1, Count(table, column, value))

        grid.ClearSelection()
        ' With nothing selected, the form must report NoRow and leave both the grid and the table
        ' untouched. Count with its defaults counts every row.
        Assert.Equal({NoRow}, Click(form, "btnDelete"))
        Assert.Equal(1, Rows(grid).Count)
        Assert.Equal(1, Count(table))
    End Sub

    <Fact>
    Public Sub ChapterSavesEditsAndDeletesBranches()
        ' The constructor's branches are removed, so the grid holds only the two branches saved
        ' here, the two rows DeleteAndEdit expects.
        db.Sql("DELETE FROM Chapter")
        Using form = Open(Of BimeVB.Chapter)()
            Find(Of TextBox)(form, "txtCode").Text = "12"
            Find(Of TextBox)(form, "nameChapterTextBox").Text = "شعبه جنوب"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Assert.Equal(1, Count("Chapter", "nameChapter", "شعبه جنوب"))
            ' The code box keeps 12, so a second click repeats the code; the next save still works.
            Assert.Throws(Of SqlClient.SqlException)(Sub() Click(form, "btnsave"))
            Find(Of TextBox)(form, "txtCode").Text = "13"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            DeleteAndEdit(form, "Chapter", "nameChapter", "شعبه غرب")
        End Using
    End Sub

    <Fact>
    Public Sub BelongingSavesEditsAndDeletesPrintersAndScanners()
        db.Sql("INSERT INTO Belonging (idChapter, codeamval) VALUES (@p0, @p1)", 7, "B-1")
        Using form = Open(Of BimeVB.Belonging)()
            Dim grid = Find(Of DataGridView)(form, "dataGridView1")
            ' A grid edit made before the save is checked below to have been written by that save.
            Type(grid, grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "model").Index), "DeskJet")
            ' The second item of cmbtype is stored as the type text asserted in the row below.
            Find(Of ComboBox)(form, "cmbtype").SelectedIndex = 1
            Find(Of TextBox)(form, "codeamvalTextBox").Text = "B-2"
            Find(Of TextBox)(form, "modelTextBox").Text = "ScanJet"
            Find(Of TextBox)(form, "markTextBox").Text = "HP"
            Find(Of TextBox)(form, "noSeriyalTextBox").Text = "S-55"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Dim row = db.Sql("SELECT idChapter, type, model, mark, NoSeriyal FROM Belonging WHERE codeamval = @p0", "B-2").Rows(0)
            ' Values are compared as strings so that the integer idChapter and the text columns
            ' fit one array.
            Assert.Equal({"7", "اسکنر", "ScanJet", "HP", "S-55"}, row.ItemArray.Select(Function(v) v.ToString()))
            Assert.Equal(1, Count("Belonging", "model", "DeskJet"))
            DeleteAndEdit(form, "Belonging", "model", "LaserJet")
        End Using
    End Sub

    <Fact>
    Public Sub RoomSavesEditsAndDeletesOffices()
        ' The seeded room is in branch 9 and the saved one lands in branch 7. The two-row check in
        ' DeleteAndEdit needs the grid to show rooms of both branches.
        db.Sql("INSERT INTO Room (idChapter, name) VALUES (@p0, @p1)", 9, "اداره فنی")
        Using form = Open(Of BimeVB.Room)()
            Find(Of TextBox)(form, "nameTextBox").Text = "اداره مالی"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Assert.Equal(1, Count("Room", "idChapter", 7))
            DeleteAndEdit(form, "Room", "name", "اداره اداری")
        End Using
    End Sub

    <Fact>
    Public Sub NetworkSavesEditsAndDeletesEquipment()
        db.Sql("INSERT INTO NetworkPower (idChapter, codeamval) VALUES (@p0, @p1)", 7, "N-1")
        Using form = Open(Of BimeVB.Network)()
            Find(Of TextBox)(form, "codeamvalTextBox").Text = "N-2"
            Find(Of TextBox)(form, "noserialTextBox").Text = "S-1"
            Find(Of TextBox)(form, "modelTextBox").Text = "Smart-UPS"
            Find(Of TextBox)(form, "typeDastgahTextBox").Text = "UPS"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Dim row = db.Sql("SELECT idChapter, Noserial, model, typeDastgah FROM NetworkPower WHERE codeamval = @p0", "N-2").Rows(0)
            Assert.Equal({"7", "S-1", "Smart-UPS", "UPS"}, row.ItemArray.Select(Function(v) v.ToString()))
            DeleteAndEdit(form, "NetworkPower", "model", "Catalyst")
        End Using
    End Sub

    <Fact>
    Public Sub Case2SavesEditsAndDeletesComputerCases()
        db.Sql("INSERT INTO Room (idChapter, name) VALUES (@p0, @p1)", 9, "اداره مالی")
        db.Sql("INSERT INTO [Case] (name, idChapter) VALUES (@p0, @p1)", "PC-1", 7)
        ' This is the only room, so the saved case's idRoom must be the one the form chose by
        ' default, even though the room belongs to branch 9.
        Dim room = db.Sql("SELECT idRoom FROM Room").Rows(0)(0)
        Using form = Open(Of BimeVB.Case2)()
            Find(Of TextBox)(form, "nameTextBox").Text = "PC-2"
            Find(Of TextBox)(form, "cPUTextBox").Text = "Core i5"
            Find(Of TextBox)(form, "rAMTextBox").Text = "4GB"
            Find(Of TextBox)(form, "otherTextBox").Text = "یادداشت"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Dim row = db.Sql("SELECT idChapter, idRoom, CPU, RAM, other FROM [Case] WHERE name = @p0", "PC-2").Rows(0)
            Assert.Equal({"7", room.ToString(), "Core i5", "4GB", "یادداشت"}, row.ItemArray.Select(Function(v) v.ToString()))
            ' After a save, the form clears its CPU box.
            Assert.Equal("", Find(Of TextBox)(form, "cPUTextBox").Text)
            ' The name goes into concatenated SQL, so it carries the brackets Case needs.
            DeleteAndEdit(form, "[Case]", "CPU", "Core i7")
        End Using
    End Sub

    <Fact>
    Public Sub TypePersonalSavesEditsAndDeletesUserTypes()
        db.Sql("INSERT INTO TypeUser (Comment) VALUES (@p0)", "اپراتور")
        Using form = Open(Of BimeVB.typePersonal)()
            Find(Of TextBox)(form, "commentTextBox").Text = "مدیر شبکه"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Assert.Equal(1, Count("TypeUser", "Comment", "مدیر شبکه"))
            DeleteAndEdit(form, "TypeUser", "Comment", "کاربر ارشد")
        End Using
    End Sub

    <Fact>
    Public Sub PersonalSavesEditsAndDeletesPersonnelAndShowsTheNextNumber()
        db.Sql("INSERT INTO TypeUser (Comment) VALUES (@p0)", "اپراتور")
        ' Two rows are inserted and the first is deleted, which leaves the identity ahead of the
        ' row count. With ids 1 and 2, for example, one row remains, so a count-based number would
        ' be 2 while the next id is 3.
        db.Sql("INSERT INTO Personal (idChapter, name) VALUES (@p0, @p1)", 7, "حسن")
        db.Sql("INSERT INTO Personal (idChapter, name) VALUES (@p0, @p1)", 7, "علی")
        db.Sql("DELETE FROM Personal WHERE name = @p0", "حسن")
        Dim type = db.Sql("SELECT idTypeUser FROM TypeUser").Rows(0)(0)
        Using form = Open(Of BimeVB.Personal)()
            Dim number = Find(Of TextBox)(form, "IdPersonalTextBox")
            Dim shown = number.Text
            Find(Of TextBox)(form, "nameTextBox").Text = "مریم"
            Assert.Equal({Saved}, Click(form, "btnsave"))
            Dim row = db.Sql("SELECT idChapter, idTypeUser, idPersonal FROM Personal WHERE name = @p0", "مریم").Rows(0)
            ' The number the box showed before saving must be the idPersonal the insert received.
            Assert.Equal({"7", type.ToString(), shown}, row.ItemArray.Select(Function(v) v.ToString()))
            Assert.Equal(CStr(CInt(shown) + 1), number.Text)
            DeleteAndEdit(form, "Personal", "name", "رضا")
            ' DeleteAndEdit deletes the grid's second row. The box then shows the number it showed
            ' before the save.
            Assert.Equal(shown, number.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesEverySelectedRow()
        For Each name In {"الف", "ب", "ج"}
            db.Sql("INSERT INTO Room (idChapter, name) VALUES (@p0, @p1)", 7, name)
            db.Sql("INSERT INTO Personal (idChapter, name) VALUES (@p0, @p1)", 7, name)
        Next
        For Each show In New Func(Of Form)() {AddressOf Open(Of BimeVB.Room), AddressOf Open(Of BimeVB.Personal)}
            Using form = show()
                Dim grid = Find(Of DataGridView)(form, "dataGridView1")
                ' The middle row is current but not selected, while rows 0 and 2 are selected.
                ' Only the middle name should survive in each table.
                grid.CurrentCell = grid.Rows(1).Cells(0)
                grid.ClearSelection()
                grid.Rows(0).Selected = True
                grid.Rows(2).Selected = True
                Assert.Equal({Deleted}, Click(form, "btnDelete"))
                Assert.Equal(1, Rows(grid).Count)
            End Using
        Next
        Assert.Equal({"ب", "ب"}, {"Room", "Personal"}.Select(Function(table) db.Sql("SELECT name FROM " & table).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub FormsSaveWhenNoBranchCanBeChosen()
        ' This empties even the constructor's branches, so no branch is available to choose.
        db.Clear()
        For Each show In New Func(Of Form)() {AddressOf Open(Of BimeVB.Room), AddressOf Open(Of BimeVB.Network), AddressOf Open(Of BimeVB.Personal)}
            Using form = show()
                Assert.Equal({Saved}, Click(form, "btnsave"))
            End Using
        Next
        For Each table In {"Room", "NetworkPower", "Personal"}
            ' Each form still saved one row, with a NULL branch code.
            Assert.Equal(1L, db.Sql("SELECT COUNT(*) FROM " & table & " WHERE idChapter IS NULL").Rows(0)(0))
        Next
    End Sub
End Class
