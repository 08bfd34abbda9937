Imports UnevenWeir

' Drives Form1 as a user does: fills in its boxes and its Weir Profile grid, clicks its button
' and menus, presses keys on it, and answers the modal windows it opens.
Friend Module Ui

    ' Shows a Form1 with the four boxes filled in and the profile ("station/elevation" pairs,
    ' space-separated) typed into the grid.
    Friend Function NewForm1(coefficient As String, start As String, maximum As String, stepSize As String, profile As String) As Form1
        Dim form As New Form1()
        form.Show()
        Find(Of TextBox)(form, "C").Text = coefficient
        Find(Of TextBox)(form, "LENGEL").Text = start
        Find(Of TextBox)(form, "HENGEL").Text = maximum
        Find(Of TextBox)(form, "S").Text = stepSize
        For Each point In profile.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Find(Of DataGridView)(form, "Input").Rows.Add(point.Split("/"c))
        Next
        Return form
    End Function

    Friend Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Friend Sub ClickMenu(form As Form, name As String)
        Dim strip = Find(Of MenuStrip)(form, "MenuStrip1")
        Dim items = strip.Items.Cast(Of ToolStripMenuItem)()
        items.Concat(items.SelectMany(Function(i) i.DropDownItems.Cast(Of ToolStripMenuItem)())).Single(Function(i) i.Name = name).PerformClick()
    End Sub

    ' The grid's rows as "value  value" lines, as the program saves them.
    Friend Function Rows(form As Form, grid As String) As String()
        Return Find(Of DataGridView)(form, grid).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value & "  " & r.Cells(1).Value)).ToArray()
    End Function

    ' Runs open, and answer on the window that open shows over owner; answer reads and closes it.
    ' Returns whether such a window was shown.
    Friend Function WithDialog(owner As Form, open As Action, answer As Action(Of Form)) As Boolean
        Dim answered = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot owner)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   answered = True
                                   answer(dialog)
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        Return answered
    End Function

    ' Presses Ctrl+V on the form's window through the X server, holding Ctrl as a person does.
    ' The events pumped first take the windows of forms already disposed off the screen.
    Friend Sub PressCtrlV(form As Form)
        Application.DoEvents()
        Dim keys = Process.Start("xdotool", "search --onlyvisible --name """ & form.Text & """ windowfocus --sync keydown ctrl sleep 0.3 key v sleep 0.3 keyup ctrl")
        Dim settled = DateTime.Now.AddSeconds(10)
        While DateTime.Now < settled
            Application.DoEvents()
            Threading.Thread.Sleep(20)
            If keys.HasExited AndAlso settled > DateTime.Now.AddSeconds(0.5) Then settled = DateTime.Now.AddSeconds(0.5)
        End While
    End Sub

End Module
