''' <summary>
''' Enables Form8.Timer4, leaving the actual work to that timer's tick.
''' </summary>
Module Module10
    Public Sub AppendStartupImageLater()
        Form8.Timer4.Enabled = True
    End Sub

End Module
