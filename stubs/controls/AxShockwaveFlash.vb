' Stand-in for the Flash player ActiveX control (AxShockwaveFlashObjects.AxShockwaveFlash).
' No player is rebuilt: the control only shows which movie is set and whether it plays.
Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control

        Private movieValue As String = ""
        Private playing As Boolean

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        ''' <summary>The file or address to play; setting it starts playing, as the player does.</summary>
        Public Property Movie As String
            Get
                Return movieValue
            End Get
            Set(value As String)
                movieValue = If(value, "")
                playing = movieValue <> ""
                Invalidate()
            End Set
        End Property

        Public Property [Loop] As Boolean = True
        Public Property ScaleMode As Integer

        Public Sub Play()
            playing = movieValue <> ""
            Invalidate()
        End Sub

        Public Sub [Stop]()
            playing = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, If(playing, "▶ ", "■ ") & movieValue, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

    End Class

End Namespace
