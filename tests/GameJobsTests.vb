Imports System.IO

''' <summary>The main window's jobs, driven through its controls as a player drives them.</summary>
Public Class GameJobsTests
    Inherits GameTest

    ''' <summary>
    ''' A first start seeds high.dat with nine empty ranks and leaves current.dat and trends.dat
    ''' empty; with no finished hunts recorded in trends.dat, the form stays enabled.
    ''' </summary>
    <Fact>
    Public Sub StartSeedsTheDataFilesAndShowsTheDate()
        Dim game = StartGame()

        ' Each of the nine ranks expands to a score line "0" and a name line "---", giving 18
        ' lines that alternate score, then name.
        Assert.Equal(Enumerable.Range(1, 9).SelectMany(Function(i) {"0", "---"}), ReadData("high.dat"))
        Assert.Empty(ReadData("current.dat"))
        Assert.Empty(ReadData("trends.dat"))
        ' CStr formats the date with the current culture, so the label must use that same format.
        Assert.Equal(CStr(Date.Today), game.lbldate.Text)
        Assert.True(game.lblSuccessfulHunt.Visible)
        Assert.Equal("click to read hunting strategies", game.lblSuccessfulHunt.Text)
        Assert.True(game.Enabled)
    End Sub

    ''' <summary>
    ''' Starting a game empties only current.dat; a high.dat that already exists is kept line for
    ''' line.
    ''' </summary>
    <Fact>
    Public Sub StartKeepsTheHighScoresAndEmptiesTheLastTotal()
        WriteData("high.dat", "5000", "Ann")
        WriteData("current.dat", "5000")

        StartGame()

        Assert.Equal({"5000", "Ann"}, ReadData("high.dat"))
        Assert.Empty(ReadData("current.dat"))
    End Sub

    <Fact>
    Public Sub DraggingTheMarkerMovesItByTheMouseAndHidesTheIntro()
        Dim game = StartGame()
        Dim start = game.lblMoveable.Location

        ' The marker moves by the mouse offset between button-down and button-up, (40-10, 25-10) =
        ' (30, 15); the later move with MouseButtons.None must not shift it again.
        Raise(game.lblMoveable, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(game.lblMoveable, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 25, 0))
        Raise(game.lblMoveable, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 40, 25, 0))
        Raise(game.lblMoveable, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 90, 90, 0))

        Assert.Equal(New Point(start.X + 30, start.Y + 15), game.lblMoveable.Location)
        ' Any drag hides the mute button, the claim info and the intro label.
        Assert.False(game.btnMute.Visible)
        Assert.False(game.lblClaimInfo.Visible)
        Assert.False(game.lblSuccessfulHunt.Visible)
    End Sub

    <Fact>
    Public Sub EachDigIsCountedAndEveryFindIsListedAndAddedToTheTotal()
        Dim game = StartGame()

        ' A double-click hides the marker and shows a 70-pixel-wide picture with an image; only
        ' the Tick that follows finishes the dig.
        Raise(game.lblMoveable, "DoubleClick")
        Assert.False(game.lblMoveable.Visible)
        Assert.Contains(game.Controls.OfType(Of PictureBox)(), Function(p) p.Width = 70 AndAlso p.Image IsNot Nothing)
        Raise(game.Timer1, "Tick")

        Assert.Equal("1", game.lblLocationsDug.Text)
        Assert.Equal("location dug out of", game.lblLocationsDugText.Text)
        ' lblDigs shows the length of the hunt, which must be one of 10 to 13 digs.
        Assert.Contains(game.lblDigs.Text, {"10", "11", "12", "13"})

        ' Six digs stay below the 10-dig minimum, so after each one the marker must come back.
        For digs = 1 To 6
            If digs > 1 Then Dig(game)
            Assert.Equal(digs.ToString(), game.lblLocationsDug.Text)
            Assert.True(game.lblMoveable.Visible)
            Dim rows = Listed(game)
            ' An empty dig shows "no treasure here" and hides the size; any find must appear as
            ' the last filled summary row, so rows fill in order from lblTreasure1.
            If game.lblitemFound.Text = "no treasure here" Then
                Assert.False(game.lblSize.Visible)
            Else
                Assert.Equal(Tuple.Create(game.lblitemFound.Text, game.lblSize.Text, Dollars(game.lblValue.Text)), rows.Last())
            End If
            ' pbN shows an image exactly when N is no greater than the number of finds; with 3
            ' finds, pb1 to pb3 show and pb4 to pb13 do not.
            For i = 1 To 13
                Dim picture = CType(game.Controls.Find("pb" & i, True)(0), PictureBox)
                Assert.Equal(i <= rows.Count, picture.Visible AndAlso picture.Image IsNot Nothing)
            Next
            ' Dollars strips commas from the row values, but the total is compared without
            ' separators: finds of $1,200 and $300 must show "$1500".
            Assert.Equal("$" & rows.Sum(Function(r) r.Item3), game.lblTotalTreasure.Text)
        Next
        ' The label turns plural once more than one location has been dug.
        Assert.Equal("locations dug out of", game.lblLocationsDugText.Text)
    End Sub

    <Fact>
    Public Sub TheLastDigEndsTheHuntAndRecordsItsTotal()
        ' trends.dat counts finished hunts, so after this hunt the count rises from 9 to 10.
        WriteData("trends.dat", "9")
        Dim game = StartGame()

        Dim digs = PlayHunt(game)

        Dim total = Listed(game).Sum(Function(r) r.Item3)
        ' PlayHunt gives up after 14 digs, so this range also catches a hunt that never ends.
        Assert.InRange(digs, 10, 13)
        Assert.True(game.lblHuntOver.Visible)
        Assert.Equal(digs & " digs", game.lblDigs.Text)
        Assert.False(game.lblMoveable.Visible)
        Assert.True(game.btnPlayAgain.Visible AndAlso game.QUIT.Visible AndAlso game.lblSaveImage.Visible)
        Assert.Equal(ClosingMessage(total), game.lblSuccessfulHunt.Text)
        ' current.dat keeps only the hunt's total, for the Hall of Fame that opens at the end.
        Assert.Equal({total.ToString()}, ReadData("current.dat"))
        Assert.Equal({"10"}, ReadData("trends.dat"))
        Assert.True(My.Forms.frmHighScores.Visible)
    End Sub

    ''' <summary>
    ''' Bands are tested from the lowest up with strict less-than, so a boundary belongs to the band
    ''' above it: 1000 gives "Now you're getting the hang of it!" and 30000 gives "YOU ARE RICH!".
    ''' </summary>
    Private Shared Function ClosingMessage(total As Integer) As String
        If total < 1000 Then Return "You're going to have to do better than that!"
        If total < 2000 Then Return "Now you're getting the hang of it!"
        If total < 3000 Then Return "You are really good at this!"
        If total < 5000 Then Return "WOW! That was a great hunt!"
        If total < 10000 Then Return "HOLEY MOLEY! May I have your autograph?"
        If total < 30000 Then Return "This truely was your day!"
        Return "YOU ARE RICH!"
    End Function

    <Fact>
    Public Sub PlayAgainOpensANewGameOrQuits()
        Dim game = StartGame()
        PlayHunt(game)

        ' Play Again disposes of the finished game and opens frmPlayAgain; OK then brings up a new
        ' default instance that starts over.
        game.btnPlayAgain.PerformClick()
        Assert.True(game.IsDisposed)
        Assert.True(My.Forms.frmPlayAgain.Visible)
        My.Forms.frmPlayAgain.OK.PerformClick()

        Dim again = My.Forms.frmDeathValley
        ' A different instance shows that the disposed form was replaced, not reshown.
        Assert.NotSame(game, again)
        Assert.True(again.Visible)
        Assert.Equal("click to read hunting strategies", again.lblSuccessfulHunt.Text)
        Assert.Empty(ReadData("current.dat"))

        PlayHunt(again)
        ' The Hall of Fame left open after the first hunt gives way to one that ranks this total.
        Assert.Equal(ReadData("current.dat")(0), My.Forms.frmHighScores.lbl1score.Text)
        again.btnPlayAgain.PerformClick()
        Dim prompt = My.Forms.frmPlayAgain
        prompt.QUIT.PerformClick()
        Assert.True(prompt.IsDisposed)
    End Sub

    <Fact>
    Public Sub QuitClosesTheGame()
        Dim game = StartGame()
        PlayHunt(game)

        ' Quitting after a finished hunt disposes of the game form.
        Raise(game.QUIT, "Click")

        Assert.True(game.IsDisposed)
    End Sub

    <Fact>
    Public Sub MuteHidesItsButton()
        Dim game = StartGame()

        game.btnMute.PerformClick()

        Assert.False(game.btnMute.Visible)
    End Sub

    <Fact>
    Public Sub TheInfoWindowsOpenWithTheirTexts()
        Dim game = StartGame()

        Raise(game.lblFindingTreasure, "Click")
        Assert.True(My.Forms.frmAbout.Visible)
        Raise(game.lblYourClaim, "Click")
        Assert.True(My.Forms.frmDeathValleyInfo.Visible)
        Assert.Contains("Death Valley", My.Forms.frmDeathValleyInfo.Label1.Text)
        ' A click on the form itself, outside any control, opens the gemstone window.
        Raise(game, "Click")
        Assert.True(My.Forms.frmGemstoneInfo.Visible)
        Assert.Contains("Diamond", My.Forms.frmGemstoneInfo.Label1.Text)
        Raise(game.lblClaimInfo, "Click")
        Assert.True(My.Forms.frmHuntingStrategies.Visible)
        Assert.Contains("10 digs", My.Forms.frmHuntingStrategies.Label1.Text)
        Assert.Contains("Click here to read the hunting strategies", game.lblClaimInfo.Text)

        ' The window is closed first, so the next check shows that the intro label opens it again;
        ' that click also hides the intro label.
        My.Forms.frmHuntingStrategies.Close()
        Raise(game.lblSuccessfulHunt, "Click")
        Assert.True(My.Forms.frmHuntingStrategies.Visible)
        Assert.False(game.lblSuccessfulHunt.Visible)
    End Sub

    <Fact>
    Public Sub SaveImageStartsPaintAndShowsTheInstructions()
        Dim game = StartGame()
        PlayHunt(game)

        ' After a hunt, Save Image starts Paint and shows its instructions on top, hiding itself
        ' and the closing message but leaving Play Again and Quit available.
        Raise(game.lblSaveImage, "Click")

        Assert.True(My.Forms.frmSaveInfo.Visible)
        Assert.True(My.Forms.frmSaveInfo.TopMost)
        Assert.False(game.lblSaveImage.Visible)
        Assert.False(game.lblSuccessfulHunt.Visible)
        Assert.True(game.btnPlayAgain.Visible AndAlso game.QUIT.Visible)
        ' The Paint stand-in on PATH saves a picture of the screen in the working folder.
        Dim waited = Stopwatch.StartNew()
        ' Paint runs as a separate process, so the test polls every 200 ms for up to 20 seconds
        ' until a PNG appears.
        Do Until Directory.GetFiles(Folder, "*.png").Any() OrElse waited.Elapsed.TotalSeconds > 20
            Threading.Thread.Sleep(200)
        Loop
        Assert.NotEmpty(Directory.GetFiles(Folder, "*.png"))
    End Sub

    <Fact>
    Public Sub FifteenHuntsEndTheTrial()
        ' 14 finished hunts still allow play; the 15th ends the trial.
        WriteData("trends.dat", "14")
        Dim playable = StartGame()
        Assert.True(playable.Enabled)
        Assert.False(My.Forms.frmTrialOver.Visible)
        ' The first form is disposed of so that the next StartGame builds a new instance, which
        ' reads the updated trends.dat.
        playable.Dispose()

        WriteData("trends.dat", "15")
        Dim game = StartGame()
        Assert.False(game.Enabled)
        Assert.True(My.Forms.frmTrialOver.Visible)

        ' Closing the trial window also disposes of the disabled game.
        My.Forms.frmTrialOver.Close()

        Assert.True(game.IsDisposed)
    End Sub
End Class
