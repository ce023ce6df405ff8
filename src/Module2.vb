''' <summary>
''' Declares User32's ReleaseCapture and SendMessageA with the WM_NCLBUTTONDOWN and HTCAPTION
''' constants, the parts of the usual caption-drag call.
''' </summary>
Module Module2
    Public Declare Sub ReleaseCapture Lib "User32" ()
    Public Declare Function SendMessage Lib "User32" Alias "SendMessageA" (ByVal hwnd As Long, ByVal wMsg As Long, ByVal wParam As Long, ByRef lParam As String) As Long
    Public Const WM_NCLBUTTONDOWN As Short = &HA1S
    Public Const HTCAPTION As Short = 2
End Module
