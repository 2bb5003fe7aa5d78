<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TesteTexto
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
        Me.GLabel1 = New gLabel.gLabel()
        Me.SuspendLayout()
        '
        'GLabel1
        '
        Me.GLabel1.AutoEllipsis = True
        Me.GLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.GLabel1.BorderWidth = 0.0!
        Me.GLabel1.Feather = 255
        Me.GLabel1.FeatherState = False
        Me.GLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GLabel1.Font = New System.Drawing.Font("Arial", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel1.ForeColor = System.Drawing.Color.White
        Me.GLabel1.Glow = 10
        Me.GLabel1.GlowColor = System.Drawing.Color.Black
        Me.GLabel1.Location = New System.Drawing.Point(37, 9)
        Me.GLabel1.Name = "GLabel1"
        Me.GLabel1.ShadowColor = System.Drawing.Color.Black
        Me.GLabel1.ShadowOffset = New System.Drawing.Point(4, 4)
        Me.GLabel1.Size = New System.Drawing.Size(808, 502)
        Me.GLabel1.TabIndex = 0
        Me.GLabel1.Text = "GLabel1"
        Me.GLabel1.TextWordWrap = False
        Me.GLabel1.UseCompatibleTextRendering = True
        '
        'TesteTexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(883, 524)
        Me.Controls.Add(Me.GLabel1)
        Me.Name = "TesteTexto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TesteTexto"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GLabel1 As gLabel.gLabel
End Class
