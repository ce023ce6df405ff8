' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is
' not to be had here: only the members the program calls, computed from the screen's real DPI.
Option Strict Off

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Private Const TwipsPerInch As Double = 1440

        Private Function Dpi(ByVal horizontal As Boolean) As Double
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(System.IntPtr.Zero)
                Return If(horizontal, g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * Dpi(True) / TwipsPerInch
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * Dpi(False) / TwipsPerInch
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerInch / Dpi(True)
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerInch / Dpi(False)
        End Function

        Public Function GetItemString(ByVal LB As System.Windows.Forms.ListBox, ByVal Index As Integer) As String
            Return LB.GetItemText(LB.Items(Index))
        End Function
    End Module
End Namespace
