' Shows and maintains a nine-entry high-score table stored in high.dat as 18 lines that alternate
' score and name. On load the table is filled from that file and the latest score is read from the
' first line of current.dat. If that score beats an entry, it is inserted at its rank, the lower
' entries are pushed down and the last one is dropped. The player types a name in the unlocked
' box, and the save handler writes the whole table back in the same line order and closes the
' form. A remove mode, switched on through the remove button's caption, lets double-clicks delete
' a rank; such edits reach the file only through save.
Imports System.IO
Public Class frmHighScores
    ''' <summary>
    ''' Runs the whole read, compare and insert sequence once when the form opens; the insert must
    ''' come after both file reads because it compares against the labels the first read fills.
    ''' </summary>
    Private Sub frmHighScores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'read current highscores
        Dim objReader As StreamReader
        Dim objLine
        ' Line order is score then name for ranks 1 to 9, so odd line numbers go to score labels
        ' and even ones to name boxes; the save handler writes the same order, and opening throws
        ' if the file does not exist.
        objReader = My.Computer.FileSystem.OpenTextFileReader("C:\WINDOWS\high.dat")
        ' If the file has fewer than 18 lines, ReadLine returns Nothing for the missing ones, and
        ' those rows keep the designer defaults "0" and "---".
        For lc = 1 To 18
            objLine = objReader.ReadLine
            If objLine Is Nothing Then Exit For
            If lc = 1 Then lbl1score.Text = objLine
            If lc = 2 Then tbxName1.Text = objLine
            If lc = 3 Then lbl2score.Text = objLine
            If lc = 4 Then tbxName2.Text = objLine
            If lc = 5 Then lbl3score.Text = objLine
            If lc = 6 Then tbxName3.Text = objLine
            If lc = 7 Then lbl4score.Text = objLine
            If lc = 8 Then tbxName4.Text = objLine
            If lc = 9 Then lbl5score.Text = objLine
            If lc = 10 Then tbxName5.Text = objLine
            If lc = 11 Then lbl6score.Text = objLine
            If lc = 12 Then tbxName6.Text = objLine
            If lc = 13 Then lbl7score.Text = objLine
            If lc = 14 Then tbxName7.Text = objLine
            If lc = 15 Then lbl8score.Text = objLine
            If lc = 16 Then tbxName8.Text = objLine
            If lc = 17 Then lbl9score.Text = objLine
            If lc = 18 Then tbxName9.Text = objLine
        Next lc
        objReader.Close()
        Dim score As Double
        Dim objReader2 As StreamReader
        Dim objLine2
        objReader2 = My.Computer.FileSystem.OpenTextFileReader("C:\WINDOWS\current.dat")
        objLine2 = objReader2.ReadLine
        ' Only the first line of current.dat is used; assigning the untyped line to a Double
        ' converts its text to a number, so that line must hold a numeric value.
        score = objLine2
        objReader2.Close()

        ' Comparing label text with a Double converts the text to a number, so this is a numeric
        ' test, not an alphabetical one. A score equal to the ninth entry matches neither branch
        ' and shows no message, and it is not inserted below either, because every rank test uses
        ' strict greater-than.
        If lbl9score.Text < score Then
            lblEnterName.Visible = True
            lblEnterName.Text = "Enter your name"
            btnSaveData.Visible = True
            btnRemoveScores.Visible = False
        ElseIf lbl9score.Text > score Then
            lblEnterName.Visible = True
            lblEnterName.Text = "Sorry, you didn't make it"
            btnRemoveScores.Visible = True
        End If

        '=== Rules for entering a new high score ===
        If score > lbl1score.Text Then
            ' Copies run from the bottom up so each slot is read before it is overwritten; in the
            ' reverse order one entry would be copied down the whole table.
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Text = tbxName6.Text
            lbl7score.Text = lbl6score.Text
            tbxName6.Text = tbxName5.Text
            lbl6score.Text = lbl5score.Text
            tbxName5.Text = tbxName4.Text
            lbl5score.Text = lbl4score.Text
            tbxName4.Text = tbxName3.Text
            lbl4score.Text = lbl3score.Text
            tbxName3.Text = tbxName2.Text
            lbl3score.Text = lbl2score.Text
            tbxName2.Text = tbxName1.Text
            lbl2score.Text = lbl1score.Text
            ' Only the box of the new entry is enabled, so the player can name that rank alone;
            ' the save handler disables all the boxes again.
            tbxName1.Enabled = True
            tbxName1.Text = "---"
            ' The Double goes back into the label as text and is read as a number again at the
            ' next load or comparison.
            lbl1score.Text = score
        ElseIf score > lbl2score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Text = tbxName6.Text
            lbl7score.Text = lbl6score.Text
            tbxName6.Text = tbxName5.Text
            lbl6score.Text = lbl5score.Text
            tbxName5.Text = tbxName4.Text
            lbl5score.Text = lbl4score.Text
            tbxName4.Text = tbxName3.Text
            lbl4score.Text = lbl3score.Text
            tbxName3.Text = tbxName2.Text
            lbl3score.Text = lbl2score.Text
            tbxName2.Enabled = True
            tbxName2.Text = "---"
            lbl2score.Text = score
        ElseIf score > lbl3score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Text = tbxName6.Text
            lbl7score.Text = lbl6score.Text
            tbxName6.Text = tbxName5.Text
            lbl6score.Text = lbl5score.Text
            tbxName5.Text = tbxName4.Text
            lbl5score.Text = lbl4score.Text
            tbxName4.Text = tbxName3.Text
            lbl4score.Text = lbl3score.Text
            tbxName3.Enabled = True
            tbxName3.Text = "---"
            lbl3score.Text = score
        ElseIf score > lbl4score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Text = tbxName6.Text
            lbl7score.Text = lbl6score.Text
            tbxName6.Text = tbxName5.Text
            lbl6score.Text = lbl5score.Text
            tbxName5.Text = tbxName4.Text
            lbl5score.Text = lbl4score.Text
            tbxName4.Enabled = True
            tbxName4.Text = "---"
            lbl4score.Text = score
        ElseIf score > lbl5score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Text = tbxName6.Text
            lbl7score.Text = lbl6score.Text
            tbxName6.Text = tbxName5.Text
            lbl6score.Text = lbl5score.Text
            tbxName5.Enabled = True
            tbxName5.Text = "---"
            lbl5score.Text = score
        ElseIf score > lbl6score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Text = tbxName6.Text
            lbl7score.Text = lbl6score.Text
            tbxName6.Enabled = True
            tbxName6.Text = "---"
            lbl6score.Text = score
        ElseIf score > lbl7score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Text = tbxName7.Text
            lbl8score.Text = lbl7score.Text
            tbxName7.Enabled = True
            tbxName7.Text = "---"
            lbl7score.Text = score
        ElseIf score > lbl8score.Text Then
            tbxName9.Text = tbxName8.Text
            lbl9score.Text = lbl8score.Text
            tbxName8.Enabled = True
            tbxName8.Text = "---"
            lbl8score.Text = score
        ElseIf score > lbl9score.Text Then
            tbxName9.Enabled = True
            tbxName9.Text = "---"
            lbl9score.Text = score
            lblEnterName.Visible = True
            btnSaveData.Visible = True
        End If

        ' Repaints so the moved entries show at once.
        Refresh()
    End Sub

    ''' <summary>
    ''' Writes the table as it now appears on screen, including a new name or any removals, then
    ''' locks the name boxes and closes the form.
    ''' </summary>
    Private Sub btnSaveData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveData.Click
        ' Create overwrites any existing file, so all 18 lines are rewritten each time and the
        ' file holds exactly what the labels and boxes show; FileShare.None keeps other openers
        ' out while it is written.
        Dim objFileStream As New FileStream("C:\WINDOWS\high.dat", FileMode.Create, FileAccess.ReadWrite, FileShare.None)
        Dim objWritetext As New StreamWriter(objFileStream)
        ' The order must match the reading loop in the load handler: score then name, rank 1 to 9.
        objWritetext.WriteLine(lbl1score.Text)
        objWritetext.WriteLine(tbxName1.Text)
        objWritetext.WriteLine(lbl2score.Text)
        objWritetext.WriteLine(tbxName2.Text)
        objWritetext.WriteLine(lbl3score.Text)
        objWritetext.WriteLine(tbxName3.Text)
        objWritetext.WriteLine(lbl4score.Text)
        objWritetext.WriteLine(tbxName4.Text)
        objWritetext.WriteLine(lbl5score.Text)
        objWritetext.WriteLine(tbxName5.Text)
        objWritetext.WriteLine(lbl6score.Text)
        objWritetext.WriteLine(tbxName6.Text)
        objWritetext.WriteLine(lbl7score.Text)
        objWritetext.WriteLine(tbxName7.Text)
        objWritetext.WriteLine(lbl8score.Text)
        objWritetext.WriteLine(tbxName8.Text)
        objWritetext.WriteLine(lbl9score.Text)
        objWritetext.WriteLine(tbxName9.Text)
        ' Closing the writer flushes the buffered lines and closes the file stream underneath it.
        objWritetext.Close()
        ' Locking the boxes and hiding the save controls leave nothing editable before the form
        ' closes.
        tbxName1.Enabled = False
        tbxName2.Enabled = False
        tbxName3.Enabled = False
        tbxName4.Enabled = False
        tbxName5.Enabled = False
        tbxName6.Enabled = False
        tbxName7.Enabled = False
        tbxName8.Enabled = False
        tbxName9.Enabled = False
        btnSaveData.Enabled = False
        btnSaveData.Visible = False
        lblEnterName.Visible = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' The caption itself is the remove-mode flag: every score double-click handler compares it to
    ''' this exact text, so changing the wording here means changing it in all nine handlers too.
    ''' </summary>
    Private Sub btnRemoveScores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveScores.Click
        btnRemoveScores.Text = "double click on score to remove"
    End Sub

    ''' <summary>
    ''' Deletes rank 1 by moving ranks 2 to 9 up one place and filling rank 9 with score 0 and name
    ''' ---, the same values as an empty row. Example: 100, 90, 80, and so on down to 20 becomes 90,
    ''' 80, down to 20, then 0.
    ''' </summary>
    Private Sub lbl1score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            ' Copies run from the top down so each slot takes its value from the one below before
            ' that one is overwritten.
            lbl1score.Text = lbl2score.Text
            tbxName1.Text = tbxName2.Text
            lbl2score.Text = lbl3score.Text
            tbxName2.Text = tbxName3.Text
            lbl3score.Text = lbl4score.Text
            tbxName3.Text = tbxName4.Text
            lbl4score.Text = lbl5score.Text
            tbxName4.Text = tbxName5.Text
            lbl5score.Text = lbl6score.Text
            tbxName5.Text = tbxName6.Text
            lbl6score.Text = lbl7score.Text
            tbxName6.Text = tbxName7.Text
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            ' Removal only changes the screen; showing the save button is how the change reaches
            ' high.dat.
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same upward shift as for rank 1 but starting at rank 2, so rank 1 is untouched.
    ''' </summary>
    Private Sub lbl2score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl2score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl2score.Text = lbl3score.Text
            tbxName2.Text = tbxName3.Text
            lbl3score.Text = lbl4score.Text
            tbxName3.Text = tbxName4.Text
            lbl4score.Text = lbl5score.Text
            tbxName4.Text = tbxName5.Text
            lbl5score.Text = lbl6score.Text
            tbxName5.Text = tbxName6.Text
            lbl6score.Text = lbl7score.Text
            tbxName6.Text = tbxName7.Text
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes rank 3 and leaves ranks 1 and 2 as they are; for example 100, 90, 80, 70 becomes
    ''' 100, 90, 70.
    ''' </summary>
    Private Sub lbl3score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl3score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl3score.Text = lbl4score.Text
            tbxName3.Text = tbxName4.Text
            lbl4score.Text = lbl5score.Text
            tbxName4.Text = tbxName5.Text
            lbl5score.Text = lbl6score.Text
            tbxName5.Text = tbxName6.Text
            lbl6score.Text = lbl7score.Text
            tbxName6.Text = tbxName7.Text
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes rank 4 by the same top-down shift of ranks 5 to 9.
    ''' </summary>
    Private Sub lbl4score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl4score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl4score.Text = lbl5score.Text
            tbxName4.Text = tbxName5.Text
            lbl5score.Text = lbl6score.Text
            tbxName5.Text = tbxName6.Text
            lbl6score.Text = lbl7score.Text
            tbxName6.Text = tbxName7.Text
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes rank 5; ranks 6 to 9 move up and rank 9 is reset.
    ''' </summary>
    Private Sub lbl5score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl5score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl5score.Text = lbl6score.Text
            tbxName5.Text = tbxName6.Text
            lbl6score.Text = lbl7score.Text
            tbxName6.Text = tbxName7.Text
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes rank 6; ranks 7 to 9 move up.
    ''' </summary>
    Private Sub lbl6score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl6score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl6score.Text = lbl7score.Text
            tbxName6.Text = tbxName7.Text
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes rank 7; only ranks 8 and 9 move.
    ''' </summary>
    Private Sub lbl7score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl7score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl7score.Text = lbl8score.Text
            tbxName7.Text = tbxName8.Text
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes rank 8; rank 9 moves up and is then reset.
    ''' </summary>
    Private Sub lbl8score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl8score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl8score.Text = lbl9score.Text
            tbxName8.Text = tbxName9.Text
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The last rank has nothing below it, so it is just reset to 0 and --- without any shift.
    ''' </summary>
    Private Sub lbl9score_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl9score.DoubleClick
        If btnRemoveScores.Text = "double click on score to remove" Then
            lbl9score.Text = "0"
            tbxName9.Text = "---"
            btnSaveData.Visible = True
        End If
    End Sub
End Class
