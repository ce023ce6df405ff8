Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Friend Class Form1a
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        End
	End Sub
	
	Private Sub Form1a_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Label5 is hidden and its text names the folder to delete. Left at the designer's "...",
		' it has no backslash, so DelTree returns -1 and deletes nothing.
		DelTree(Label5.Text)
		
		' Centres on the primary screen using the client size, not the outer window. For example,
		' a 1920-pixel-wide screen and a 477-pixel client area give Left = 960 - 238.5.
		Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2 - VB6.PixelsToTwipsX(Me.ClientRectangle.Width) / 2)
		Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / 2 - VB6.PixelsToTwipsY(Me.ClientRectangle.Height) / 2)
	End Sub
	
	Private Sub Form1a_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub
	
	Private Sub Label4_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        On Error Resume Next
        ' Errors are ignored here, so the program still ends even if the launch fails. The path is
        ' quoted for its spaces, and its "\" become "/" so that Mono finds the program's folder.
        Shell(Replace("""" & Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter\advsplitter.exe""", "\", "/"), AppWinStyle.NormalFocus)
        End
	End Sub
	'---------------------------------------------------------------------------------
	
	'**************************************************************************
	' Deletes a directory from the disk, even if it's not empty
	' WARNING: this routine generates recursive calls to itself, if you are
	' going to create/delete/create a lot of dirs, consider writing an iterative
	' version of this routine.
	'
	' Note: this routine exits immediately if any error is encountered.
	' It returns -1 for an invalid path, the error number on failure
	' and 0 on success.
	'
	' (The trailing backslash in the path is optional)
	'
	Public Function DelTree(ByVal strDir As String) As Long
        Dim A As Short
        Dim i As Long
        Dim j As Long
        Dim S As String
		Dim F As String
		Dim subFolders As String
		
		DelTree = -1
        ' Errors are not raised. Each step checks Err.Number, and the first failure becomes the
        ' return value.
        On Error Resume Next
		
		' Remove the trailing backslash, if any
		strDir = Trim(strDir)
		If Len(strDir) = 0 Then Exit Function
        If Strings.Right(strDir, 1) = "\" Then strDir = Strings.Left(strDir, Len(strDir) - 1)
		
		' Does the specified path contain a backslash? If not, exit with an error.
		If InStr(strDir, "\") = 0 Then Exit Function
		
        A = GetAttr(strDir)
		' Does the specified path even point to a directory?
		' If so, continue. Otherwise, exit with an error.
		If (A And vbDirectory) = 0 Then Exit Function
		
		' Find all the files in the specified directory, except for "dot" dir.
		' and parent:
		' Note that we can't use Kill on directories, we must use RmDir and
		' therefore we must do it recursively
        S = Dir((strDir & "\*.*"), vbHidden Or vbSystem Or vbDirectory)
		Do While Len(S)
			If (S <> ".") And (S <> "..") Then
                A = GetAttr((strDir & "\" & S))
				If (A And vbDirectory) Then
					' Subfolders are only collected here and removed after the loop, because Dir
					' keeps a single search and a recursive call would reset it.
					subFolders = subFolders & S & vbNullChar
				Else
					' Any attribute, such as read-only, is cleared first so that Kill can remove
					' the file.
					If A Then
                        SetAttr((strDir & "\" & S), FileAttribute.Normal)
                        If Err.Number Then DelTree = Err.Number : Exit Function
					End If
                    Kill((strDir & "\" & S))
                    If Err.Number Then DelTree = Err.Number : Exit Function
				End If
			End If
            S = Dir()
		Loop

		' We now have a string that contains all the directories in the current
		' folder
		Do While Len(subFolders)
			i = InStr(subFolders, vbNullChar)
            F = Strings.Left(subFolders, i - 1)
            subFolders = Mid(subFolders, i + 1)
            j = DelTree((strDir & "\" & F))
			' A failure in a subfolder stops the whole delete, and this folder is left in place.
			If j Then DelTree = j : Exit Function
		Loop
        RmDir(strDir)
        If Err.Number Then DelTree = Err.Number Else DelTree = 0
	End Function
End Class
