''' <summary>
''' Works as a trial-expired notice: loading while the main game form is disabled puts that message
''' in the label, and closing it then ends the program.
''' </summary>
Friend Class frmHuntingStrategies

    Private Sub frmHuntingStrategies_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The exact label text marks the expired state, and End stops the whole application at
        ' once.
        If Label1.Text = "Your trial period has expired. We hope you enjoyed our game. Purchase this game for $12 at www.game-store.example" Then End

    End Sub

    Private Sub frmHuntingStrategies_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If frmDeathValley.Enabled = False Then
            Label1.Text = "Your trial period has expired. We hope you enjoyed our game. Purchase this game for $12 at www.game-store.example"

        End If

    End Sub


End Class
