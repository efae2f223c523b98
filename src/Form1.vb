''' <summary>
''' Main window. Each menu handler below builds a fresh dialog and shows it modally, so only one
''' dialog can be open at a time and this window stays blocked until it closes; the closed dialog
''' is then disposed.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Each handler differs only in the dialog type after New, so a new menu entry can be added by
    ''' copying a handler, changing that type and naming the new menu item in Handles.
    ''' </summary>
    Private Sub شعبهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles شعبهToolStripMenuItem.Click
        Dim page As New Chapter
        ' ShowDialog returns only after the dialog closes, and a form shown this way is hidden
        ' rather than disposed when closed, so its window handle and controls stay alive until
        ' Dispose runs.
        page.ShowDialog()
        ' Disposing as soon as ShowDialog returns frees those resources; any later use of page
        ' would touch an object that is already disposed.
        page.Dispose()
    End Sub

    Private Sub متعلقاتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles متعلقاتToolStripMenuItem.Click
        Dim page As New Belonging
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub ادارهمحلاستقرارسیستمToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ادارهمحلاستقرارسیستمToolStripMenuItem.Click
        Dim page As New Room
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub تجهیزاتشبکهوبرقاضطراریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تجهیزاتشبکهوبرقاضطراریToolStripMenuItem.Click
        Dim page As New Network
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub مشخصاتکیسToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مشخصاتکیسToolStripMenuItem.Click
        ' The DialogResult from ShowDialog is ignored here as in every handler, so nothing the
        ' dialog returns reaches this window.
        Dim page As New Case2
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub نوعکاربرToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نوعکاربرToolStripMenuItem.Click
        Dim page As New typePersonal
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub مشخصاتپرسنلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مشخصاتپرسنلToolStripMenuItem.Click
        Dim page As New Personal
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub گزارشاتکاربریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشاتکاربریToolStripMenuItem.Click
        ' This window passes nothing to the report dialogs; each one is built with its
        ' parameterless constructor.
        Dim page As New ReportUser
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub گزارشاتبهتفکیکشعبهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشاتبهتفکیکشعبهToolStripMenuItem.Click
        Dim page As New ReportChapter
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub گزارشاتاداریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشاتاداریToolStripMenuItem.Click
        Dim page As New ReportRoom
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub گزارشاتاستانیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشاتاستانیToolStripMenuItem.Click
        ' sender and e go unused here as in each handler above, so the same code runs however the
        ' menu item's Click is raised.
        Dim page As New ReportOstan
        page.ShowDialog()
        page.Dispose()
    End Sub

    Private Sub ثبتاطلاعاتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ثبتاطلاعاتToolStripMenuItem.Click

    End Sub
End Class
