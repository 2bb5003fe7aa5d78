' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer).
' No player is rebuilt: the control only shows the address it plays; clearing URL stops it.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control

        Private urlValue As String = ""

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Property URL As String
            Get
                Return urlValue
            End Get
            Set(value As String)
                urlValue = If(value, "")
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If urlValue <> "" Then
                TextRenderer.DrawText(e.Graphics, "▶ " & urlValue, Font, ClientRectangle, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            End If
        End Sub

    End Class

End Namespace
