''' <summary>
''' Checks the Calculate button on Form1: a valid profile fills the Output grid with one
''' elevation-discharge row per step, and a bad one leaves it empty after a message.
''' </summary>
Public Class CalculateTests

    Friend Const Profile = "0/5 10/3 20/4 30/6"
    ''' <summary>
    ''' Seven rows cover elevations 3 to 6 in steps of 0.5; the discharge is 0.0 at 3, the profile's
    ''' lowest elevation.
    ''' </summary>
    Friend Shared ReadOnly RatingCurve As String() = {"3  0.0", "3.5  3.2", "4  18.0", "4.5  48.5", "5  95.8", "5.5  160.3", "6  240.7"}

    <Fact>
    Public Sub CalculateFillsTheRatingCurve()
        Using form = NewForm1("3", "3", "6", "0.5", Profile)
            Find(Of Button)(form, "Calc").PerformClick()
            Assert.Equal(RatingCurve, Rows(form, "Output"))
        End Using
    End Sub

    <Fact>
    Public Sub StationsOutOfOrderAreRefusedWithAMessage()
        Using form = NewForm1("3", "3", "6", "0.5", "0/5 10/3 5/4")
            Dim calc = Find(Of Button)(form, "Calc")
            ' Stations 10 then 5 run backwards, so a message window must appear; closing it lets
            ' the blocked click return.
            Assert.True(WithDialog(form, AddressOf calc.PerformClick, Sub(message) message.Close()))
            Assert.Empty(Rows(form, "Output"))
        End Using
    End Sub

    ' A water surface that crosses a rising segment, and a flat segment between two sloped ones.
    <Theory>
    <InlineData("0/2.5 2.2/0.75 8.9/2.93 12/3.5", "1", "3", "0.5", "1  0.2|1.5  2.5|2  9.1|2.5  21.1|3  39.2")>
    <InlineData("0/1 10/0 20/0 30/1", "1", "1", "1", "1  54.0")>
    Public Sub CalculateIntegratesEachCrestSegment(profile As String, start As String, maximum As String, stepSize As String, expected As String)
        Using form = NewForm1("3", start, maximum, stepSize, profile)
            Find(Of Button)(form, "Calc").PerformClick()
            Assert.Equal(expected.Split("|"c), Rows(form, "Output"))
        End Using
    End Sub

End Class
