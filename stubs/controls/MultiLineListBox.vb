' Stand-in for the third-party NishBox.MultiLineListBox control, which cannot be had here.
' A ListBox whose items, hymn stanzas with line breaks, show whole on several lines.
Namespace NishBox

    Public Class MultiLineListBox
        Inherits ListBox

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawVariable
        End Sub

        Protected Overrides Sub OnMeasureItem(e As MeasureItemEventArgs)
            MyBase.OnMeasureItem(e)
            If e.Index < 0 OrElse e.Index >= Items.Count Then Return
            Dim size As SizeF = e.Graphics.MeasureString(Convert.ToString(Items(e.Index)), Font, ClientSize.Width)
            e.ItemHeight = Math.Min(255, CInt(Math.Ceiling(size.Height)) + 4)
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Using brush As New SolidBrush(e.ForeColor)
                    e.Graphics.DrawString(Convert.ToString(Items(e.Index)), e.Font, brush, RectangleF.op_Implicit(e.Bounds))
                End Using
            End If
            e.DrawFocusRectangle()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ' Item heights depend on the width, so a resize measures them again.
            RefreshItems()
        End Sub

    End Class

End Namespace
