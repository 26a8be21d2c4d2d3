' Runs one treasure hunt on a map: the player drags a marker label over the claim, double-clicks
' to dig, and a timer tick then decides what the dig turned up. Load prepares score files under
' C:\WINDOWS and reads a counter of finished hunts that can lock the form before play starts.
' DoubleClick plays a digging animation and starts Timer1, and Timer1_Tick rolls for a find, a
' size and a dollar value, fills the next free row of the found list and adds to the running
' total. Digs are counted against the number in lblDigs, which a lucky empty dig can raise once.
' When the two counts meet, the tick saves this hunt's total, bumps the hunt counter, grades the
' result and opens the high-score form.
Imports System.IO

Public Class frmDeathValley

    ''' <summary>
    ''' True from MouseDown until MouseUp on the marker, and MouseMove moves the marker only while
    ''' it is set.
    ''' </summary>
    Dim dragging As Boolean
    ''' <summary>
    ''' Together with beginY, this is the cursor position inside the marker at MouseDown. Each
    ''' MouseMove shifts the marker by how far the cursor has moved from this grab point, so the
    ''' marker does not jump its corner to the cursor.
    ''' </summary>
    Dim beginX As Integer
    Dim beginY As Integer
    ''' <summary>
    ''' Taken once when the form instance is built, so the date label shows that day even if the
    ''' form stays open past midnight.
    ''' </summary>
    Dim hDate As Date = Date.Today
    ''' <summary>
    ''' Running dollar sum of every find this hunt. It is declared Object, so the additions, the
    ''' text join and the comparisons at hunt end are late-bound on whatever number Found holds.
    ''' </summary>
    Dim TotalTreasure As Object
    Dim CurrentScore As Object

    ''' <summary>
    ''' Digs completed this hunt, raised once per timer tick. The hunt ends on the tick where it
    ''' equals totalDigs.
    ''' </summary>
    Dim LocationsDug As Integer
    ''' <summary>
    ''' Roll from 1 to 100 made on each dig, whose band picks the find. The extra-dig branch may
    ''' overwrite it with 50 to keep it inside the empty band.
    ''' </summary>
    Dim value As Integer
    ''' <summary>
    ''' This and the next seven fields each hold a roll from 1 to 6 that picks one of six pictures
    ''' for that kind of find. On a dig, only the field for the current find is set.
    ''' </summary>
    Dim Diamond As Integer
    Dim GoldNugget As Integer
    Dim Aqua As Integer
    Dim Emerald As Integer
    Dim Opal As Integer
    Dim Ruby As Integer
    Dim Topaz As Integer
    Dim Quartz As Integer
    ''' <summary>
    ''' Dollar value of the latest find. Every treasure branch sets it before it is added to
    ''' TotalTreasure and used to choose a reaction sound. Empty digs leave the old value in place
    ''' but never add it.
    ''' </summary>
    Dim Found As Object
    ''' <summary>
    ''' Number of real finds so far, which picks the thumbnail among pb1 to pb13 that receives the
    ''' current picture.
    ''' </summary>
    Dim TreasureCount As Integer
    ''' <summary>
    ''' Count of finished hunts read from trends.dat. Above 14 at load, the form is disabled and
    ''' frmTrialOver is shown.
    ''' </summary>
    Dim trends As Integer

    ''' <summary>
    ''' One animation box reused for every dig: DoubleClick adds it to the form and the tick removes
    ''' it, so at most one digging animation is on the form at a time.
    ''' </summary>
    Dim imageControl2 As New PictureBox

    ''' <summary>
    ''' Roll from 1 to 105 that sets how many extra digs an empty dig grants: 1–60 gives one, 61–90
    ''' two, 91–105 three.
    ''' </summary>
    Dim extraDigs As Integer
    ''' <summary>
    ''' Dig limit for this hunt. It is reread from lblDigs.Text on every tick and written again
    ''' whenever extra digs are granted.
    ''' </summary>
    Dim totalDigs As Integer
    ''' <summary>
    ''' Zero until extra digs are granted, then the number granted. Any nonzero value blocks a
    ''' second grant in the same hunt.
    ''' </summary>
    Dim used As Integer


    ''' <summary>
    ''' Opens the gemstone information form when the form surface itself is clicked, but not while
    ''' Load has disabled the form because of the hunt counter.
    ''' </summary>
    Private Sub frmDeathValley_Click(sender As Object, e As EventArgs) Handles MyBase.Click
        If Me.Enabled = True Then
            frmGemstoneInfo.Show()
        End If
    End Sub

    ''' <summary>
    ''' Prepares a new hunt in a fixed order. It starts the music, shows the date as text in the
    ''' current culture, makes sure the high-score file exists, empties current.dat, then checks the
    ''' hunt counter before resetting the total and the hint label.
    ''' </summary>
    Private Sub frmDeathValley_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        My.Computer.Audio.Play(My.Resources.music, AudioPlayMode.Background)
        lbldate.Text = hDate

        ' The high-score file is written only when it is missing, so scores kept from earlier runs
        ' survive. A new file gets nine pairs of lines, each a "0" line followed by a "---" line.
        If My.Computer.FileSystem.FileExists("C:\WINDOWS\high.dat") Then
        Else
            Dim highS As New FileStream("C:\WINDOWS\high.dat", FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
            Dim highW As New StreamWriter(highS)
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.WriteLine("0")
            highW.WriteLine("---")
            highW.Close()
        End If

        ' FileMode.Create cuts current.dat to empty on every load. The tick writes this hunt's
        ' total into it only when the hunt ends, so a hunt left unfinished leaves it empty.
        Dim currentS As New FileStream("C:\WINDOWS\current.dat", FileMode.Create, FileAccess.ReadWrite, FileShare.None)
        currentS.Close()

        ' The counter file holds one number on its first line. An empty file makes ReadLine return
        ' Nothing, which becomes 0 when stored in the Integer field, so a new file counts as zero
        ' finished hunts.
        If My.Computer.FileSystem.FileExists("C:\WINDOWS\trends.dat") Then
            Dim trendR As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\WINDOWS\trends.dat")
            Dim trend As Object = trendR.ReadLine()
            trends = trend
            trendR.Close()
            ' Once the counter is past 14, for example 15 after the fifteenth finished hunt, the
            ' form is disabled so the marker can't be dragged or dug. frmTrialOver is shown and
            ' the mute button and hint label are hidden.
            If trends > 14 Then
                lblSuccessfulHunt.Visible = False
                btnMute.Visible = False
                Me.Enabled = False
                frmTrialOver.Show()
            End If
        Else
            ' A missing counter file is created empty so that the read at hunt end can open it.
            ' trends keeps its default 0.
            Dim trendS As New FileStream("C:\WINDOWS\trends.dat", FileMode.Create, FileAccess.ReadWrite, FileShare.None)
            trendS.Close()
        End If

        ' The total starts at 0 so that the late-bound addition of the first find has a number on
        ' its left side.
        CurrentScore = 0
        TotalTreasure = 0
        ' The same counter test decides whether the hint label that links to the hunting
        ' strategies is offered.
        If trends > 14 Then
            lblSuccessfulHunt.Visible = False
        Else
            lblSuccessfulHunt.Text = "click to read hunting strategies"
            lblSuccessfulHunt.Visible = True
        End If
        ' Timer1 finishes each dig. Stopping it here means no tick fires before the first
        ' double-click starts it.
        Timer1.Stop()

    End Sub

    ''' <summary>
    ''' Starts a drag of the marker. It turns on double buffering against flicker from the repaint
    ''' on every move, remembers the grab point and plays the walking sound. It also hides the mute
    ''' button and the two info labels, which stay hidden for the rest of the hunt unless the end of
    ''' the hunt shows them.
    ''' </summary>
    Private Sub lblMoveable_MouseDown(sender As Object, e As MouseEventArgs) Handles lblMoveable.MouseDown

        Me.DoubleBuffered = True
        dragging = True
        beginX = e.X
        beginY = e.Y

        My.Computer.Audio.Play(My.Resources.walkingongravel, AudioPlayMode.Background)
        btnMute.Visible = False
        lblClaimInfo.Visible = False
        lblSuccessfulHunt.Visible = False

    End Sub

    Private Sub lblMoveable_MouseMove(sender As Object, e As MouseEventArgs) Handles lblMoveable.MouseMove

        If dragging Then
            ' The new position is the old position plus the cursor's offset from the grab point,
            ' both in the marker's own coordinates. For example, a grab at X 10 and a cursor now
            ' at X 25 move the marker 15 pixels right, which keeps the grab point under the
            ' cursor.
            lblMoveable.Location = New Point(lblMoveable.Location.X + e.X - beginX, lblMoveable.Location.Y + e.Y - beginY)
            ' Repaints the form at once on every move, so the marker follows the cursor smoothly.
            Me.Refresh()
            ' This clears the dug-hole image that the previous dig put on the marker.
            lblMoveable.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Ends the drag. Later MouseMove events do nothing until the next MouseDown.
    ''' </summary>
    Private Sub lblMoveable_MouseUp(sender As Object, e As MouseEventArgs) Handles lblMoveable.MouseUp

        dragging = False

    End Sub

    ''' <summary>
    ''' Starts a dig at the marker's current spot. The marker is hidden so it can't be dragged or
    ''' double-clicked again until Timer1_Tick finishes this dig and shows it again.
    ''' </summary>
    Private Sub lblMoveable_DoubleClick(sender As Object, e As EventArgs) Handles lblMoveable.DoubleClick

        My.Computer.Audio.Play(My.Resources.digging, AudioPlayMode.Background)

        lblMoveable.Visible = False

        imageControl2.Width = 70
        imageControl2.Height = 70
        imageControl2.BorderStyle = BorderStyle.None
        imageControl2.BackColor = Color.Transparent
        ' The 70×70 animation sits 45 pixels above and 35 pixels left of the marker's top-left
        ' corner, so a marker at (200, 300) puts it at (165, 255).
        imageControl2.Top = lblMoveable.Top - 45
        imageControl2.Left = lblMoveable.Left - 35

        imageControl2.Image = My.Resources.prospectorAgif

        Me.Controls.Add(imageControl2)

        ' The outcome is decided only when Timer1 ticks, so the animation runs for one timer
        ' interval first.
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Shows frmPlayAgain before closing this form.
    ''' </summary>
    Private Sub btnPlayAgain_Click(sender As Object, e As EventArgs) Handles btnPlayAgain.Click

        frmPlayAgain.Show()
        Me.Close()


    End Sub

    Private Sub lblFindingTreasure_Click(sender As Object, e As EventArgs) Handles lblFindingTreasure.Click

        frmAbout.Show()

    End Sub

    Private Sub lblYourClaim_Click(sender As Object, e As EventArgs) Handles lblYourClaim.Click

        frmDeathValleyInfo.Show()

    End Sub

    ''' <summary>
    ''' Opens the same hunting strategies form as the hint label.
    ''' </summary>
    Private Sub lblClaimInfo_Click(sender As Object, e As EventArgs) Handles lblClaimInfo.Click

        frmHuntingStrategies.Show()

    End Sub

    ''' <summary>
    ''' Saves a picture of the finished hunt. The buttons and the verdict label are hidden first so
    ''' that the screenshot shows only the map and the results.
    ''' </summary>
    Private Sub lblSaveImage_Click(sender As Object, e As EventArgs) Handles lblSaveImage.Click

        lblSuccessfulHunt.Visible = False
        btnPlayAgain.Visible = False
        lblSaveImage.Visible = False
        QUIT.Visible = False

        ' In SendKeys, "%{PRTSC}" is Alt+Print Screen, which copies the active window to the
        ' clipboard. Paint is then started and frmSaveInfo is kept on top of it. Play Again and
        ' Quit come back afterwards, but the save label and the verdict label stay hidden.
        SendKeys.Send("%{PRTSC}")
        Process.Start("mspaint")
        frmSaveInfo.Show()
        frmSaveInfo.TopMost = True
        btnPlayAgain.Visible = True
        QUIT.Visible = True

    End Sub

    Private Sub QUIT_Click(sender As Object, e As EventArgs) Handles QUIT.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Acts only while the caption is "MUTE": it stops all sound and hides itself. The tick shows
    ''' it again when the hunt ends and the music restarts.
    ''' </summary>
    Private Sub btnMute_Click(sender As Object, e As EventArgs) Handles btnMute.Click

        If btnMute.Text = "MUTE" Then
            My.Computer.Audio.Stop()
            btnMute.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Finishes the dig begun by the double-click, and the order of its steps matters. The timer
    ''' stops first so this runs once per dig. The dig count is raised and the limit read before the
    ''' find is rolled, because the big-find rules compare them. The extra-dig award comes before
    ''' the end check so that it can stretch a hunt on what would have been its last dig.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Timer1.Stop()

        Me.Controls.Remove(imageControl2)

        ' The marker itself shows a hole, and a separate 40×40 hole picture is left on the spot.
        ' Nothing in this file removes these, so every dug spot stays marked on the map.
        lblMoveable.Image = My.Resources.dughole
        Dim imageControl As New PictureBox

        imageControl.Width = 40
        imageControl.Height = 40
        imageControl.BorderStyle = BorderStyle.None
        imageControl.BackColor = Color.Transparent
        imageControl.Top = lblMoveable.Top
        imageControl.Left = lblMoveable.Left

        imageControl.Image = My.Resources.dughole
        Me.Controls.Add(imageControl)

        LocationsDug += 1
        ' The count goes into the label as text, and the singular wording below tests that text
        ' against "1".
        lblLocationsDug.Text = LocationsDug
        lblLocationsDug.Visible = True
        lblLocationsDugText.Visible = True
        lblDigs.Visible = True

        ' The limit comes from the label's text, which holds a bare number during the hunt. The "
        ' digs" wording is added only on the tick that ends the hunt.
        totalDigs = lblDigs.Text

        If lblLocationsDug.Text = "1" Then
            lblLocationsDugText.Text = "location dug out of"
        Else
            lblLocationsDugText.Text = "locations dug out of"
        End If


        ' The result labels are hidden and the hint text is restored at the start of each dig.
        ' Only the branch that matches this roll shows them again, and a big find replaces the
        ' hint text with its message.
        lblitemFound.Visible = False
        lblSize.Visible = False
        lblValue.Visible = False
        lblDeeper.Text = "Remember you can dig deeper in the same spot."
        lblDeeper.Visible = False

        ' Randomize reseeds from the system timer. Rnd is in [0, 1), so 100*Rnd()+1 is in [1, 101)
        ' and Int gives a whole number from 1 to 100. The bands are 1–2 diamond, 3–6 ruby, 7–14
        ' emerald, 15–26 quartz, 27–74 nothing (a 48% chance), 75–86 opal, 87–94 topaz, 95–98
        ' aquamarine and 99–100 gold nugget.
        Randomize()
        value = Int((100 * Rnd()) + 1)


        If value < 3 Then
            lblitemFound.Text = "Diamond"
            lblitemFound.Visible = True
            pbxTreasureFound.Visible = True
            ' Picks one of six diamond pictures. Every kind of find repeats this 1–6 roll and
            ' six-way choice.
            Diamond = Int((6 * Rnd()) + 1)
            If Diamond = 1 Then
                pbxTreasureFound.Image = My.Resources.Diamond1
            End If
            If Diamond = 2 Then
                pbxTreasureFound.Image = My.Resources.Diamond2
            End If
            If Diamond = 3 Then
                pbxTreasureFound.Image = My.Resources.Diamond3
            End If
            If Diamond = 4 Then
                pbxTreasureFound.Image = My.Resources.Diamond4
            End If
            If Diamond = 5 Then
                pbxTreasureFound.Image = My.Resources.Diamond5
            End If
            If Diamond = 6 Then
                pbxTreasureFound.Image = My.Resources.Diamond6
            End If

            ' Size roll from 1 to 100. The tests run in rising order without Else, so each passing
            ' test overwrites the one before and the highest threshold met wins: 1–35 gives 1/4
            ' carat, 36–65 gives 1/2, 66–85 gives 3/4, 86–95 gives 1 carat and 96–100 reaches the
            ' big-find test. For example, DD = 70 passes >0, >35 and >65 and ends as 3/4 carat,
            ' $3,000.
            Dim DD As Object = Int((100 * Rnd()) + 1)

            If DD > 0 Then
                lblSize.Text = "1/4 carat"
                lblValue.Text = "$750"
                Found = 750
            End If

            If DD > 35 Then
                lblSize.Text = "1/2 carat"
                lblValue.Text = "$1,500"
                Found = 1500
            End If

            If DD > 65 Then
                lblSize.Text = "3/4 carat"
                lblValue.Text = "$3,000"
                Found = 3000
            End If

            If DD > 85 Then
                lblSize.Text = "1 carat"
                lblValue.Text = "$6,000"
                Found = 6000
            End If

            ' A top roll on the final dig is held to the 1-carat value. On any earlier dig, a
            ' second roll from 1 to 11 picks one of eleven big sizes. The bell plays in both
            ' cases.
            If DD > 95 Then
                ' totalDigs here is the limit read at the start of this tick, before any extra-dig
                ' award, so the final dig is the one where the count has reached that limit.
                If LocationsDug = totalDigs Then
                    lblSize.Text = "1 carat"
                    lblValue.Text = "$6,000"
                    Found = 6000
                Else
                    Dim BigOne As Object = Int((11 * Rnd()) + 1)
                    If BigOne = 1 Then
                        lblSize.Text = "9.5 carats"
                        lblValue.Text = "$31,700"
                        Found = 31700
                    End If

                    If BigOne = 2 Then
                        lblSize.Text = "9.6 carats"
                        lblValue.Text = "$32,400"
                        Found = 32400
                    End If

                    If BigOne = 3 Then
                        lblSize.Text = "9.7 carats"
                        lblValue.Text = "$33,900"
                        Found = 33900
                    End If

                    If BigOne = 4 Then
                        lblSize.Text = "9.8 carats"
                        lblValue.Text = "$35,000"
                        Found = 35000
                    End If

                    If BigOne = 5 Then
                        lblSize.Text = "9.9 carats"
                        lblValue.Text = "$36,300"
                        Found = 36300
                    End If

                    If BigOne = 6 Then
                        lblSize.Text = "10 carats"
                        lblValue.Text = "$38,100"
                        Found = 38100
                    End If

                    If BigOne = 7 Then
                        lblSize.Text = "10.1 carats"
                        lblValue.Text = "$39,500"
                        Found = 39500
                    End If

                    If BigOne = 8 Then
                        lblSize.Text = "10.2 carats"
                        lblValue.Text = "$40,800"
                        Found = 40800
                    End If

                    If BigOne = 9 Then
                        lblSize.Text = "10.3 carats"
                        lblValue.Text = "$42,200"
                        Found = 42200
                    End If

                    If BigOne = 10 Then
                        lblSize.Text = "10.4 carats"
                        lblValue.Text = "$43,600"
                        Found = 43600
                    End If

                    If BigOne = 11 Then
                        lblSize.Text = "10.5 carats"
                        lblValue.Text = "$45,000"
                        Found = 45000
                    End If

                    ' The big-find message replaces the hint. The reaction-sound code below checks
                    ' this exact text to skip its own sound, so the bell is not cut off.
                    lblDeeper.Visible = True
                    lblDeeper.Text = "Oh my gosh! You found THE BIG ONE."
                End If
                My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)

            End If


        End If

        ' Rolls 3–6 give a ruby. Ruby, emerald and aquamarine follow the diamond pattern: four
        ' sized tiers on the 1–35, 36–65, 66–85 and 86–95 split, plus an eleven-way big find on
        ' 96–100 except on the final dig. Only the sizes and dollar figures differ.
        If value > 2 And value < 7 Then
            lblitemFound.Text = "Ruby"
            lblitemFound.Visible = True
            pbxTreasureFound.Visible = True
            Ruby = Int((6 * Rnd()) + 1)
            If Ruby = 1 Then
                pbxTreasureFound.Image = My.Resources.Ruby1
            End If
            If Ruby = 2 Then
                pbxTreasureFound.Image = My.Resources.Ruby2
            End If
            If Ruby = 3 Then
                pbxTreasureFound.Image = My.Resources.Ruby3
            End If
            If Ruby = 4 Then
                pbxTreasureFound.Image = My.Resources.Ruby4
            End If
            If Ruby = 5 Then
                pbxTreasureFound.Image = My.Resources.Ruby5
            End If
            If Ruby = 6 Then
                pbxTreasureFound.Image = My.Resources.Ruby6
            End If

            Dim RR As Object = Int((100 * Rnd()) + 1)

            If RR > 0 Then
                lblSize.Text = "1 carat"
                lblValue.Text = "$750"
                Found = 750
            End If

            If RR > 35 Then
                lblSize.Text = "3 carats"
                lblValue.Text = "$1,500"
                Found = 1500
            End If

            If RR > 65 Then
                lblSize.Text = "5 carats"
                lblValue.Text = "$3,000"
                Found = 3000
            End If

            If RR > 85 Then
                lblSize.Text = "7 carats"
                lblValue.Text = "$6,000"
                Found = 6000
            End If

            If RR > 95 Then
                If LocationsDug = totalDigs Then
                    lblSize.Text = "7 carats"
                    lblValue.Text = "$6,000"
                    Found = 6000
                Else
                    Dim BigOne As Object = Int((11 * Rnd()) + 1)
                    If BigOne = 1 Then
                        lblSize.Text = "9.5 carats"
                        lblValue.Text = "$19,700"
                        Found = 19700
                    End If

                    If BigOne = 2 Then
                        lblSize.Text = "9.6 carats"
                        lblValue.Text = "$20,400"
                        Found = 20400
                    End If

                    If BigOne = 3 Then
                        lblSize.Text = "9.7 carats"
                        lblValue.Text = "$21,900"
                        Found = 21900
                    End If

                    If BigOne = 4 Then
                        lblSize.Text = "9.8 carats"
                        lblValue.Text = "$23,000"
                        Found = 23000
                    End If

                    If BigOne = 5 Then
                        lblSize.Text = "9.9 carats"
                        lblValue.Text = "$24,300"
                        Found = 24300
                    End If

                    If BigOne = 6 Then
                        lblSize.Text = "10 carats"
                        lblValue.Text = "$26,100"
                        Found = 26100
                    End If

                    If BigOne = 7 Then
                        lblSize.Text = "10.1 carats"
                        lblValue.Text = "$27,500"
                        Found = 27500
                    End If

                    If BigOne = 8 Then
                        lblSize.Text = "10.2 carats"
                        lblValue.Text = "$28,800"
                        Found = 28800
                    End If

                    If BigOne = 9 Then
                        lblSize.Text = "10.3 carats"
                        lblValue.Text = "$30,200"
                        Found = 30200
                    End If

                    If BigOne = 10 Then
                        lblSize.Text = "10.4 carats"
                        lblValue.Text = "$31,600"
                        Found = 31600
                    End If

                    If BigOne = 11 Then
                        lblSize.Text = "10.5 carats"
                        lblValue.Text = "$33,000"
                        Found = 33000
                    End If

                    lblDeeper.Visible = True
                    lblDeeper.Text = "Oh my gosh! You found THE BIG ONE."
                End If
                My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)

            End If

        End If

        ' Rolls 7–14, an 8% chance, give an emerald. Its tiers pay the same as ruby's, and its big
        ' finds run from $17,700 to $31,000.
        If value > 6 And value < 15 Then
            lblitemFound.Text = "Emerald"
            lblitemFound.Visible = True
            pbxTreasureFound.Visible = True
            Emerald = Int((6 * Rnd()) + 1)
            If Emerald = 1 Then
                pbxTreasureFound.Image = My.Resources.Emerald1
            End If
            If Emerald = 2 Then
                pbxTreasureFound.Image = My.Resources.Emerald2
            End If
            If Emerald = 3 Then
                pbxTreasureFound.Image = My.Resources.Emerald3
            End If
            If Emerald = 4 Then
                pbxTreasureFound.Image = My.Resources.Emerald4
            End If
            If Emerald = 5 Then
                pbxTreasureFound.Image = My.Resources.Emerald5
            End If
            If Emerald = 6 Then
                pbxTreasureFound.Image = My.Resources.Emerald6
            End If

            Dim EE As Object = Int((100 * Rnd()) + 1)

            If EE > 0 Then
                lblSize.Text = "1 carat"
                lblValue.Text = "$750"
                Found = 750
            End If

            If EE > 35 Then
                lblSize.Text = "3 carats"
                lblValue.Text = "$1,500"
                Found = 1500
            End If

            If EE > 65 Then
                lblSize.Text = "5 carats"
                lblValue.Text = "$3,000"
                Found = 3000
            End If

            If EE > 85 Then
                lblSize.Text = "7 carats"
                lblValue.Text = "$6,000"
                Found = 6000
            End If

            If EE > 95 Then

                If LocationsDug = totalDigs Then
                    lblSize.Text = "7 carats"
                    lblValue.Text = "$6,000"
                    Found = 6000
                Else
                    Dim BigOne As Object = Int((11 * Rnd()) + 1)
                    If BigOne = 1 Then
                        lblSize.Text = "9.5 carats"
                        lblValue.Text = "$17,700"
                        Found = 17700
                    End If

                    If BigOne = 2 Then
                        lblSize.Text = "9.6 carats"
                        lblValue.Text = "$18,400"
                        Found = 18400
                    End If

                    If BigOne = 3 Then
                        lblSize.Text = "9.7 carats"
                        lblValue.Text = "$19,900"
                        Found = 19900
                    End If

                    If BigOne = 4 Then
                        lblSize.Text = "9.8 carats"
                        lblValue.Text = "$21,000"
                        Found = 21000
                    End If

                    If BigOne = 5 Then
                        lblSize.Text = "9.9 carats"
                        lblValue.Text = "$22,300"
                        Found = 22300
                    End If

                    If BigOne = 6 Then
                        lblSize.Text = "10 carats"
                        lblValue.Text = "$24,100"
                        Found = 24100
                    End If

                    If BigOne = 7 Then
                        lblSize.Text = "10.1 carats"
                        lblValue.Text = "$25,500"
                        Found = 25500
                    End If

                    If BigOne = 8 Then
                        lblSize.Text = "10.2 carats"
                        lblValue.Text = "$26,800"
                        Found = 26800
                    End If

                    If BigOne = 9 Then
                        lblSize.Text = "10.3 carats"
                        lblValue.Text = "$28,200"
                        Found = 28200
                    End If

                    If BigOne = 10 Then
                        lblSize.Text = "10.4 carats"
                        lblValue.Text = "$29,600"
                        Found = 29600
                    End If

                    If BigOne = 11 Then
                        lblSize.Text = "10.5 carats"
                        lblValue.Text = "$31,000"
                        Found = 31000
                    End If

                    lblDeeper.Visible = True
                    lblDeeper.Text = "Oh my gosh! You found THE BIG ONE."
                End If
                My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)

            End If
        End If

        ' Rolls 15–26 give quartz. Quartz, opal and topaz have only three sizes, 1–60 small, 61–90
        ' medium and 91–100 large, with no big find and no bell. For example, QQ = 75 passes >0
        ' and >60 and ends as medium, $75.
        If value > 14 And value < 27 Then
            lblitemFound.Text = "Quartz"
            lblitemFound.Visible = True
            pbxTreasureFound.Visible = True
            Quartz = Int((6 * Rnd()) + 1)
            If Quartz = 1 Then
                pbxTreasureFound.Image = My.Resources.Quartz1
            End If
            If Quartz = 2 Then
                pbxTreasureFound.Image = My.Resources.Quartz2
            End If
            If Quartz = 3 Then
                pbxTreasureFound.Image = My.Resources.Quartz3
            End If
            If Quartz = 4 Then
                pbxTreasureFound.Image = My.Resources.Quartz4
            End If
            If Quartz = 5 Then
                pbxTreasureFound.Image = My.Resources.Quartz5
            End If
            If Quartz = 6 Then
                pbxTreasureFound.Image = My.Resources.Quartz6
            End If

            Dim QQ As Object = Int((100 * Rnd()) + 1)

            If QQ > 0 Then
                lblSize.Text = "small"
                lblValue.Text = "$20"
                Found = 20
            End If

            If QQ > 60 Then
                lblSize.Text = "medium"
                lblValue.Text = "$75"
                Found = 75
            End If

            If QQ > 90 Then

                lblSize.Text = "large"
                lblValue.Text = "$125"
                Found = 125

            End If
        End If

        ' Rolls 27–74 find nothing. The picture is cleared but not hidden, and the "no treasure
        ' here" text is what later skips recording this dig.
        If value > 26 Then
            If value < 75 Then
                lblitemFound.Text = "no treasure here"
                lblitemFound.Visible = True
                pbxTreasureFound.Image = Nothing
            End If
        End If

        ' Rolls 27–31, five values of the empty band, may grant extra digs once per hunt. After a
        ' grant, used is nonzero and the roll is set to 50. That value is still inside the empty
        ' band and matches none of the later tests, so the dig stays an ordinary empty one.
        If value > 26 Then
            If value < 32 Then
                If used > 0 Then
                    value = 50
                Else
                    ' extraDigs runs from 1 to 105. For example, 75 fails the first test, passes
                    ' the second and sets the limit to 12. The limit is written to the label and
                    ' read straight back into totalDigs, so the end check later on this same tick
                    ' already uses the new limit.
                    extraDigs = Int((105 * Rnd()) + 1)

                    If extraDigs < 61 Then
                        frm1extra.Show()
                        lblDigs.Text = "11"
                        totalDigs = lblDigs.Text
                        used = 1
                        My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)
                    End If
                    If extraDigs > 60 And extraDigs < 91 Then
                        frm2extra.Show()
                        lblDigs.Text = "12"
                        totalDigs = lblDigs.Text
                        used = 2
                        My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)
                    End If

                    If extraDigs > 90 Then
                        frm3extra.Show()
                        lblDigs.Text = "13"
                        totalDigs = lblDigs.Text
                        used = 3
                        My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)
                    End If
                End If
            End If
        End If

        ' Rolls 75–86, a 12% chance, give an opal worth $500, $1,250 or $3,000 on the three-size
        ' split.
        If value > 74 Then
            If value < 87 Then
                lblitemFound.Text = "Opal"
                lblitemFound.Visible = True
                pbxTreasureFound.Visible = True
                Opal = Int((6 * Rnd()) + 1)
                If Opal = 1 Then
                    pbxTreasureFound.Image = My.Resources.Opal1
                End If
                If Opal = 2 Then
                    pbxTreasureFound.Image = My.Resources.Opal2
                End If
                If Opal = 3 Then
                    pbxTreasureFound.Image = My.Resources.Opal3
                End If
                If Opal = 4 Then
                    pbxTreasureFound.Image = My.Resources.Opal4
                End If
                If Opal = 5 Then
                    pbxTreasureFound.Image = My.Resources.Opal5
                End If
                If Opal = 6 Then
                    pbxTreasureFound.Image = My.Resources.Opal6
                End If

                Dim OO As Object = Int((100 * Rnd()) + 1)

                If OO > 0 Then
                    lblSize.Text = "small"
                    lblValue.Text = "$500"
                    Found = 500
                End If

                If OO > 60 Then
                    lblSize.Text = "medium"
                    lblValue.Text = "$1,250"
                    Found = 1250
                End If

                If OO > 90 Then

                    lblSize.Text = "large"
                    lblValue.Text = "$3,000"
                    Found = 3000

                End If

            End If
        End If


        ' Rolls 87–94, an 8% chance, give a topaz worth $250, $750 or $2,000 on the three-size
        ' split.
        If value > 86 Then
            If value < 95 Then
                lblitemFound.Text = "Topaz"
                lblitemFound.Visible = True
                pbxTreasureFound.Visible = True
                Topaz = Int((6 * Rnd()) + 1)

                If Topaz = 1 Then
                    pbxTreasureFound.Image = My.Resources.Topaz1
                End If
                If Topaz = 2 Then
                    pbxTreasureFound.Image = My.Resources.Topaz2
                End If
                If Topaz = 3 Then
                    pbxTreasureFound.Image = My.Resources.Topaz3
                End If
                If Topaz = 4 Then
                    pbxTreasureFound.Image = My.Resources.Topaz4
                End If
                If Topaz = 5 Then
                    pbxTreasureFound.Image = My.Resources.Topaz5
                End If
                If Topaz = 6 Then
                    pbxTreasureFound.Image = My.Resources.Topaz6
                End If

                Dim TT As Object = Int((100 * Rnd()) + 1)

                If TT > 0 Then
                    lblSize.Text = "small"
                    lblValue.Text = "$250"
                    Found = 250
                End If

                If TT > 60 Then
                    lblSize.Text = "medium"
                    lblValue.Text = "$750"
                    Found = 750
                End If

                If TT > 90 Then

                    lblSize.Text = "large"
                    lblValue.Text = "$2,000"
                    Found = 2000

                End If

            End If
        End If

        ' Rolls 95–98, a 4% chance, give an aquamarine. Its four tiers run from 5 to 30 carats,
        ' and its big finds run from 35 to 45 carats.
        If value > 94 Then
            If value < 99 Then
                lblitemFound.Text = "Aquamarine"
                lblitemFound.Visible = True
                pbxTreasureFound.Visible = True
                Aqua = Int((6 * Rnd()) + 1)
                If Aqua = 1 Then
                    pbxTreasureFound.Image = My.Resources.Aqua1
                End If
                If Aqua = 2 Then
                    pbxTreasureFound.Image = My.Resources.Aqua2
                End If
                If Aqua = 3 Then
                    pbxTreasureFound.Image = My.Resources.Aqua3
                End If
                If Aqua = 4 Then
                    pbxTreasureFound.Image = My.Resources.Aqua4
                End If
                If Aqua = 5 Then
                    pbxTreasureFound.Image = My.Resources.Aqua5
                End If
                If Aqua = 6 Then
                    pbxTreasureFound.Image = My.Resources.Aqua6
                End If

                Dim Ag As Object = Int((100 * Rnd()) + 1)

                If Ag > 0 Then
                    lblSize.Text = "5 carats"
                    lblValue.Text = "$750"
                    Found = 750
                End If

                If Ag > 35 Then
                    lblSize.Text = "10 carats"
                    lblValue.Text = "$1,500"
                    Found = 1500
                End If

                If Ag > 65 Then
                    lblSize.Text = "20 carats"
                    lblValue.Text = "$3,000"
                    Found = 3000
                End If

                If Ag > 85 Then
                    lblSize.Text = "30 carats"
                    lblValue.Text = "$6,000"
                    Found = 6000
                End If

                If Ag > 95 Then

                    If LocationsDug = totalDigs Then
                        lblSize.Text = "30 carats"
                        lblValue.Text = "$6,000"
                        Found = 6000
                    Else
                        Dim BigOne As Object = Int((11 * Rnd()) + 1)
                        If BigOne = 1 Then
                            lblSize.Text = "35 carats"
                            lblValue.Text = "$17,700"
                            Found = 17700
                        End If

                        If BigOne = 2 Then
                            lblSize.Text = "36 carats"
                            lblValue.Text = "$19,400"
                            Found = 19400
                        End If

                        If BigOne = 3 Then
                            lblSize.Text = "37 carats"
                            lblValue.Text = "$21,100"
                            Found = 21100
                        End If

                        If BigOne = 4 Then
                            lblSize.Text = "38 carats"
                            lblValue.Text = "$22,800"
                            Found = 22800
                        End If

                        If BigOne = 5 Then
                            lblSize.Text = "39 carats"
                            lblValue.Text = "$24,500"
                            Found = 24500
                        End If

                        If BigOne = 6 Then
                            lblSize.Text = "40 carats"
                            lblValue.Text = "$26,200"
                            Found = 26200
                        End If

                        If BigOne = 7 Then
                            lblSize.Text = "41 carats"
                            lblValue.Text = "$27,900"
                            Found = 27900
                        End If

                        If BigOne = 8 Then
                            lblSize.Text = "42 carats"
                            lblValue.Text = "$29,600"
                            Found = 29600
                        End If

                        If BigOne = 9 Then
                            lblSize.Text = "43 carats"
                            lblValue.Text = "$31,300"
                            Found = 31300
                        End If

                        If BigOne = 10 Then
                            lblSize.Text = "44 carats"
                            lblValue.Text = "$33,000"
                            Found = 33000
                        End If

                        If BigOne = 11 Then
                            lblSize.Text = "45 carats"
                            lblValue.Text = "$34,700"
                            Found = 34700
                        End If

                        lblDeeper.Visible = True
                        lblDeeper.Text = "Oh my gosh! You found THE BIG ONE."
                    End If
                    My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)

                End If

            End If
        End If

        ' Only rolls of 99 and 100 reach here, a 2% chance. Gold is sized in ounces, from 1/4
        ' ounce at $375 up to 15 ounces at $18,000 for the largest big find.
        If value > 98 Then

            lblitemFound.Text = "Gold nugget"
            lblitemFound.Visible = True
            pbxTreasureFound.Visible = True

            GoldNugget = Int((6 * Rnd()) + 1)
            If GoldNugget = 1 Then
                pbxTreasureFound.Image = My.Resources.GoldNugget1
            End If
            If GoldNugget = 2 Then
                pbxTreasureFound.Image = My.Resources.GoldNugget2
            End If
            If GoldNugget = 3 Then
                pbxTreasureFound.Image = My.Resources.GoldNugget3
            End If
            If GoldNugget = 4 Then
                pbxTreasureFound.Image = My.Resources.GoldNugget4
            End If
            If GoldNugget = 5 Then
                pbxTreasureFound.Image = My.Resources.GoldNugget5
            End If
            If GoldNugget = 6 Then
                pbxTreasureFound.Image = My.Resources.GoldNugget6
            End If

            Dim GG As Object = Int((100 * Rnd()) + 1)

            If GG > 0 Then
                lblSize.Text = "1/4 ounce"
                lblValue.Text = "$375"
                Found = 375
            End If

            If GG > 35 Then
                lblSize.Text = "1/2 ounce"
                lblValue.Text = "$650"
                Found = 650
            End If

            If GG > 65 Then
                lblSize.Text = "3/4 ounce"
                lblValue.Text = "$925"
                Found = 925
            End If

            If GG > 85 Then
                lblSize.Text = "1 ounce"
                lblValue.Text = "$1,280"
                Found = 1280
            End If

            If GG > 95 Then

                If LocationsDug = totalDigs Then
                    lblSize.Text = "1 ounce"
                    lblValue.Text = "$1,280"
                    Found = 1280
                Else
                    Dim BigOne As Object = Int((11 * Rnd()) + 1)
                    If BigOne = 1 Then
                        lblSize.Text = "5 ounces"
                        lblValue.Text = "$6,000"
                        Found = 6000
                    End If

                    If BigOne = 2 Then
                        lblSize.Text = "6 ounces"
                        lblValue.Text = "$7,200"
                        Found = 7200
                    End If

                    If BigOne = 3 Then
                        lblSize.Text = "7 ounces"
                        lblValue.Text = "$8,400"
                        Found = 8400
                    End If

                    If BigOne = 4 Then
                        lblSize.Text = "8 ounces"
                        lblValue.Text = "$9,600"
                        Found = 9600
                    End If

                    If BigOne = 5 Then
                        lblSize.Text = "9 ounces"
                        lblValue.Text = "$10,800"
                        Found = 10800
                    End If

                    If BigOne = 6 Then
                        lblSize.Text = "10 ounces"
                        lblValue.Text = "$12,000"
                        Found = 12000
                    End If

                    If BigOne = 7 Then
                        lblSize.Text = "11 ounces"
                        lblValue.Text = "$13,700"
                        Found = 13700
                    End If

                    If BigOne = 8 Then
                        lblSize.Text = "12 ounces"
                        lblValue.Text = "$14,500"
                        Found = 14500
                    End If

                    If BigOne = 9 Then
                        lblSize.Text = "13 ounces"
                        lblValue.Text = "$15,600"
                        Found = 15600
                    End If

                    If BigOne = 10 Then
                        lblSize.Text = "14 ounces"
                        lblValue.Text = "$16,800"
                        Found = 16800
                    End If

                    If BigOne = 11 Then
                        lblSize.Text = "15 ounces"
                        lblValue.Text = "$18,000"
                        Found = 18000
                    End If

                    lblDeeper.Visible = True
                    lblDeeper.Text = "Oh my gosh! You found THE BIG ONE."
                End If
                My.Computer.Audio.Play(My.Resources.TumbleBell, AudioPlayMode.Background)

            End If

        End If


        ' The hunt ends when the dig count meets the limit. The result labels are hidden but keep
        ' their text, so the recording below still logs this last find. lblDigs is rewritten to
        ' read, for example, "11 digs".
        If LocationsDug = totalDigs Then
            lblHuntOver.Visible = True
            lblitemFound.Visible = False
            lblSize.Visible = False
            lblValue.Visible = False
            lblMoveable.Visible = False
            lblLocationsDug.Visible = False
            lblLocationsDugText.Visible = False
            lblDeeper.Visible = False
            lblDigs.Visible = True
            lblDigs.Text = totalDigs & " digs"
        End If


        ' Empty digs stop here, so they add nothing to the list, the total, the sounds or the
        ' thumbnail count.
        If lblitemFound.Text = "no treasure here" Then
            '...do nothing...
        Else

            lblYOUfound.Visible = True

            ' Fills the first of the 13 rows whose name still reads "---", copying the name, size
            ' and value labels into it, so rows fill top to bottom in the order of the finds. If
            ' every row is taken, no row changes but the total still grows.
            If lblTreasure1.Text = "---" Then
                lblTreasure1.Text = lblitemFound.Text
                lblTreasure1.Visible = True
                lblTreasure1Size.Text = lblSize.Text
                lblTreasure1Size.Visible = True
                lblTreasure1Value.Text = lblValue.Text
                lblTreasure1Value.Visible = True
            ElseIf lblTreasure2.Text = "---" Then
                lblTreasure2.Text = lblitemFound.Text
                lblTreasure2.Visible = True
                lblTreasure2Size.Text = lblSize.Text
                lblTreasure2Size.Visible = True
                lblTreasure2Value.Text = lblValue.Text
                lblTreasure2Value.Visible = True
            ElseIf lblTreasure3.Text = "---" Then
                lblTreasure3.Text = lblitemFound.Text
                lblTreasure3.Visible = True
                lblTreasure3Size.Text = lblSize.Text
                lblTreasure3Size.Visible = True
                lblTreasure3Value.Text = lblValue.Text
                lblTreasure3Value.Visible = True
            ElseIf lblTreasure4.Text = "---" Then
                lblTreasure4.Text = lblitemFound.Text
                lblTreasure4.Visible = True
                lblTreasure4Size.Text = lblSize.Text
                lblTreasure4Size.Visible = True
                lblTreasure4Value.Text = lblValue.Text
                lblTreasure4Value.Visible = True
            ElseIf lblTreasure5.Text = "---" Then
                lblTreasure5.Text = lblitemFound.Text
                lblTreasure5.Visible = True
                lblTreasure5Size.Text = lblSize.Text
                lblTreasure5Size.Visible = True
                lblTreasure5Value.Text = lblValue.Text
                lblTreasure5Value.Visible = True
            ElseIf lblTreasure6.Text = "---" Then
                lblTreasure6.Text = lblitemFound.Text
                lblTreasure6.Visible = True
                lblTreasure6Size.Text = lblSize.Text
                lblTreasure6Size.Visible = True
                lblTreasure6Value.Text = lblValue.Text
                lblTreasure6Value.Visible = True
            ElseIf lblTreasure7.Text = "---" Then
                lblTreasure7.Text = lblitemFound.Text
                lblTreasure7.Visible = True
                lblTreasure7Size.Text = lblSize.Text
                lblTreasure7Size.Visible = True
                lblTreasure7Value.Text = lblValue.Text
                lblTreasure7Value.Visible = True
            ElseIf lblTreasure8.Text = "---" Then
                lblTreasure8.Text = lblitemFound.Text
                lblTreasure8.Visible = True
                lblTreasure8Size.Text = lblSize.Text
                lblTreasure8Size.Visible = True
                lblTreasure8Value.Text = lblValue.Text
                lblTreasure8Value.Visible = True
            ElseIf lblTreasure9.Text = "---" Then
                lblTreasure9.Text = lblitemFound.Text
                lblTreasure9.Visible = True
                lblTreasure9Size.Text = lblSize.Text
                lblTreasure9Size.Visible = True
                lblTreasure9Value.Text = lblValue.Text
                lblTreasure9Value.Visible = True
            ElseIf lblTreasure10.Text = "---" Then
                lblTreasure10.Text = lblitemFound.Text
                lblTreasure10.Visible = True
                lblTreasure10Size.Text = lblSize.Text
                lblTreasure10Size.Visible = True
                lblTreasure10Value.Text = lblValue.Text
                lblTreasure10Value.Visible = True
            ElseIf lblTreasure11.Text = "---" Then
                lblTreasure11.Text = lblitemFound.Text
                lblTreasure11.Visible = True
                lblTreasure11Size.Text = lblSize.Text
                lblTreasure11Size.Visible = True
                lblTreasure11Value.Text = lblValue.Text
                lblTreasure11Value.Visible = True
            ElseIf lblTreasure12.Text = "---" Then
                lblTreasure12.Text = lblitemFound.Text
                lblTreasure12.Visible = True
                lblTreasure12Size.Text = lblSize.Text
                lblTreasure12Size.Visible = True
                lblTreasure12Value.Text = lblValue.Text
                lblTreasure12Value.Visible = True
            ElseIf lblTreasure13.Text = "---" Then
                lblTreasure13.Text = lblitemFound.Text
                lblTreasure13.Visible = True
                lblTreasure13Size.Text = lblSize.Text
                lblTreasure13Size.Visible = True
                lblTreasure13Value.Text = lblValue.Text
                lblTreasure13Value.Visible = True
            End If

            ' Late-bound addition of the latest value to the Object total. For example, finds of
            ' $750, $20 and $1,500 give 2270.
            TotalTreasure = TotalTreasure + Found
            ' Chooses a reaction sound by value band, except after a big find, whose bell keeps
            ' playing: under $1,000, $1,000–1,999 and $2,000–2,999 each pick one of two sounds,
            ' and $3,000 or more always plays the same one. A top roll held back on the final dig
            ' plays the bell and then still reaches this choice, because its message text was not
            ' set.
            If lblDeeper.Text = "Oh my gosh! You found THE BIG ONE." Then
                '...do nothing...
            Else

                If Found < 1000 Then
                    ' Int(2*Rnd()+1) is 1 or 2, each about equally likely, choosing between the
                    ' two sounds of the band.
                    Dim YWA As Integer = Int((2 * Rnd()) + 1)
                    If YWA = 1 Then
                        My.Computer.Audio.Play(My.Resources.Yeah, AudioPlayMode.Background)
                    End If
                    If YWA = 2 Then
                        My.Computer.Audio.Play(My.Resources.AhHa, AudioPlayMode.Background)
                    End If
                End If

                If Found > 999 Then
                    If Found < 2000 Then
                        Dim WY As Integer = Int((2 * Rnd()) + 1)
                        If WY = 1 Then
                            My.Computer.Audio.Play(My.Resources.Wow, AudioPlayMode.Background)
                        End If
                        If WY = 2 Then
                            My.Computer.Audio.Play(My.Resources.Yeah, AudioPlayMode.Background)
                        End If
                    End If
                    If Found > 1999 Then
                        If Found < 3000 Then
                            Dim WY As Integer = Int((2 * Rnd()) + 1)
                            If WY = 1 Then
                                My.Computer.Audio.Play(My.Resources.Wooo, AudioPlayMode.Background)
                            End If
                            If WY = 2 Then
                                My.Computer.Audio.Play(My.Resources.AhHa, AudioPlayMode.Background)
                            End If

                        End If
                    End If
                    If Found > 2999 Then
                        My.Computer.Audio.Play(My.Resources.hohoho, AudioPlayMode.Background)
                    End If
                End If
            End If

            TreasureCount = TreasureCount + 1

            ' TreasureCount advances only for real finds, so pbN fills in the same order as the
            ' lblTreasureN rows. On the first find, the dig-deeper hint that was hidden earlier in
            ' this tick is shown, unless this dig ended the hunt.
            If TreasureCount = 1 Then
                pb1.Visible = True
                pb1.Image = pbxTreasureFound.Image
                lblDeeper.Visible = Not lblHuntOver.Visible
            End If
            If TreasureCount = 2 Then
                pb2.Visible = True
                pb2.Image = pbxTreasureFound.Image
            End If
            If TreasureCount = 3 Then
                pb3.Visible = True
                pb3.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 4 Then
                pb4.Visible = True
                pb4.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 5 Then
                pb5.Visible = True
                pb5.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 6 Then
                pb6.Visible = True
                pb6.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 7 Then
                pb7.Visible = True
                pb7.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 8 Then
                pb8.Visible = True
                pb8.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 9 Then
                pb9.Visible = True
                pb9.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 10 Then
                pb10.Visible = True
                pb10.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 11 Then
                pb11.Visible = True
                pb11.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 12 Then
                pb12.Visible = True
                pb12.Image = pbxTreasureFound.Image
            End If

            If TreasureCount = 13 Then
                pb13.Visible = True
                pb13.Image = pbxTreasureFound.Image
            End If

        End If

        ' The total label is refreshed after every dig, empty or not. A $2,270 total shows as
        ' "$2270", since the Object total is joined as plain text with no thousands separator.
        lblDollars.Visible = True
        lblTotalTreasure.Text = "$" & TotalTreasure
        lblTotalTreasure.Visible = True
        lblClaimInfo.Visible = False
        ' Shows the marker again for the next dig. On the last dig, the block below hides it
        ' again.
        lblMoveable.Visible = True

        ' End-of-hunt work runs once, on the tick that ended the hunt. The marker stays hidden
        ' afterwards, so no further digs or ticks can start.
        If lblHuntOver.Visible = True Then
            pbxTreasureFound.Visible = False
            lblSuccessfulHunt.Visible = True
            btnPlayAgain.Visible = True
            lblMoveable.Visible = False
            QUIT.Visible = True
            lblSaveImage.Visible = True


            ' Opens the file that Load emptied, so it ends up holding only this hunt's total on
            ' one line.
            Dim currentS As New FileStream("C:\WINDOWS\current.dat", FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
            Dim currentW As New StreamWriter(currentS)
            currentW.WriteLine(TotalTreasure)
            currentW.Close()

            ' Reads the finished-hunt count, adds one and writes it back, and Load compares that
            ' number with 14. For example, a file holding 3 ends up holding 4.
            Dim trendR As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\WINDOWS\trends.dat")
            Dim trendW As StreamWriter
            Dim trend As Object = trendR.ReadLine()
            trends = trend
            trendR.Close()
            trends += 1

            Dim trendsS As New FileStream("C:\WINDOWS\trends.dat", FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
            trendW = New StreamWriter(trendsS)
            trendW.WriteLine(trends)
            trendW.Close()

            ' The verdict bands on the total are under 1,000; 1,000–1,999; 2,000–2,999;
            ' 3,000–4,999; 5,000–9,999; 10,000–29,999; and 30,000 and up. The bands don't overlap,
            ' so exactly one message is set. For example, $2,270 falls in the third band.
            If TotalTreasure < 1000 Then
                lblSuccessfulHunt.Text = "You're going to have to do better than that!"
            End If

            If TotalTreasure >= 1000 Then
                If TotalTreasure < 2000 Then
                    lblSuccessfulHunt.Text = "Now you're getting the hang of it!"
                End If
            End If

            If TotalTreasure >= 2000 Then
                If TotalTreasure < 3000 Then
                    lblSuccessfulHunt.Text = "You are really good at this!"
                End If
            End If
            If TotalTreasure >= 3000 Then
                If TotalTreasure < 5000 Then
                    lblSuccessfulHunt.Text = "WOW! That was a great hunt!"
                End If
            End If
            If TotalTreasure >= 5000 Then
                If TotalTreasure < 10000 Then
                    lblSuccessfulHunt.Text = "HOLEY MOLEY! May I have your autograph?"
                End If
            End If
            If TotalTreasure >= 10000 Then
                If TotalTreasure < 30000 Then
                    lblSuccessfulHunt.Text = "This truely was your day!"
                End If
            End If
            If TotalTreasure >= 30000 Then
                lblSuccessfulHunt.Text = "YOU ARE RICH!"
            End If

            ' A Hall of Fame left open from an earlier hunt is closed first, so that Load runs
            ' again and ranks this total.
            frmHighScores.Close()
            frmHighScores.Visible = True
            ' The music restarts, and the mute button comes back after being hidden when the
            ' marker was first dragged.
            My.Computer.Audio.Play(My.Resources.music, AudioPlayMode.Background)
            btnMute.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' The same label is the strategies link before the first drag and the verdict after the hunt.
    ''' Clicking it opens the strategies form and hides the label in either case.
    ''' </summary>
    Private Sub lblSuccessfulHunt_Click(sender As Object, e As EventArgs) Handles lblSuccessfulHunt.Click

        frmHuntingStrategies.Show()
        lblSuccessfulHunt.Visible = False

    End Sub

End Class
