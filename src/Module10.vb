Module Module10
    Public Sub copycopycopy3()
        ' Only starts the timer, so the work happens in its tick.
        Form8.Timer4.Enabled = True
    End Sub

End Module
