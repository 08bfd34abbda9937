Public Class PasteTests

    ' Ctrl+V on the first cell, into an empty profile and into one of three rows that the block
    ' just outgrows; Calculate then uses the pasted profile.
    <Theory>
    <InlineData("")>
    <InlineData("1/1 2/2 3/3")>
    Public Sub CtrlVPastesTheBlockFromTheFirstCell(before As String)
        Using form = NewForm1("3", "3", "6", "0.5", before)
            Dim grid = Find(Of DataGridView)(form, "Input")
            grid.Focus()
            grid.CurrentCell = grid(0, 0)
            Clipboard.SetText(CalculateTests.Profile.Replace("/", vbTab).Replace(" ", vbCrLf))
            PressCtrlV(form)
            Assert.Equal({"0  5", "10  3", "20  4", "30  6"}, Rows(form, "Input"))
            Find(Of Button)(form, "Calc").PerformClick()
            Assert.Equal(CalculateTests.RatingCurve, Rows(form, "Output"))
        End Using
    End Sub

    ' Ctrl+V with an image, or nothing, on the clipboard pastes nothing and leaves the program running.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub CtrlVWithNoTextOnTheClipboardLeavesTheProfile(image As Boolean)
        Using form = NewForm1("3", "3", "6", "0.5", CalculateTests.Profile)
            Dim grid = Find(Of DataGridView)(form, "Input")
            grid.Focus()
            grid.CurrentCell = grid(0, 0)
            If image Then Clipboard.SetImage(New Drawing.Bitmap(1, 1)) Else Clipboard.Clear()
            PressCtrlV(form)
            Assert.False(form.IsDisposed)
            Assert.Equal({"0  5", "10  3", "20  4", "30  6"}, Rows(form, "Input"))
        End Using
    End Sub

End Class
