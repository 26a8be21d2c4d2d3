''' <summary>The Hall of Fame as the end of a hunt opens it: high.dat and the total in current.dat.</summary>
Public Class HallOfFameTests
    Inherits GameTest

    ''' <summary>
    ''' Nine ranks from 9000 down to 1000, in high.dat's order of a score line followed by a name
    ''' line.
    ''' </summary>
    Private Shared ReadOnly Ranks As String() =
        {"9000", "A", "8000", "B", "7000", "C", "6000", "D", "5000", "E", "4000", "F", "3000", "G", "2000", "H", "1000", "I"}

    ''' <summary>
    ''' Both files are written before the form is first created and shown, so it reads them as it
    ''' opens.
    ''' </summary>
    Private Shared Function OpenWith(total As String, ParamArray high As String()) As frmHighScores
        WriteData("high.dat", high)
        WriteData("current.dat", total)
        Dim scores = My.Forms.frmHighScores
        scores.Visible = True
        Return scores
    End Function

    ''' <summary>
    ''' Rows are flattened into the same score-then-name order as high.dat, so they can be compared
    ''' with its lines directly.
    ''' </summary>
    Private Shared Function Rows(scores As frmHighScores) As String()
        Return Enumerable.Range(1, 9).SelectMany(
            Function(i) {scores.Controls.Find("lbl" & i & "score", True)(0).Text, scores.Controls.Find("tbxName" & i, True)(0).Text}).ToArray()
    End Function

    ''' <summary>
    ''' Only the rank a new score takes gets an editable name box.
    ''' </summary>
    Private Shared Function EnabledNames(scores As frmHighScores) As Integer()
        Return Enumerable.Range(1, 9).Where(Function(i) scores.Controls.Find("tbxName" & i, True)(0).Enabled).ToArray()
    End Function

    <Fact>
    Public Sub ANewHighScoreTakesItsRankAndIsSaved()
        ' 4500 falls between 5000 and 4000, so it takes rank 6 and pushes 1000/I off the list.
        Dim scores = OpenWith("4500", Ranks)

        Assert.Equal({"9000", "A", "8000", "B", "7000", "C", "6000", "D", "5000", "E", "4500", "---", "4000", "F", "3000", "G", "2000", "H"}, Rows(scores))
        Assert.Equal({6}, EnabledNames(scores))
        Assert.Equal("Enter your name", scores.lblEnterName.Text)
        scores.tbxName6.Text = "Zed"
        scores.btnSaveData.PerformClick()

        Assert.Equal({"9000", "A", "8000", "B", "7000", "C", "6000", "D", "5000", "E", "4500", "Zed", "4000", "F", "3000", "G", "2000", "H"}, ReadData("high.dat").Take(18))
        Assert.True(scores.IsDisposed)
    End Sub

    <Fact>
    Public Sub AScoreBelowRankNineDoesNotMakeIt()
        ' 950 is below rank nine's 1000, so the list stays as it is.
        Dim scores = OpenWith("950", Ranks)

        Assert.Equal("Sorry, you didn't make it", scores.lblEnterName.Text)
        Assert.Equal(Ranks, Rows(scores))
        Assert.Empty(EnabledNames(scores))
        Assert.False(scores.btnSaveData.Visible)
        Assert.True(scores.btnRemoveScores.Visible)
    End Sub

    <Fact>
    Public Sub ScoresAreComparedAsNumbersNotAsText()
        ' Compared as text, "90" and "500" would sort above "12000"; compared as numbers, 12000
        ' takes rank 1.
        Dim scores = OpenWith("12000", "9000", "A", "500", "B", "90", "C", "0", "---", "0", "---", "0", "---", "0", "---", "0", "---", "0", "---")

        Assert.Equal({"12000", "---", "9000", "A", "500", "B", "90", "C"}, Rows(scores).Take(8))
        Assert.Equal({1}, EnabledNames(scores))
    End Sub

    <Fact>
    Public Sub AScoreEqualToARankGoesBelowIt()
        ' A tie goes below the equal score: 7000 lands at rank 4, under C's 7000. A tie with rank
        ' nine's 1000 would need a tenth rank, so nothing changes.
        Dim scores = OpenWith("7000", Ranks)
        Assert.Equal({"7000", "C", "7000", "---", "6000", "D"}, Rows(scores).Skip(4).Take(6))
        Assert.Equal({4}, EnabledNames(scores))
        scores.Dispose()

        Dim tied = OpenWith("1000", Ranks)
        Assert.Equal(Ranks, Rows(tied))
        Assert.False(tied.lblEnterName.Visible)
        Assert.False(tied.btnSaveData.Visible)
    End Sub

    <Fact>
    Public Sub ARemovedScoreMovesTheRowsBelowItUp()
        Dim scores = OpenWith("100", Ranks)

        ' A double-click removes nothing until btnRemoveScores has been clicked.
        Raise(scores.lbl3score, "DoubleClick")
        Assert.Equal(Ranks, Rows(scores))

        scores.btnRemoveScores.PerformClick()
        Raise(scores.lbl3score, "DoubleClick")
        ' Removing rank 3 moves ranks 4 to 9 up and fills rank nine with "0" and "---"; saving
        ' writes that order to high.dat.
        Dim expected = {"9000", "A", "8000", "B", "6000", "D", "5000", "E", "4000", "F", "3000", "G", "2000", "H", "1000", "I", "0", "---"}
        Assert.Equal(expected, Rows(scores))
        scores.btnSaveData.PerformClick()

        Assert.Equal(expected, ReadData("high.dat").Take(18))
    End Sub
End Class
