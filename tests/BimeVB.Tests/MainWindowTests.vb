''' <summary>Form1, the main window: each menu item opens its form.</summary>
<Collection("stand-in")>
Public Class MainWindowTests
    Public Sub New(db As StandIn)
        db.Clear()
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsForm()
        ' Each entry gives the top menu text, the item text and the type name of the form it must
        ' open. Answer records only modal forms, so each form must be opened as a dialog. The
        ' trailing space in the Room item text is part of the match.
        Dim items = {
            {"ثبت اطلاعات", "شعبه", "Chapter"},
            {"ثبت اطلاعات", "متعلقات", "Belonging"},
            {"ثبت اطلاعات", "اداره(محل استقرار سیستم) ", "Room"},
            {"ثبت اطلاعات", "تجهیزات شبکه و برق اضطراری", "Network"},
            {"ثبت اطلاعات", "مشخصات کیس", "Case2"},
            {"پرسنل", "نوع کاربر", "typePersonal"},
            {"پرسنل", "مشخصات پرسنل", "Personal"},
            {"گزارشات", "گزارشات به تفکیک شعبه", "ReportChapter"},
            {"گزارشات", "گزارشات کاربری", "ReportUser"},
            {"گزارشات", "گزارشات اداری", "ReportRoom"},
            {"گزارشات", "گزارشات استانی", "ReportOstan"}}
        Using main = Open(Of BimeVB.Form1)()
            Dim menu = Find(Of MenuStrip)(main, "MenuStrip1")
            For i = 0 To items.GetLength(0) - 1
                ' The loop index is copied so that the lambdas below capture a variable of their
                ' own rather than the loop variable.
                Dim row = i
                ' Single fails on a missing or duplicated menu text.
                Dim top = menu.Items.Cast(Of ToolStripMenuItem)().Single(Function(m) m.Text = items(row, 0))
                Dim item = top.DropDownItems.Cast(Of ToolStripItem)().Single(Function(m) m.Text = items(row, 1))
                Assert.Equal({items(row, 2)}, Answer(Sub() item.PerformClick()))
            Next
        End Using
    End Sub
End Class
