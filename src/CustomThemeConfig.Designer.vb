<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomThemeConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomThemeConfig))
        Me.CornerLabelCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SELRIROLabelCheckbox = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ForegroundLabel1Button = New System.Windows.Forms.Button()
        Me.BackgroundLabel1Button = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CornerLabelCheckbox
        '
        Me.CornerLabelCheckbox.AutoSize = True
        Me.CornerLabelCheckbox.Location = New System.Drawing.Point(6, 28)
        Me.CornerLabelCheckbox.Name = "CornerLabelCheckbox"
        Me.CornerLabelCheckbox.Size = New System.Drawing.Size(135, 17)
        Me.CornerLabelCheckbox.TabIndex = 0
        Me.CornerLabelCheckbox.Text = "Corner image enabled?"
        Me.CornerLabelCheckbox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 23)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "SELRIRO.EXAMPLE"
        '
        'SELRIROLabelCheckbox
        '
        Me.SELRIROLabelCheckbox.AutoSize = True
        Me.SELRIROLabelCheckbox.Location = New System.Drawing.Point(6, 51)
        Me.SELRIROLabelCheckbox.Name = "SELRIROLabelCheckbox"
        Me.SELRIROLabelCheckbox.Size = New System.Drawing.Size(134, 17)
        Me.SELRIROLabelCheckbox.TabIndex = 14
        Me.SELRIROLabelCheckbox.Text = "SELRIRO label enabled?"
        Me.SELRIROLabelCheckbox.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.darkbg
        Me.Button1.Location = New System.Drawing.Point(146, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ForegroundLabel1Button
        '
        Me.ForegroundLabel1Button.BackgroundImage = My.Resources.Resources.darkbg
        Me.ForegroundLabel1Button.Location = New System.Drawing.Point(66, 48)
        Me.ForegroundLabel1Button.Name = "ForegroundLabel1Button"
        Me.ForegroundLabel1Button.Size = New System.Drawing.Size(75, 23)
        Me.ForegroundLabel1Button.TabIndex = 16
        Me.ForegroundLabel1Button.Text = "Text Color"
        Me.ForegroundLabel1Button.UseVisualStyleBackColor = True
        '
        'BackgroundLabel1Button
        '
        Me.BackgroundLabel1Button.BackgroundImage = My.Resources.Resources.darkbg
        Me.BackgroundLabel1Button.Location = New System.Drawing.Point(146, 48)
        Me.BackgroundLabel1Button.Name = "BackgroundLabel1Button"
        Me.BackgroundLabel1Button.Size = New System.Drawing.Size(75, 23)
        Me.BackgroundLabel1Button.TabIndex = 17
        Me.BackgroundLabel1Button.Text = "Back Color"
        Me.BackgroundLabel1Button.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.darkbg
        Me.Button2.Location = New System.Drawing.Point(157, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Default"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "NOTE: Select both colors at the same time."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ForegroundLabel1Button)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.BackgroundLabel1Button)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(226, 126)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SELRIRO Label"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Preview"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.CornerLabelCheckbox)
        Me.GroupBox2.Controls.Add(Me.SELRIROLabelCheckbox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 100)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Image / Label"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.darkbg
        Me.Button3.Location = New System.Drawing.Point(143, 70)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Apply"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CustomThemeConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(245, 266)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(253, 300)
        Me.MinimumSize = New System.Drawing.Size(253, 300)
        Me.Name = "CustomThemeConfig"
        Me.Text = "BlobBUDDY Theme Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CornerLabelCheckbox As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SELRIROLabelCheckbox As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents ForegroundLabel1Button As Button
    Friend WithEvents BackgroundLabel1Button As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ColorDialog2 As ColorDialog
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button3 As Button
End Class
