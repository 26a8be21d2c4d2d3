''' <summary>
''' Declares the public class frm2extra with no members here, so this code adds no fields, methods
''' or behavior.
''' </summary>
Public Class frm2extra

End Class
