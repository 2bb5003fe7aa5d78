''' <summary>
''' Lets the user set the font, text color and background color of Label2 through dialogs, using it
''' as a preview of the banner's style. Button4 copies that style and the typed text to FrmFundo's
''' banner, and Timer1 scrolls the banner text leftward, wrapping it around. Closing this form hides
''' the banner panel.
''' </summary>
Public Class FrmAvisoss

    Private Sub frmAvisoss_Load(ByVal sender As System.Object, _
             ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles Button1.Click

        ' Cancelling keeps the current preview font.
        If Me.FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            Me.Label2.Font = Me.FontDialog1.Font

        End If

    End Sub
    Private Sub Button2_Click(ByVal sender As Object, _
                        ByVal e As System.EventArgs) Handles Button2.Click

        If Me.ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            Me.Label2.ForeColor = Me.ColorDialog1.Color

        End If

    End Sub
    Private Sub Button3_Click(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles Button3.Click
        ' ColorDialog1 is shared with Button2, so it opens on whichever color was last picked for
        ' either setting.
        If Me.ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            Me.Label2.BackColor = Me.ColorDialog1.Color

        End If
    End Sub
    Private Sub Buttonapli(ByVal sender As Object, _
                     ByVal e As System.EventArgs) Handles Button4.Click
        FrmFundo.Panel1.Show()
        FrmFundo.lblTEXTO.ForeColor = Me.Label2.ForeColor
        FrmFundo.Panel1.BackColor = Me.Label2.BackColor
        FrmFundo.lblTEXTO.Text = Me.txtAVISOO.Text
        FrmFundo.lblTEXTO.Font = Me.Label2.Font
        ' Starts the text at x 1024, the same position Timer1 wraps back to.
        FrmFundo.lblTEXTO.Left = 1024
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles Timer1.Tick

        FrmFundo.lblTEXTO.Left -= 5
        ' Example: with a 300-pixel-wide label, Left falls from 1024 by 5 per tick and reaches
        ' -301 after 265 ticks, then jumps back to 1024.
        If FrmFundo.lblTEXTO.Left <= 0 - FrmFundo.lblTEXTO.Width Then
            FrmFundo.lblTEXTO.Left = 1024
        End If

    End Sub

    Private Sub frmAvisoss_FormClosing(ByVal sender As System.Object, _
                                       ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        FrmFundo.Panel1.Hide()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles Label2.Click
    End Sub
End Class
