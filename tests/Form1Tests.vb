' Drives the real Form1 as the program shows it: buttons clicked, TextBox5 read back.
Public Class Form1Tests
    ''' <summary>
    ''' xUnit builds a new test class instance for each test, so every test starts with its own
    ''' fresh form and shares no text box contents.
    ''' </summary>
    Private ReadOnly F As New DeltaPoisson.Form1

    Public Sub New()
        ' The form is shown because PerformClick raises Click only for a button that is visible
        ' and enabled.
        F.Show()
    End Sub

    Private Function Click(Button As String) As String()
        ' Controls looks a control up by its Name among the form's direct children.
        CType(F.Controls(Button), Button).PerformClick()
        ' Splitting on both CR and LF and dropping empty entries turns each CRLF-ended line into
        ' one entry, so "a" & vbCrLf & "b" & vbCrLf gives {"a", "b"}.
        Return F.Controls("TextBox5").Text.Split(New Char() {ChrW(13), ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function Probabilities(Values As String) As Double()
        F.Controls("TextBox3").Text = Values
        ' Rounding to six places lets exact Assert.Equal checks match the six-digit expected
        ' literals.
        Return Click("Button2").Select(Function(Line) Math.Round(CDbl(Line), 6)).ToArray()
    End Function

    <Fact>
    Public Sub Button1FillsExampleValues()
        Click("Button1")
        Assert.Equal("38|37|26|26|31|44|", F.Controls("TextBox3").Text.Replace(vbCrLf, "|"))
    End Sub

    <Fact>
    Public Sub Button2GivesProbabilityForEachNeighbouringPair()
        Click("Button1")
        Dim Result = Probabilities(F.Controls("TextBox3").Text)
        ' Six example values give five neighbouring pairs.
        Assert.Equal(5, Result.Length)
        Assert.Equal(0.137812, Result(0))
        Assert.Equal(0.881287, Result(4))
    End Sub

    <Fact>
    Public Sub Button2ReadsLinesEndedByLineFeedAlone()
        ' Three values separated only by LF must still give two pairs.
        Assert.Equal(2, Probabilities("0" & vbLf & "5" & vbLf & "7").Length)
    End Sub

    <Fact>
    Public Sub Button2SumsTheWholeDistributionForSmallAndLargeCounts()
        Dim Result = Probabilities("0" & vbCrLf & "5" & vbCrLf & "1000" & vbCrLf & "1010")
        Assert.Equal(0.984529, Result(0))
        Assert.Equal(0.185187, Result(2))
    End Sub

    <Theory>
    <InlineData("38", "At least two numbers must be entered")>
    <InlineData("38" & vbCrLf & "-3", "String number 2 - is less then 0")>
    <InlineData("3" & vbLf & "x", "String number 2 - is not a number")>
    Public Sub Button2RejectsBadInput(Values As String, Message As String)
        F.Controls("TextBox3").Text = Values
        ' An error must be the only line left in TextBox5.
        Assert.Equal({Message}, Click("Button2"))
    End Sub

    <Theory>
    <InlineData("38.5", 178, 0.045538, 0.136021)>
    <InlineData("1000", 2101, 0.008921, 0.026759)>
    Public Sub Button3ListsDistributionFunction(Mean As String, Count As Integer, F0 As Double, F1 As Double)
        F.Controls("TextBox7").Text = Mean
        ' Each output line is split on a space into the count and its value.
        Dim Result = Click("Button3").Select(Function(Line) Line.Split(" "c)).ToArray()
        Assert.Equal(Count, Result.Length)
        ' The listing must start at count 0, then 1.
        Assert.Equal({"0", "1"}, {Result(0)(0), Result(1)(0)})
        Assert.Equal({F0, F1}, {Math.Round(CDbl(Result(0)(1)), 6), Math.Round(CDbl(Result(1)(1)), 6)})
    End Sub

    <Theory>
    <InlineData("abc", "Non-numeric mean value entered")>
    <InlineData("0", "Mean value must be positive")>
    Public Sub Button3RejectsBadMean(Mean As String, Message As String)
        F.Controls("TextBox7").Text = Mean
        Assert.Equal({Message}, Click("Button3"))
    End Sub
End Class
