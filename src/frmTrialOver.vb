Public Class frmTrialOver

    Private Sub frmTrialOver_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' However this notice is closed, the main game window closes too.
        frmDeathValley.Close()

    End Sub
End Class
