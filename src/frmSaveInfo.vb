''' <summary>
''' Declares no members or event handlers, so nothing here adds behavior to the form.
''' </summary>
Public Class frmSaveInfo

End Class
