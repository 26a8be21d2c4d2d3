''' <summary>
''' Declares the public class frm1extra with no members here, so this code adds no fields, methods
''' or behavior.
''' </summary>
Public Class frm1extra

End Class
