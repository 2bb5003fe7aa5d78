<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditar
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNomeDaMus = New System.Windows.Forms.Label()
        Me.Txtnomedamusica = New System.Windows.Forms.TextBox()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.TxtMusica1 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblNomeDaMus)
        Me.Panel1.Controls.Add(Me.Txtnomedamusica)
        Me.Panel1.Controls.Add(Me.btnSalvar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 40)
        Me.Panel1.TabIndex = 0
        '
        'lblNomeDaMus
        '
        Me.lblNomeDaMus.AutoSize = True
        Me.lblNomeDaMus.Location = New System.Drawing.Point(8, 12)
        Me.lblNomeDaMus.Name = "lblNomeDaMus"
        Me.lblNomeDaMus.TabIndex = 0
        Me.lblNomeDaMus.Text = "Hino:"
        '
        'Txtnomedamusica
        '
        Me.Txtnomedamusica.Location = New System.Drawing.Point(50, 9)
        Me.Txtnomedamusica.Name = "Txtnomedamusica"
        Me.Txtnomedamusica.ReadOnly = True
        Me.Txtnomedamusica.Size = New System.Drawing.Size(330, 20)
        Me.Txtnomedamusica.TabIndex = 1
        '
        'btnSalvar
        '
        Me.btnSalvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalvar.Location = New System.Drawing.Point(400, 6)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(100, 28)
        Me.btnSalvar.TabIndex = 2
        Me.btnSalvar.Text = "S&alvar"
        Me.btnSalvar.UseVisualStyleBackColor = False
        '
        'TxtMusica1
        '
        Me.TxtMusica1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtMusica1.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.TxtMusica1.Multiline = True
        Me.TxtMusica1.Name = "TxtMusica1"
        Me.TxtMusica1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtMusica1.TabIndex = 3
        Me.TxtMusica1.WordWrap = False
        '
        'frmEditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 480)
        Me.Controls.Add(Me.TxtMusica1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmEditar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Hino"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblNomeDaMus As System.Windows.Forms.Label
    Friend WithEvents Txtnomedamusica As System.Windows.Forms.TextBox
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents TxtMusica1 As System.Windows.Forms.TextBox

End Class
