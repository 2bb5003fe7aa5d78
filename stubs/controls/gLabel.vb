' Stand-in for the third-party glow label control gLabel.gLabel, which cannot be had here.
' Written from its callers: a Label that draws its text with a drop shadow, a glow and a border.
Imports System.Drawing.Drawing2D

Namespace gLabel

    Public Class gLabel
        Inherits Label

        ''' <summary>Width of the outline drawn in GlowColor around the letters; 0 draws none.</summary>
        Public Property BorderWidth As Single
        ''' <summary>Alpha (0..255) of the outermost glow ring when FeatherState is on.</summary>
        Public Property Feather As Integer = 255
        ''' <summary>When on, the glow fades from full strength at the letters to Feather at its edge.</summary>
        Public Property FeatherState As Boolean
        ''' <summary>Glow radius in pixels; 0 draws no glow.</summary>
        Public Property Glow As Integer
        Public Property GlowColor As Color = Color.Black
        Public Property ShadowColor As Color = Color.Transparent
        Public Property ShadowOffset As Point
        Public Property TextWordWrap As Boolean

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using format As New StringFormat()
                If Not TextWordWrap Then format.FormatFlags = StringFormatFlags.NoWrap
                format.Alignment = HorizontalAlignment(TextAlign)
                format.LineAlignment = VerticalAlignment(TextAlign)
                Using path As New GraphicsPath()
                    Dim emSize As Single = g.DpiY * Font.SizeInPoints / 72
                    path.AddString(Text, Font.FontFamily, CInt(Font.Style), emSize, ClientRectangle, format)
                    If ShadowColor.A > 0 AndAlso Not ShadowOffset.IsEmpty Then
                        Using shadow As GraphicsPath = CType(path.Clone(), GraphicsPath), brush As New SolidBrush(ShadowColor)
                            Using offset As New Matrix()
                                offset.Translate(ShadowOffset.X, ShadowOffset.Y)
                                shadow.Transform(offset)
                            End Using
                            g.FillPath(brush, shadow)
                        End Using
                    End If
                    For ring As Integer = Glow To 1 Step -1
                        Dim alpha As Integer = If(FeatherState, Feather + (255 - Feather) * (Glow - ring) \ Glow, 255 \ Glow)
                        Using pen As New Pen(Color.FromArgb(Math.Max(0, Math.Min(255, alpha)), GlowColor), ring * 2) With {.LineJoin = LineJoin.Round}
                            g.DrawPath(pen, path)
                        End Using
                    Next
                    If BorderWidth > 0 Then
                        Using pen As New Pen(GlowColor, BorderWidth) With {.LineJoin = LineJoin.Round}
                            g.DrawPath(pen, path)
                        End Using
                    End If
                    Using brush As New SolidBrush(ForeColor)
                        g.FillPath(brush, path)
                    End Using
                End Using
            End Using
        End Sub

        Private Shared Function HorizontalAlignment(align As ContentAlignment) As StringAlignment
            Select Case align
                Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                    Return StringAlignment.Center
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    Return StringAlignment.Far
            End Select
            Return StringAlignment.Near
        End Function

        Private Shared Function VerticalAlignment(align As ContentAlignment) As StringAlignment
            Select Case align
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                    Return StringAlignment.Center
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    Return StringAlignment.Far
            End Select
            Return StringAlignment.Near
        End Function

    End Class

End Namespace
