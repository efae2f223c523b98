Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user does, under Xvfb: shows a form, finds its controls by
''' name, and clicks, answering every dialog that the click opens.
''' </summary>
Public Module Screen

    Public Function Open(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Runs the action and closes each modal window it opens; returns, in order, the text of each
    ''' message box and the type name of each other form.
    ''' </summary>
    Public Function Answer(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Using timer As New Timer()
            timer.Interval = 100
            AddHandler timer.Tick,
                Sub()
                    For Each opened In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                        If Not opened.Modal Then Continue For
                        Dim text = opened.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(If(text Is Nothing, opened.GetType().Name, CStr(text.GetValue(opened))))
                        opened.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Application.DoEvents()
        Return seen
    End Function

    Public Function Click(form As Form, button As String) As List(Of String)
        Return Answer(Sub() Find(Of Button)(form, button).PerformClick())
    End Function

    ''' <summary>
    ''' Edits a grid cell as a user does: types the text into the cell's editor and ends the edit
    ''' with Enter, as the key arrives from the message loop.
    ''' </summary>
    Public Sub Type(grid As DataGridView, cell As DataGridViewCell, text As String)
        grid.CurrentCell = cell
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EditingControl.PreProcessMessage(Message.Create(grid.EditingControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
    End Sub

    ''' <summary>The rows of a grid, each as its cells' values joined by "|".</summary>
    Public Function Rows(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function
End Module
