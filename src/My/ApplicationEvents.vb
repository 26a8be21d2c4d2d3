Namespace My

    Partial Friend Class MyApplication

        ' Read by the generated Sub Main before any form is made: with compatible (GDI+) text
        ' rendering, Mono measures AutoSize labels whole instead of clipping their text.
        Protected Shadows Shared ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
