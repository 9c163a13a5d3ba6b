''' <summary>
''' The rules Calculate rests on: one suggestion per group from the newest spin and the one before it,
''' each lighting its own box over the table.
''' </summary>
Public Class RuleTests
    ''' <summary>
    ''' Maps each text in Results to the name of the PictureBox it should show. An unknown text
    ''' throws KeyNotFoundException and fails the test.
    ''' </summary>
    Private Shared ReadOnly BoxOf As New Dictionary(Of String, String) From {
        {"1st 12", "First12"}, {"2nd 12", "Second12"}, {"3rd 12", "Third12"}, {"Red", "red"}, {"Black", "black"},
        {"Odd", "odd"}, {"Even", "even"}, {"1-18", "oneto18"}, {"19-36", "nineteento36"},
        {"Top 2 to 1", "Top2to1"}, {"Middle 2 to 1", "Middle2to1"}, {"Bottom 2 to 1", "Bottom2to1"}}

    ''' <summary>
    ''' Red numbers from 1 to 36. Any number from 1 to 36 that is not listed is taken as black.
    ''' </summary>
    Private Shared ReadOnly RedNumbers As Integer() = {1, 3, 5, 7, 9, 12, 14, 16, 18, 19, 21, 23, 25, 27, 30, 32, 34, 36}

    ''' <summary>Spins the numbers in order on a new shown form.</summary>
    Private Shared Function Spun(ParamArray spins As Integer()) As URBC.Form1
        Dim form = FormTests.ShownForm()
        For Each spin In spins
            ' Sets the text directly rather than picking an item from the drop-down, so any number
            ' can be entered without searching the list.
            form.Number.Text = spin.ToString()
            form.Calculate.PerformClick()
        Next
        Return form
    End Function

    ''' <summary>Spins the numbers on a new form and returns Results, checking that just their boxes show.</summary>
    Private Shared Function Suggest(ParamArray spins As Integer()) As String()
        Dim form = Spun(spins)
        Dim results = FormTests.Items(form.Results)
        ' Both sides are sorted in the same ordinal way, so the visible boxes must be exactly the
        ' boxes of the suggested results, with none missing and none extra.
        Assert.Equal(results.Select(Function(text) BoxOf(text)).OrderBy(Function(name) name, StringComparer.Ordinal), FormTests.Highlights(form))
        ' Each call opens a new form, and closing it here stops the forms from piling up over the
        ' many test cases.
        form.Close()
        Return results
    End Function

    <Theory>
    <InlineData(13, 12, "3rd 12")>
    <InlineData(25, 1, "2nd 12")>
    <InlineData(5, 12, "2nd 12")>
    <InlineData(0, 5, "3rd 12")>
    <InlineData(24, 0, "3rd 12")>
    <InlineData(36, 0, "2nd 12")>
    <InlineData(1, 0, "3rd 12")>
    <InlineData(0, 0, "1st 12")>
    <InlineData(13, 24, "3rd 12")>
    <InlineData(25, 17, "1st 12")>
    <InlineData(12, 13, "3rd 12")>
    <InlineData(0, 20, "1st 12")>
    <InlineData(24, 25, "1st 12")>
    <InlineData(30, 36, "1st 12")>
    <InlineData(7, 29, "2nd 12")>
    <InlineData(0, 33, "2nd 12")>
    Public Sub DozenFollowsTheDozensOfTheLastTwoSpins(previous As Integer, latest As Integer, dozen As String)
        ' Index 0 is the dozen. When the two spins fall in different dozens, the remaining dozen
        ' is suggested: 13 then 12 (2nd, 1st) gives "3rd 12". When both fall in the same dozen,
        ' the next dozen is suggested, wrapping round: 30 then 36 gives "1st 12".
        Assert.Equal(dozen, Suggest(previous, latest)(0))
    End Sub

    <Theory>
    <InlineData(1, 3, "Black")>
    <InlineData(2, 1, "Black")>
    <InlineData(1, 2, "Red")>
    <InlineData(2, 4, "Red")>
    <InlineData(1, 0, "Black")>
    <InlineData(2, 0, "Red")>
    <InlineData(0, 1, "Black")>
    <InlineData(0, 2, "Red")>
    <InlineData(0, 0, "Red")>
    Public Sub ColourIsTheOppositeOfTheLatestColour(previous As Integer, latest As Integer, colour As String)
        ' Index 1 is the colour. When the latest spin is 0, the rows expect the opposite of the
        ' previous spin's colour: 1 (red) then 0 gives "Black". When both spins are 0, the rows
        ' expect "Red".
        Assert.Equal(colour, Suggest(previous, latest)(1))
    End Sub

    <Theory>
    <InlineData(11, 13, "Even")>
    <InlineData(12, 11, "Even")>
    <InlineData(11, 12, "Odd")>
    <InlineData(12, 14, "Odd")>
    <InlineData(11, 0, "Even")>
    <InlineData(12, 0, "Odd")>
    <InlineData(0, 11, "Even")>
    <InlineData(0, 12, "Odd")>
    <InlineData(0, 0, "Odd")>
    Public Sub ParityIsTheOppositeOfTheLatestParity(previous As Integer, latest As Integer, parity As String)
        ' Index 2 is the parity, and 0 is handled as in the colour rows: 11 then 0 gives "Even",
        ' and 0 then 0 gives "Odd".
        Assert.Equal(parity, Suggest(previous, latest)(2))
    End Sub

    <Theory>
    <InlineData(5, 19, "1-18")>
    <InlineData(30, 18, "19-36")>
    <InlineData(5, 1, "19-36")>
    <InlineData(19, 36, "1-18")>
    <InlineData(30, 0, "19-36")>
    Public Sub HalfIsTheOppositeOfTheLatestHalf(previous As Integer, latest As Integer, half As String)
        ' Index 3 is the half. For 30 then 0, the row expects "19-36", the same half as the
        ' previous spin.
        Assert.Equal(half, Suggest(previous, latest)(3))
    End Sub

    <Theory>
    <InlineData(2, 1, "Top 2 to 1")>
    <InlineData(3, 1, "Middle 2 to 1")>
    <InlineData(4, 1, "Middle 2 to 1")>
    <InlineData(0, 1, "Top 2 to 1")>
    <InlineData(2, 0, "Top 2 to 1")>
    <InlineData(3, 0, "Middle 2 to 1")>
    <InlineData(1, 0, "Top 2 to 1")>
    <InlineData(0, 0, "Bottom 2 to 1")>
    <InlineData(5, 2, "Top 2 to 1")>
    <InlineData(3, 2, "Bottom 2 to 1")>
    <InlineData(1, 2, "Top 2 to 1")>
    <InlineData(0, 2, "Bottom 2 to 1")>
    <InlineData(2, 3, "Bottom 2 to 1")>
    <InlineData(6, 3, "Bottom 2 to 1")>
    <InlineData(1, 3, "Middle 2 to 1")>
    <InlineData(0, 3, "Middle 2 to 1")>
    Public Sub ColumnFollowsTheColumnsOfTheLastTwoSpins(previous As Integer, latest As Integer, column As String)
        ' Index 4 is the column. With 0 as the previous spin, latest 1 gives "Top 2 to 1", 2 gives
        ' "Bottom 2 to 1" and 3 gives "Middle 2 to 1".
        Assert.Equal(column, Suggest(previous, latest)(4))
    End Sub

    <Fact>
    Public Sub EveryNumberIsClassedAlikeAsLatestAndAsPreviousSpin()
        For number = 1 To 36
            Dim opposite = {If(RedNumbers.Contains(number), "Black", "Red"), If(number Mod 2 = 0, "Odd", "Even")}
            ' Uses number Mod 3 as the index: 0 gives Middle, 1 gives Top and 2 gives Bottom. For
            ' example, 7 Mod 3 = 1 gives "Top 2 to 1".
            Dim column = {"Middle 2 to 1", "Top 2 to 1", "Bottom 2 to 1"}(number Mod 3)
            Dim asLatest = Suggest(0, number)
            Dim asPrevious = Suggest(number, 0)
            Assert.Equal({opposite(0), opposite(1), column}, {asLatest(1), asLatest(2), asLatest(4)})
            ' When the number is the previous spin and the latest is 0, only colour and parity are
            ' checked; the column is not.
            Assert.Equal(opposite, {asPrevious(1), asPrevious(2)})
        Next
    End Sub

    <Fact>
    Public Sub NothingChosenCountsAsZeroAndTheFirstSpinIsComparedWithZero()
        Dim form = FormTests.ShownForm()
        ' With nothing chosen, the click still records a spin, and that spin is 0.
        form.Calculate.PerformClick()
        Assert.Equal("0", form.History.Items(0))
        Assert.Equal(Suggest(0, 0), FormTests.Items(form.Results))
        ' A single spin gives the same results as 0 followed by it, so the first spin is compared
        ' with an implicit zero.
        Assert.Equal(Suggest(0, 29), Suggest(29))
    End Sub

    <Fact>
    Public Sub TheNewestSpinIsComparedWithTheOneBeforeIt()
        Dim form = Spun(30, 5, 17)
        Assert.Equal({"17", "5", "30"}, FormTests.Items(form.History))
        ' Only the last two spins count: 30 is ignored, and 5 then 17 (1st dozen, 2nd dozen) gives
        ' "3rd 12".
        Assert.Equal(Suggest(5, 17), FormTests.Items(form.Results))
        Assert.Equal("3rd 12", form.Results.Items(0))
    End Sub
End Class
