Imports CrystalDecisions.Windows.Forms

''' <summary>
''' The report forms: with two branches holding data, the chosen branch's rows show in the
''' viewer and the other's don't.
''' </summary>
<Collection("stand-in")>
Public Class ReportTests
    Private ReadOnly db As StandIn

    ''' <summary>
    ''' Each of branches 7 and 9 gets one office, one user type, two personnel and two cases. Every
    ''' value ends with its branch number, so the shown text reveals which branch it came from.
    ''' </summary>
    Public Sub New(db As StandIn)
        Me.db = db
        db.Clear()
        For Each branch In {7, 9}
            db.Sql("INSERT INTO Chapter (idChapter, nameChapter) VALUES (@p0, @p1)", branch, "شعبه " & branch)
            db.Sql("INSERT INTO Room (idChapter, name) VALUES (@p0, @p1)", branch, "اداره " & branch)
            db.Sql("INSERT INTO TypeUser (Comment) VALUES (@p0)", "کاربر " & branch)
            For Each k In {1, 2}
                ' The MAX subqueries pick the user type and room just inserted for this branch, on
                ' the assumption that ids rise with each insert.
                db.Sql("INSERT INTO Personal (idChapter, idTypeUser, name) VALUES (@p0, (SELECT MAX(idTypeUser) FROM TypeUser), @p1)", branch, "پرسنل " & branch & "-" & k)
                db.Sql("INSERT INTO [Case] (name, idChapter, idRoom, CPU) VALUES (@p0, @p1, (SELECT MAX(idRoom) FROM Room), @p2)", "PC-" & branch & "-" & k, branch, "CPU-" & branch)
            Next
        Next
    End Sub

    ''' <summary>The report's rows as the viewer shows them, after choosing a branch if the form has a combo.</summary>
    Private Function Shown(form As Form, Optional branch As Integer = 0) As List(Of String)
        ' A branch of 0 leaves the form as opened, which is how forms without a branch combo are
        ' read.
        If branch <> 0 Then Find(Of ComboBox)(form, "cmbChapter").SelectedValue = branch
        ' DoEvents lets the viewer process the new selection before its rows are read.
        Application.DoEvents()
        Return Rows(Find(Of CrystalReportViewer)(form, "CrystalReportViewer1").Grid)
    End Function

    ''' <summary>
    ''' Choosing one branch shows only its rows, as many as given, which hold the expected values;
    ''' choosing the other switches.
    ''' </summary>
    Private Sub ShowsEachBranch(form As Form, count As Integer, ParamArray expected() As String)
        ' Each pair is the chosen branch and then the other. For {7, 9}, "PC-7" must appear and
        ' "PC-9" must not; the second pair then checks that switching replaces the rows.
        For Each pair In {({7, 9}), ({9, 7})}
            Dim shownRows = Shown(form, pair(0))
            Assert.Equal(count, shownRows.Count)
            Dim rows = String.Join(vbLf, shownRows)
            For Each value In expected
                Assert.Contains(value & pair(0), rows)
                Assert.DoesNotContain(value & pair(1), rows)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ReportChapterShowsTheBranchsComputersAndOpensItsContinuation()
        Using form = Open(Of BimeVB.ReportChapter)()
            ShowsEachBranch(form, 2, "PC-", "اداره ", "CPU-")
            ' Button1 must open ReportChapter2 as a dialog and show nothing else.
            Assert.Equal({"ReportChapter2"}, Click(form, "Button1"))
        End Using
    End Sub

    <Fact>
    Public Sub ReportChapter2ShowsTheBranchsComputers()
        Using form = Open(Of BimeVB.ReportChapter2)()
            ShowsEachBranch(form, 2, "PC-", "اداره ", "CPU-")
        End Using
    End Sub

    <Fact>
    Public Sub ReportUserShowsTheBranchsPersonnel()
        Using form = Open(Of BimeVB.ReportUser)()
            ShowsEachBranch(form, 2, "پرسنل ", "کاربر ")
        End Using
    End Sub

    <Fact>
    Public Sub ReportRoomShowsTheBranchsOfficesComputersAndUsers()
        Using form = Open(Of BimeVB.ReportRoom)()
            ' Each branch holds two cases and two personnel, and four rows are expected.
            ShowsEachBranch(form, 4, "PC-", "اداره ", "CPU-", "پرسنل ", "کاربر ")
        End Using
    End Sub

    <Fact>
    Public Sub ReportOstanShowsEveryBranch()
        Using form = Open(Of BimeVB.ReportOstan)()
            ' This form has no branch combo, so rows from both branches must appear together.
            Dim rows = Shown(form)
            Assert.Equal(4, rows.Count)
            Assert.Contains("PC-7", String.Join(vbLf, rows))
            Assert.Contains("PC-9", String.Join(vbLf, rows))
        End Using
    End Sub
End Class
