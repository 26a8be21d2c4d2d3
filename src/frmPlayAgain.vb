''' <summary>
''' OK shows the main game form again before closing this prompt, while QUIT only closes it.
''' </summary>
Public Class frmPlayAgain

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        frmDeathValley.Show()
        Me.Close()
    End Sub

    Private Sub QUIT_Click(sender As System.Object, e As System.EventArgs) Handles QUIT.Click
        Me.Close()
    End Sub
End Class
