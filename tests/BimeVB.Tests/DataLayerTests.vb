Imports BimeVB.Database1DataSetTableAdapters

''' <summary>The table adapters as the forms use them: Fill, then Update of a new, an edited and a deleted row.</summary>
<Collection("stand-in")>
Public Class DataLayerTests
    Private ReadOnly db As StandIn

    ''' <summary>
    ''' xUnit builds a new instance for each fact, so this runs before every test. It empties all
    ''' tables and adds branch 7, the branch code that the rows below carry.
    ''' </summary>
    Public Sub New(db As StandIn)
        Me.db = db
        db.Clear()
        db.Sql("INSERT INTO Chapter (idChapter, nameChapter) VALUES (@p0, @p1)", 7, "شعبه مرکزی")
    End Sub

    <Fact>
    Public Sub BelongingAdapterFillsAndWritesBack()
        db.Sql("INSERT INTO Belonging (idChapter, codeamval, type) VALUES (@p0, @p1, @p2)", 7, "A-1", "پرینتر")
        db.Sql("INSERT INTO Belonging (idChapter, codeamval, type) VALUES (@p0, @p1, @p2)", 7, "A-2", "اسکنر")
        Dim data As New BimeVB.Database1DataSet()
        Dim adapter As New BelongingTableAdapter()
        ' Fill returns the number of rows it loaded. The edits and assertions below expect A-1 to
        ' come back at index 0.
        Assert.Equal(2, adapter.Fill(data.Belonging))

        data.Belonging(0).model = "LaserJet"
        ' Delete only marks the row as Deleted, so it stays in the table and Update sends a DELETE
        ' for it.
        data.Belonging(1).Delete()
        ' The row is detached until AddBelongingRow makes it Added, which is what makes Update
        ' insert it.
        Dim added = data.Belonging.NewBelongingRow()
        added.idChapter = 7
        added.codeamval = "A-3"
        data.Belonging.AddBelongingRow(added)
        ' Update returns the rows affected by all of its statements: one UPDATE, one DELETE and
        ' one INSERT give 3.
        Assert.Equal(3, adapter.Update(data.Belonging))

        Dim stored = db.Sql("SELECT idBelonging, codeamval, model FROM Belonging ORDER BY idBelonging")
        Assert.Equal({"A-1", "A-3"}, stored.AsEnumerable().Select(Function(r) r("codeamval").ToString()))
        Assert.Equal("LaserJet", stored.Rows(0)("model"))
        ' This matches only if Update read the key that the database generated back into the
        ' DataRow.
        Assert.Equal(stored.Rows(1)("idBelonging"), added.idBelonging)
    End Sub

    <Fact>
    Public Sub CaseAdapterFillsAndWritesBack()
        ' Case needs brackets in SQL. It is also a VB keyword, which is why the typed table is
        ' exposed as _Case.
        db.Sql("INSERT INTO [Case] (name, idChapter, CPU, other) VALUES (@p0, @p1, @p2, @p3)", "PC-1", 7, "P4", "یادداشت")
        db.Sql("INSERT INTO [Case] (name, idChapter, CPU) VALUES (@p0, @p1, @p2)", "PC-2", 7, "P3")
        Dim data As New BimeVB.Database1DataSet()
        Dim adapter As New CaseTableAdapter()
        Assert.Equal(2, adapter.Fill(data._Case))

        data._Case(0).CPU = "Core 2"
        data._Case(0).other = "ارتقا"
        data._Case(1).Delete()
        Dim added = data._Case.NewCaseRow()
        added.name = "PC-3"
        added.idChapter = 7
        data._Case.AddCaseRow(added)
        Assert.Equal(3, adapter.Update(data._Case))

        Dim stored = db.Sql("SELECT idCase, name, CPU, other FROM [Case] ORDER BY idCase")
        Assert.Equal({"PC-1", "PC-3"}, stored.AsEnumerable().Select(Function(r) r("name").ToString()))
        Assert.Equal("Core 2", stored.Rows(0)("CPU"))
        Assert.Equal("ارتقا", stored.Rows(0)("other"))
        Assert.Equal(stored.Rows(1)("idCase"), added.idCase)
    End Sub

    <Fact>
    Public Sub NetworkPowerAdapterFillsAndWritesBack()
        db.Sql("INSERT INTO NetworkPower (idChapter, codeamval, typeDastgah) VALUES (@p0, @p1, @p2)", 7, "N-1", "UPS")
        db.Sql("INSERT INTO NetworkPower (idChapter, codeamval, typeDastgah) VALUES (@p0, @p1, @p2)", 7, "N-2", "Switch")
        Dim data As New BimeVB.Database1DataSet()
        Dim adapter As New NetworkPowerTableAdapter()
        Assert.Equal(2, adapter.Fill(data.NetworkPower))

        data.NetworkPower(0).model = "APC"
        data.NetworkPower(1).Delete()
        ' The typed AddNetworkPowerRow builds and adds the row in one call, so it is already
        ' Added. Setting idChapter afterwards changes the values the INSERT sends, not the row
        ' state.
        Dim added = data.NetworkPower.AddNetworkPowerRow(Nothing, "N-3", "S-9", "Cisco", "Router")
        added.idChapter = 7
        Assert.Equal(3, adapter.Update(data.NetworkPower))

        Dim stored = db.Sql("SELECT idNetworkPower, codeamval, model FROM NetworkPower ORDER BY idNetworkPower")
        Assert.Equal({"N-1", "N-3"}, stored.AsEnumerable().Select(Function(r) r("codeamval").ToString()))
        Assert.Equal("APC", stored.Rows(0)("model"))
        Assert.Equal(stored.Rows(1)("idNetworkPower"), added.idNetworkPower)
    End Sub

    <Fact>
    Public Sub NetworkPowerRowGivesThePersonnelOfItsBranch()
        ' The device's branch code differs from its own id, and رضا's branch code equals that id.
        Dim id = CInt(db.Sql("INSERT INTO NetworkPower (codeamval) VALUES (@p0); SELECT SCOPE_IDENTITY()", "N-1").Rows(0)(0))
        ' The UPDATE has no WHERE because the table holds only the new row. Worked with id 5: the
        ' device's idChapter is 6, the first person's is 6 and the second's is 5. A relation keyed
        ' on idChapter returns only the first person; one keyed on the device id would return the
        ' second.
        db.Sql("UPDATE NetworkPower SET idChapter = @p0", id + 1)
        db.Sql("INSERT INTO Personal (idChapter, name) VALUES (@p0, @p1)", id + 1, "علی")
        db.Sql("INSERT INTO Personal (idChapter, name) VALUES (@p0, @p1)", id, "رضا")
        Dim data As New BimeVB.Database1DataSet()
        ' Call is required because a VB statement cannot begin with New. Both tables are filled
        ' into one dataset so that its relation can be followed from either side.
        Call New NetworkPowerTableAdapter().Fill(data.NetworkPower)
        Call New PersonalTableAdapter().Fill(data.Personal)
        Assert.Equal({"علی"}, data.NetworkPower(0).GetPersonalRows().Select(Function(r) r.name))
        Assert.Equal("N-1", data.Personal(0).NetworkPowerRow.codeamval)
    End Sub
End Class
