''' <summary>
''' Declares a single public procedure with an empty body, so calling it does nothing.
''' </summary>
Module Module8
    Public Sub copycopycopy1()

    End Sub
End Module
