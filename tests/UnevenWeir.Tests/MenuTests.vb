Imports System.IO
Imports System.Reflection

''' <summary>
''' Clicks Save, Report and About on Form1's menu strip and checks what each produces: the saved
''' text file, the report window and the About window. WithDialog's timer reads and closes every
''' modal window while the click blocks. Report and About are opened twice on one form, so a second
''' opening is checked too.
''' </summary>
Public Class MenuTests

    ' Saved after Calculate, and before it: then there is no rating curve yet to write.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub SaveWritesInputsAndRatingCurve(calculate As Boolean)
        ' A fresh GUID name keeps separate runs from reading each other's file.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Using form = NewForm1("3", "3", "6", "0.5", CalculateTests.Profile)
            If calculate Then Find(Of Button)(form, "Calc").PerformClick()
            ' The save dialog is answered by typing the path into its one editable combo box and
            ' clicking its Save button.
            Assert.True(WithDialog(form, Sub() ClickMenu(form, "SaveToolStripMenuItem"),
                                   Sub(dialog)
                                       dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                       dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Save").PerformClick()
                                   End Sub))
        End Using
        Dim lines = File.ReadAllLines(path)
        File.Delete(path)
        Dim rule = "***********************"
        Assert.Equal("Uneven Weir Calculation", lines(0))
        ' The date changes on each run, so only its label is checked.
        Assert.StartsWith("Date: ", lines(1))
        ' Without Calculate, the rating curve header is still written, with no rows after it.
        Assert.Equal({rule, "Weir Coefficient =  3", rule, "Stations and Elevations", "0  5", "10  3", "20  4", "30  6", rule,
                      "Starting Water Surface Elevation =  3", "Maximum Water Surface Elevation =  6", "Step Size =  0.5", rule,
                      "Elevations and Discharges"}.Concat(If(calculate, CalculateTests.RatingCurve, {})), lines.Skip(2))
    End Sub

    <Fact>
    Public Sub ReportShowsTheCalculationEachTimeItOpens()
        Using form = NewForm1("3", "3", "6", "0.5", CalculateTests.Profile)
            Find(Of Button)(form, "Calc").PerformClick()
            For Each time In {1, 2}
                Dim shown As String = Nothing
                Assert.True(WithDialog(form, Sub() ClickMenu(form, "ReportToolStripMenuItem"),
                                       Sub(report)
                                           ' The viewer's first child control is the text box that
                                           ' shows the report's data set as tab-separated rows.
                                           shown = report.Text & vbLf & Find(Of Control)(report, "CrystalReportViewer1").Controls(0).Text
                                           report.Close()
                                       End Sub))
                ' Splitting on both CR and LF drops blank lines, whichever line ending the text
                ' box holds.
                Dim lines = shown.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Assert.Equal("Report", lines(0))
                Assert.Contains("3" & vbTab & "3" & vbTab & "6" & vbTab & "0.5", lines)
                For Each row In CalculateTests.Profile.Split(" "c).Concat(CalculateTests.RatingCurve)
                    ' Profile point 0/5 is expected as 0, tab, 5, and curve row "3  0.0" as 3,
                    ' tab, 0.0, because the viewer joins each data row's values with tabs.
                    Assert.Contains(row.Replace("  ", vbTab).Replace("/", vbTab), lines)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionEachTimeItOpens()
        Dim program = GetType(UnevenWeir.Form1).Assembly
        Dim product = program.GetCustomAttribute(Of AssemblyProductAttribute)().Product
        Using form = NewForm1("3", "3", "6", "0.5", CalculateTests.Profile)
            For Each time In {1, 2}
                Dim shown As String() = Nothing
                Assert.True(WithDialog(form, Sub() ClickMenu(form, "AboutToolStripMenuItem"),
                                       Sub(about)
                                           shown = {about.Text, Find(Of Label)(about, "LabelProductName").Text, Find(Of Label)(about, "LabelVersion").Text}
                                           Find(Of Button)(about, "OKButton").PerformClick()
                                       End Sub))
                ' My.Application.Info reads these same assembly attributes and version, so the
                ' expected text follows the build.
                Assert.Equal({"About " & program.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, product, "Version " & program.GetName().Version.ToString()}, shown)
            Next
        End Using
    End Sub

End Class
