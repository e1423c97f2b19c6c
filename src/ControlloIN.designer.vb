<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlloIN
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelIN = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxName = New System.Windows.Forms.TextBox
        Me.ButtonPicture = New System.Windows.Forms.Button
        Me.PanelIN.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelIN
        '
        Me.PanelIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PanelIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelIN.Controls.Add(Me.Label1)
        Me.PanelIN.Controls.Add(Me.TextBoxName)
        Me.PanelIN.Controls.Add(Me.ButtonPicture)
        Me.PanelIN.Location = New System.Drawing.Point(0, 0)
        Me.PanelIN.Name = "PanelIN"
        Me.PanelIN.Size = New System.Drawing.Size(38, 56)
        Me.PanelIN.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-2, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'TextBoxName
        '
        Me.TextBoxName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxName.Location = New System.Drawing.Point(0, 2)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.ReadOnly = True
        Me.TextBoxName.Size = New System.Drawing.Size(37, 22)
        Me.TextBoxName.TabIndex = 34
        Me.TextBoxName.TabStop = False
        Me.TextBoxName.Text = "U1"
        Me.TextBoxName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonPicture
        '
        Me.ButtonPicture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonPicture.FlatAppearance.BorderSize = 0
        Me.ButtonPicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPicture.Location = New System.Drawing.Point(2, 22)
        Me.ButtonPicture.Name = "ButtonPicture"
        Me.ButtonPicture.Size = New System.Drawing.Size(32, 30)
        Me.ButtonPicture.TabIndex = 34
        Me.ButtonPicture.TabStop = False
        Me.ButtonPicture.UseVisualStyleBackColor = True
        '
        'ControlloIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelIN)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ControlloIN"
        Me.Size = New System.Drawing.Size(38, 56)
        Me.PanelIN.ResumeLayout(False)
        Me.PanelIN.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelIN As System.Windows.Forms.Panel
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonPicture As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
