<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVideo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVideo))
        Me.btnExibirLocal = New System.Windows.Forms.Button
        Me.btnEscolher = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.txtLocal = New System.Windows.Forms.TextBox
        Me.BtnYoutube = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnExibirLocal
        '
        Me.btnExibirLocal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExibirLocal.ForeColor = System.Drawing.Color.Black
        Me.btnExibirLocal.Location = New System.Drawing.Point(117, 68)
        Me.btnExibirLocal.Name = "btnExibirLocal"
        Me.btnExibirLocal.Size = New System.Drawing.Size(90, 35)
        Me.btnExibirLocal.TabIndex = 48
        Me.btnExibirLocal.Text = "Exibir Vídeo"
        Me.btnExibirLocal.UseVisualStyleBackColor = True
        '
        'btnEscolher
        '
        Me.btnEscolher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEscolher.ForeColor = System.Drawing.Color.Black
        Me.btnEscolher.Location = New System.Drawing.Point(6, 68)
        Me.btnEscolher.Name = "btnEscolher"
        Me.btnEscolher.Size = New System.Drawing.Size(105, 35)
        Me.btnEscolher.TabIndex = 47
        Me.btnEscolher.Text = "Escolher Arquivo..."
        Me.btnEscolher.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(343, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Cole a Url do vídeo abaixo ou pesquise um vídeo em 'Pesquisar Vídeo'"
        Me.Label2.Visible = False
        '
        'txtURL
        '
        Me.txtURL.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtURL.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtURL.ForeColor = System.Drawing.Color.White
        Me.txtURL.Location = New System.Drawing.Point(12, 179)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(271, 20)
        Me.txtURL.TabIndex = 42
        Me.txtURL.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 17.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 31)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "YouTube (inativo)"
        Me.Label1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(311, 34)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Para pausar, mova o mouse para a tela do projetor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e a barra do Medi" & _
            "a Player aparecerá;"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Escolher Vídeo"
        '
        'txtLocal
        '
        Me.txtLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtLocal.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtLocal.ForeColor = System.Drawing.Color.White
        Me.txtLocal.Location = New System.Drawing.Point(6, 42)
        Me.txtLocal.Name = "txtLocal"
        Me.txtLocal.Size = New System.Drawing.Size(389, 20)
        Me.txtLocal.TabIndex = 46
        '
        'BtnYoutube
        '
        Me.BtnYoutube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnYoutube.ForeColor = System.Drawing.Color.Black
        Me.BtnYoutube.Location = New System.Drawing.Point(289, 179)
        Me.BtnYoutube.Name = "BtnYoutube"
        Me.BtnYoutube.Size = New System.Drawing.Size(112, 20)
        Me.BtnYoutube.TabIndex = 44
        Me.BtnYoutube.Text = "Exibir Vídeo Online"
        Me.BtnYoutube.UseVisualStyleBackColor = True
        Me.BtnYoutube.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(372, 140)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 23)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "*"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(309, 26)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Para adicionar vídeo online, é necessário o link direto do vídeo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cole o link" & _
            " no campo de vídeos locais."
        '
        'FrmVideo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(419, 148)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnExibirLocal)
        Me.Controls.Add(Me.btnEscolher)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLocal)
        Me.Controls.Add(Me.BtnYoutube)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmVideo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adicionar Video"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExibirLocal As System.Windows.Forms.Button
    Friend WithEvents btnEscolher As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtLocal As System.Windows.Forms.TextBox
    Friend WithEvents BtnYoutube As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
