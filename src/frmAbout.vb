''' <summary>
''' Declares the public class frmAbout with no members here, so this code adds no fields, methods or
''' behavior.
''' </summary>
Public Class frmAbout

End Class
