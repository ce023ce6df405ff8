' Buttons open a web page through Explorer or end the program; closing the form either ends the
' program or re-enables Form1.
Option Strict Off
Option Explicit On

Friend Class Form10
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error Resume Next
		Shell("explorer.exe http://www.splitter-vendor.example/", AppWinStyle.NormalFocus, False, -1)
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		End
		Me.Close()
	End Sub
	
	Private Sub Form10_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Only the exact text "tuna" makes closing this form end the whole program.
		If tuna.Text = "tuna" Then
			End
		Else
			My.Forms.Form1.Enabled = True
		End If
	End Sub
End Class
