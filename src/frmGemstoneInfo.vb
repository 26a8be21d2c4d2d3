''' <summary>
''' Declares a Friend class, so only code in the same assembly can use it.
''' </summary>
Friend Class frmGemstoneInfo

End Class
