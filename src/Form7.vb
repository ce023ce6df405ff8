' Runs a file copy and lets the user cancel it by relaunching the splitter program and ending this
' process. Timer1 fires once and hands the source path, a destination built from the output folder
' and ProgressBar1 to copyfiles. Every close attempt is cancelled: it is blocked while Picture2 is
' visible, and otherwise turned into the Command2 confirmation prompt. DelTree removes a folder
' tree, and MakeTopMost and MakeNormal change the window's z-order.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form7
	Inherits System.Windows.Forms.Form
	Private Const HWND_TOPMOST As Short = -1
	Private Const HWND_NOTOPMOST As Short = -2
	Private Const SWP_NOMOVE As Short = &H2s
	Private Const SWP_NOSIZE As Short = 1
	''' <summary>
	''' Combines 2 Or 1 = 3, so SetWindowPos keeps the current position and size and ignores the
	''' zero coordinates passed with it.
	''' </summary>
	Private Const TOPMOST_FLAGS As Short = SWP_NOMOVE Or SWP_NOSIZE
	Private Declare Function SetWindowPos Lib "User32" (ByVal hwnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Public Sub MakeNormal(ByRef hwnd As Long)

		'
		' By passing the form hwnd as well as the
		' constant above, the form will no longer
		' be topmost
		'
		SetWindowPos(hwnd, HWND_NOTOPMOST, 0, 0, 0, 0, TOPMOST_FLAGS)

    End Sub

    Public Sub MakeTopMost(ByRef hwnd As Long)

        '
        ' By passing the form hwnd as well as the
        ' constant above, the form will become
        ' topmost
        '
        SetWindowPos(hwnd, HWND_TOPMOST, 0, 0, 0, 0, TOPMOST_FLAGS)
    End Sub
    ''' <summary>
    ''' Also reached from FormClosing. DefaultButton2 makes No the default button, so pressing Enter
    ''' does not cancel.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        On Error Resume Next
        Dim answer As MsgBoxResult
        answer = MsgBox("Are you sure you want to cancel the splitting process?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Advanced Splitter")
        If answer = MsgBoxResult.Yes Then
            Label5.Text = "tuna"
            On Error Resume Next
            ' The executable path is quoted because the Program Files folder can contain spaces.
            ' Its "\" become "/", which Windows takes too and Mono needs to find the program's folder.
            ' The folder after -tuna: is passed unquoted, and End stops this process right
            ' after.
            Shell(Replace("""" & Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter\advsplitter.exe"" -tuna:", "\", "/") & Form2.Text1.Text, AppWinStyle.NormalFocus)
            End
        End If
        ' Returning here leaves the form open, because FormClosing has already set Cancel.
        If answer = MsgBoxResult.No Then
            Exit Sub
        End If
    End Sub
    Private Sub Command2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Command2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Escape calls Close, which FormClosing turns into the cancel prompt rather than an actual
        ' close.
        If KeyAscii = 27 Then
            Me.Close()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
	''' <summary>
	''' Always cancels the close, so the form can only be dismissed through a Yes in Command2_Click,
	''' whose End ends the process.
	''' </summary>
	Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If Picture2.Visible Then
			e.Cancel = True
			Exit Sub
		End If

		e.Cancel = True
		Command2_Click(Command2, New System.EventArgs())

	End Sub

	Private Sub Form7_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load

	End Sub
	Private Sub Form7_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so that the DoEvents calls cannot deliver another tick and start a second
        ' copy.
        Timer1.Enabled = False
        Application.DoEvents()


        ' Dir returns the source's file name, so "C:\a\b.txt" with output "D:\out" becomes
        ' "D:\out\b.txt".
        Call copyfiles((source.Text), output.Text & "\" & Dir(source.Text), ProgressBar1)

        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Returns -1 when the path is rejected, the error number of the first failure, or 0 on
    ''' success. Files are deleted in the first pass, while subfolder names are only collected,
    ''' because recursing inside the loop would reset Dir's enumeration.
    ''' </summary>
    Public Function DelTree(ByVal strDir As String) As Long
        'strDir is the directory to remove, including all subfolders
        Dim strContents As String
        Dim strCurrFile As String
        Dim intAttributes As Short
        DelTree = -1

        ' Failures are found by checking Err.Number after each risky step.
        On Error Resume Next

        strDir = Trim(strDir)
        If Len(strDir) = 0 Then Exit Function
        If VB.Right(strDir, 1) = "\" Then
            strDir = VB.Left(strDir, Len(strDir) - 1)
        End If
        ' A trailing backslash is stripped first, so "C:\" becomes "C:", has no backslash and is
        ' rejected. This prevents a drive root from being removed.
        If InStr(strDir, "\") = 0 Then Exit Function

        ' A missing path makes GetAttr fail, which leaves intAttributes at 0 and exits with -1.
        intAttributes = GetAttr(strDir)
        If (intAttributes And vbDirectory) = 0 Then Exit Function

        strCurrFile = Dir(strDir & "\*.*", vbNormal + vbHidden + vbSystem + vbDirectory)
        Do While Len(strCurrFile)
            If strCurrFile <> "." And strCurrFile <> ".." Then
                intAttributes = GetAttr(strDir & "\" & strCurrFile)
                If (intAttributes And vbDirectory) Then
                    'It's a directory
                    strContents = strContents & strCurrFile & vbNullChar
                Else
                    'It's a file
                    If intAttributes Then
                        SetAttr(strDir & "\" & strCurrFile, vbNormal)
                        If Err.Number <> 0 Then
                            DelTree = Err.Number
                            Exit Function
                        End If
                    End If
                    Kill(strDir & "\" & strCurrFile)
                    If Err.Number <> 0 Then
                        DelTree = Err.Number
                        Exit Function
                    End If
                End If
            End If
            strCurrFile = Dir()
        Loop

        ' Each pass takes the name before the first NUL, so "a" & NUL & "b" & NUL yields "a" and
        ' leaves "b" & NUL. Any nonzero result from the recursive call aborts.
        Do While Len(strContents)
            Dim lngTrim As Long
            lngTrim = InStr(strContents, vbNullChar)
            strCurrFile = VB.Left(strContents, lngTrim - 1)
            strContents = Mid(strContents, lngTrim + 1)
            lngTrim = DelTree(strDir & "\" & strCurrFile)
            If lngTrim Then
                DelTree = lngTrim
                Exit Function
            End If
        Loop

        ' The folder can only be removed here because both passes have already emptied it.
        RmDir(strDir)
        If Err.Number <> 0 Then
            DelTree = Err.Number
        Else
            DelTree = 0
        End If

    End Function
    Private Sub Form7_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub ProgressBar2_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBar2.ClickEvent

    End Sub

    Private Sub ProgressBar2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBar2.Enter

    End Sub
End Class
