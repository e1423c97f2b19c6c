<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlloPanelCH
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlloPanelCH))
        Me.GroupBoxCH = New System.Windows.Forms.GroupBox()
        Me.TextBoxCH = New System.Windows.Forms.TextBox()
        Me.ButtonCH = New System.Windows.Forms.Button()
        Me.GroupBoxAtten = New System.Windows.Forms.GroupBox()
        Me.DomainUpDownAtten = New System.Windows.Forms.DomainUpDown()
        Me.LabelF = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBoxCH.SuspendLayout()
        Me.GroupBoxAtten.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxCH
        '
        Me.GroupBoxCH.Controls.Add(Me.TextBoxCH)
        Me.GroupBoxCH.Controls.Add(Me.ButtonCH)
        Me.GroupBoxCH.Location = New System.Drawing.Point(3, 20)
        Me.GroupBoxCH.Name = "GroupBoxCH"
        Me.GroupBoxCH.Size = New System.Drawing.Size(62, 72)
        Me.GroupBoxCH.TabIndex = 38
        Me.GroupBoxCH.TabStop = False
        Me.GroupBoxCH.Text = "CH"
        '
        'TextBoxCH
        '
        Me.TextBoxCH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxCH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCH.Location = New System.Drawing.Point(2, 19)
        Me.TextBoxCH.Name = "TextBoxCH"
        Me.TextBoxCH.ReadOnly = True
        Me.TextBoxCH.Size = New System.Drawing.Size(57, 19)
        Me.TextBoxCH.TabIndex = 53
        Me.TextBoxCH.TabStop = False
        Me.TextBoxCH.Text = "OFF"
        Me.TextBoxCH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonCH
        '
        Me.ButtonCH.Location = New System.Drawing.Point(2, 43)
        Me.ButtonCH.Name = "ButtonCH"
        Me.ButtonCH.Size = New System.Drawing.Size(57, 23)
        Me.ButtonCH.TabIndex = 53
        Me.ButtonCH.Text = "SET"
        Me.ButtonCH.UseVisualStyleBackColor = True
        '
        'GroupBoxAtten
        '
        Me.GroupBoxAtten.Controls.Add(Me.DomainUpDownAtten)
        Me.GroupBoxAtten.Location = New System.Drawing.Point(3, 98)
        Me.GroupBoxAtten.Name = "GroupBoxAtten"
        Me.GroupBoxAtten.Size = New System.Drawing.Size(62, 45)
        Me.GroupBoxAtten.TabIndex = 37
        Me.GroupBoxAtten.TabStop = False
        Me.GroupBoxAtten.Text = "ATT"
        '
        'DomainUpDownAtten
        '
        Me.DomainUpDownAtten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DomainUpDownAtten.Items.Add("OFF")
        Me.DomainUpDownAtten.Items.Add("0dB")
        Me.DomainUpDownAtten.Items.Add("-1dB")
        Me.DomainUpDownAtten.Items.Add("-2dB")
        Me.DomainUpDownAtten.Items.Add("-3dB")
        Me.DomainUpDownAtten.Items.Add("-4dB")
        Me.DomainUpDownAtten.Items.Add("-5dB")
        Me.DomainUpDownAtten.Items.Add("-6dB")
        Me.DomainUpDownAtten.Items.Add("-7dB")
        Me.DomainUpDownAtten.Items.Add("-8dB")
        Me.DomainUpDownAtten.Items.Add("-9dB")
        Me.DomainUpDownAtten.Items.Add("-10dB")
        Me.DomainUpDownAtten.Items.Add("-11dB")
        Me.DomainUpDownAtten.Items.Add("-12dB")
        Me.DomainUpDownAtten.Items.Add("-13dB")
        Me.DomainUpDownAtten.Items.Add("-14dB")
        Me.DomainUpDownAtten.Items.Add("-15dB")
        Me.DomainUpDownAtten.Items.Add("-16dB")
        Me.DomainUpDownAtten.Items.Add("-17dB")
        Me.DomainUpDownAtten.Items.Add("-18dB")
        Me.DomainUpDownAtten.Items.Add("-19dB")
        Me.DomainUpDownAtten.Items.Add("-20dB")
        Me.DomainUpDownAtten.Items.Add("-21dB")
        Me.DomainUpDownAtten.Items.Add("-22dB")
        Me.DomainUpDownAtten.Items.Add("-23dB")
        Me.DomainUpDownAtten.Items.Add("-24dB")
        Me.DomainUpDownAtten.Items.Add("-25dB")
        Me.DomainUpDownAtten.Items.Add("-26dB")
        Me.DomainUpDownAtten.Items.Add("-27dB")
        Me.DomainUpDownAtten.Items.Add("-28dB")
        Me.DomainUpDownAtten.Items.Add("-29dB")
        Me.DomainUpDownAtten.Items.Add("-30dB")
        Me.DomainUpDownAtten.Location = New System.Drawing.Point(2, 19)
        Me.DomainUpDownAtten.Name = "DomainUpDownAtten"
        Me.DomainUpDownAtten.ReadOnly = True
        Me.DomainUpDownAtten.Size = New System.Drawing.Size(57, 20)
        Me.DomainUpDownAtten.TabIndex = 0
        Me.DomainUpDownAtten.TabStop = False
        Me.DomainUpDownAtten.Text = "OFF"
        Me.DomainUpDownAtten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelF
        '
        Me.LabelF.AutoSize = True
        Me.LabelF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF.Location = New System.Drawing.Point(13, 0)
        Me.LabelF.Name = "LabelF"
        Me.LabelF.Size = New System.Drawing.Size(40, 20)
        Me.LabelF.TabIndex = 43
        Me.LabelF.Text = "F10"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(51, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'ControlloPanelCH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBoxAtten)
        Me.Controls.Add(Me.GroupBoxCH)
        Me.Controls.Add(Me.LabelF)
        Me.Name = "ControlloPanelCH"
        Me.Size = New System.Drawing.Size(70, 150)
        Me.GroupBoxCH.ResumeLayout(False)
        Me.GroupBoxCH.PerformLayout()
        Me.GroupBoxAtten.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxCH As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxCH As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCH As System.Windows.Forms.Button
    Friend WithEvents GroupBoxAtten As System.Windows.Forms.GroupBox
    Friend WithEvents DomainUpDownAtten As System.Windows.Forms.DomainUpDown
    Friend WithEvents LabelF As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
