Public Class frmTrialOver

    Private Sub frmTrialOver_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' However this notice is closed, the main game window closes too. It is enabled first,
        ' since under Mono a disabled form ignores Close.
        frmDeathValley.Enabled = True
        frmDeathValley.Close()

    End Sub
End Class
