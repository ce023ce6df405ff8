' Shows a dialog centred on the primary screen whose every close path ends the whole program. A
' close from the title bar or from Escape is cancelled in FormClosing and sent to Command1_Click.
' That handler may open Explorer on the text in Form2.Text1 when Check1 is checked, then calls
' End. MakeTopMost and MakeNormal change only the window's z-order through SetWindowPos.
Imports Microsoft.VisualBasic.Compatibility

Friend Class Form1b
    Inherits System.Windows.Forms.Form


    Private Const HWND_TOPMOST As Short = -1
    Private Const HWND_NOTOPMOST As Short = -2
    Private Const SWP_NOMOVE As Short = 2
    Private Const SWP_NOSIZE As Short = 1
    ''' <summary>
    ''' 2 Or 1 gives 3, which keeps the current position and size, so the zero coordinates passed
    ''' with it are ignored.
    ''' </summary>
    Private Const TOPMOST_FLAGS As Short = SWP_NOMOVE Or SWP_NOSIZE
    Private Declare Function SetWindowPos Lib "User32" (ByVal hwnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Public Sub MakeNormal(ByRef hwnd As Long)
        Call SetWindowPos(hwnd, HWND_NOTOPMOST, 0, 0, 0, 0, TOPMOST_FLAGS)
    End Sub
    Public Sub MakeTopMost(ByRef hwnd As Long)
        Call SetWindowPos(hwnd, HWND_TOPMOST, 0, 0, 0, 0, TOPMOST_FLAGS)
    End Sub
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Any error from Shell is skipped, so End is still reached.
        On Error Resume Next
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            Shell("explorer " & ControlChars.Quote & Form2.Text1.Text & ControlChars.Quote, AppWinStyle.NormalFocus)
        End If
        End
    End Sub

    Private Sub Command1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Command1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Close raises FormClosing, which ends the program through Command1_Click.
        If KeyAscii = 27 Then Me.Close()
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub Form1b_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling and then calling Command1_Click sends every close through the same exit.
        e.Cancel = True
        Command1_Click(Command1, New System.EventArgs())
    End Sub

    Private Sub Form1b_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The form is centred by client size, so a 1920-pixel screen and a 400-pixel client area
        ' give Left 760.
        Me.Left = (VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) / 2 - VB6.PixelsToTwipsX(Me.ClientRectangle.Width) / 2))
        Me.Top = (VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) / 2 - VB6.PixelsToTwipsY(Me.ClientRectangle.Height) / 2))
    End Sub

    Private Sub Form1b_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub Picture2_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 27 Then Me.Close()
    End Sub
End Class
