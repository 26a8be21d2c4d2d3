''' <summary>
''' Declares the public class frm3extra with no members here, so this code adds no fields, methods
''' or behavior.
''' </summary>
Public Class frm3extra

End Class
