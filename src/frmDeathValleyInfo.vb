''' <summary>
''' Declares a class whose handler for its base Load event runs no statements.
''' </summary>
Public Class frmDeathValleyInfo


    Private Sub frmDeathValleyInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
 

    End Sub
End Class
