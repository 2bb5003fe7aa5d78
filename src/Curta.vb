' Click handlers open the studio's social pages with the system's default handler; the button
' closes the form, saves Redes as False if the checkbox is ticked, then opens two pages.
Imports System.Windows.Forms

Public Class Curta

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

        Process.Start("http://youtube.com/DemoStudio")

    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click

        Process.Start("http://facebook.com/demostudio")

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Closing the form does not end this handler, so the settings update and page launches
        ' below still run afterward.
        Me.Close()
        If CheckBox1.Checked = True Then
            My.Settings.Redes = False
            ' Save writes the change to the user settings, and Reload then reads the stored values
            ' back in.
            My.Settings.Save()
            My.Settings.Reload()
        End If
        Process.Start("http://facebook.com/demostudio")
        Process.Start("http://youtube.com/DemoStudio")

    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

        Process.Start("http://instagram.com/demostudio")

    End Sub

End Class
