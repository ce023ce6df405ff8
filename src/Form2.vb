Option Strict Off
Option Explicit On

Friend Class Form2
	Inherits System.Windows.Forms.Form

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then Label5.Text = OpenFileDialog1.FileName
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Form9.ShowDialog()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Checks the settings, makes the output folder and hands the job on to Form7, whose Timer1
	''' starts Module3.copyfiles. The folder goes on with "\" separators, as Create_Directory,
	''' DelTree and the piece names split on them.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim n As Long
		If Label5.Text = "" Then
			MsgBox("Please choose the source file.", MsgBoxStyle.Exclamation, "Advanced Splitter")
			Exit Sub
		End If
		If Trim(Text1.Text) = "" Then
			MsgBox("Please type the output folder.", MsgBoxStyle.Exclamation, "Advanced Splitter")
			Exit Sub
		End If
		If Not Long.TryParse(Text2.Text, n) OrElse n < 2 Then
			MsgBox("The number of pieces must be a whole number of at least 2.", MsgBoxStyle.Exclamation, "Advanced Splitter")
			Exit Sub
		End If
		Text1.Text = Replace(Trim(Text1.Text), "/", "\")
		List1.Items.Clear()
		List1.Items.Add(CStr(n))
		List2.Items.Clear()
		List2.Items.Add(FileLen(Label5.Text) \ n & " " & FileLen(Label5.Text) Mod n)
		sDirectory = Text1.Text & "\"
		Create_Directory()

		Form7.source.Text = Label5.Text
		Form7.output.Text = Text1.Text
		Form7.Text1.Text = CStr(n - 1)
		Form7.Text2.Text = "1"
		Form7.Label1.Text = "1 of " & n
		Form7.ProgressBar2.Max = FileLen(Label5.Text)
		Form1.Enabled = False
		Me.Hide()
		Form7.Show()
		Form7.Timer1.Enabled = True
	End Sub
End Class
