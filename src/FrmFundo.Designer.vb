<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFundo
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
        Me.vid = New AxWMPLib.AxWindowsMediaPlayer()
        Me.PnJanela = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTEXTO = New System.Windows.Forms.Label()
        Me.IMG = New System.Windows.Forms.PictureBox()
        Me.VIDEO = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.Panel1.SuspendLayout()
        CType(Me.IMG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'vid
        '
        Me.vid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vid.Name = "vid"
        Me.vid.TabIndex = 0
        Me.vid.Visible = False
        '
        'PnJanela
        '
        Me.PnJanela.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PnJanela.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnJanela.Name = "PnJanela"
        Me.PnJanela.Size = New System.Drawing.Size(800, 24)
        Me.PnJanela.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.lblTEXTO)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 60)
        Me.Panel1.TabIndex = 2
        Me.Panel1.Visible = False
        '
        'lblTEXTO
        '
        Me.lblTEXTO.AutoSize = True
        Me.lblTEXTO.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblTEXTO.ForeColor = System.Drawing.Color.White
        Me.lblTEXTO.Location = New System.Drawing.Point(1024, 8)
        Me.lblTEXTO.Name = "lblTEXTO"
        Me.lblTEXTO.TabIndex = 0
        '
        'IMG
        '
        Me.IMG.BackColor = System.Drawing.Color.Black
        Me.IMG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IMG.Name = "IMG"
        Me.IMG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IMG.TabIndex = 3
        Me.IMG.TabStop = False
        '
        'VIDEO
        '
        Me.VIDEO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VIDEO.Name = "VIDEO"
        Me.VIDEO.TabIndex = 4
        '
        'FrmFundo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.vid)
        Me.Controls.Add(Me.IMG)
        Me.Controls.Add(Me.VIDEO)
        Me.Controls.Add(Me.PnJanela)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmFundo"
        Me.ShowInTaskbar = False
        Me.Text = "FrmFundo"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.IMG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vid As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents PnJanela As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTEXTO As System.Windows.Forms.Label
    Friend WithEvents IMG As System.Windows.Forms.PictureBox
    Friend WithEvents VIDEO As AxShockwaveFlashObjects.AxShockwaveFlash

End Class
