' Stand-in for the ActiveX progress bar AxComctlLib.AxProgressBar (there is no COM here): a plain
' control that draws its bar, with the members the program uses. Max and Value are Single, and a
' Value outside 0..Max raises an error, as the ActiveX control does.
Option Strict Off

Namespace Global.AxComctlLib

    Public Class AxProgressBar
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private _max As Single = 100
        Private _value As Single

        Public Event ClickEvent As System.EventHandler

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property Max As Single
            Get
                Return _max
            End Get
            Set(ByVal v As Single)
                _max = v
                Invalidate()
            End Set
        End Property

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(ByVal v As Single)
                If v < 0 OrElse v > _max Then Err.Raise(380, "AxProgressBar", "Invalid property value")
                _value = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Control, ClientRectangle)
            If _max > 0 Then
                e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Highlight, 0, 0, CSng(Width * _value / _max), Height)
            End If
            e.Graphics.DrawRectangle(System.Drawing.SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
