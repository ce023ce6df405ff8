''' <summary>
''' Hidden startup form that opens one dialog based on the command line: uninstall for "-uninstall",
''' Form1a if "tuna:" appears, otherwise Form1.
''' </summary>
Public Class Form15

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        If Command() = "-uninstall" Then
            uninstall.ShowDialog()
        ElseIf InStr(Command(), "tuna:") Then
            ' Only the text between the first "tuna:" and any later "tuna:" is shown in Label5.
            Form1a.Label5.Text = Split(Command(), "tuna:")(1)
            Form1a.ShowDialog()
        Else
            Form1.ShowDialog()
            Me.Close()
        End If

    End Sub
End Class
