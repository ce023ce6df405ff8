Option Strict Off
Option Explicit On

Friend Class uninstall
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Removes the install folder with Form7.DelTree and returns what it returned: 0 when the
	''' folder is gone, else the error number.
	''' </summary>
	Public Function RemoveProgram() As Long
		RemoveProgram = Form7.DelTree(Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter")
	End Function

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim result As Long
		result = RemoveProgram()
		If result = 0 Then
			MsgBox("Advanced Splitter has been removed from your computer.", MsgBoxStyle.Information, "Advanced Splitter")
		Else
			MsgBox("Advanced Splitter could not be removed (error " & result & ").", MsgBoxStyle.Critical, "Advanced Splitter")
		End If
		Me.Close()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Form15 stays hidden behind this dialog, so closing it ends the program.
	''' </summary>
	Private Sub uninstall_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub
End Class
