Option Strict Off
Option Explicit On

Friend Class Form9
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' TextBox1 keeps the image's path for Module9.AppendStartupImage, and Text2 its file name: the
	''' merger build embeds the image only when Text2 is not empty.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			TextBox1.Text = OpenFileDialog1.FileName
			Text2.Text = Dir(OpenFileDialog1.FileName)
		End If
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
End Class
