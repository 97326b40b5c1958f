Namespace Demo2008.Demo.Appearance
Partial Class GradientAndPatternUserControl
    Inherits DemoBaseUserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.buttonReset = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.secondColorPanel = New System.Windows.Forms.Panel()
        Me.firstColorPanel = New System.Windows.Forms.Panel()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.gradientStyleCombo = New System.Windows.Forms.ComboBox()
        Me.gradientDirectionCombo = New System.Windows.Forms.ComboBox()
        Me.firstColorButton = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.secondColorButton = New System.Windows.Forms.Button()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.pattenColorPanel = New System.Windows.Forms.Panel()
        Me.label5 = New System.Windows.Forms.Label()
        Me.patternStyleCombo = New System.Windows.Forms.ComboBox()
        Me.patternColorButton = New System.Windows.Forms.Button()
        Me.label6 = New System.Windows.Forms.Label()
        Me.colorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.panelMain.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.panel1)
        Me.panelMain.Controls.Add(Me.panel2)
        Me.panelMain.Size = New System.Drawing.Size(678, 471)
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 0)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(473, 471)
        Me.gcMultiRow1.TabIndex = 0
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'panel2
        '
        Me.panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel2.Controls.Add(Me.buttonReset)
        Me.panel2.Controls.Add(Me.label1)
        Me.panel2.Controls.Add(Me.groupBox1)
        Me.panel2.Controls.Add(Me.groupBox2)
        Me.panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.panel2.Location = New System.Drawing.Point(473, 0)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(205, 471)
        Me.panel2.TabIndex = 1
        '
        'buttonReset
        '
        Me.buttonReset.AutoSize = True
        Me.buttonReset.Location = New System.Drawing.Point(6, 246)
        Me.buttonReset.Name = "buttonReset"
        Me.buttonReset.Size = New System.Drawing.Size(193, 28)
        Me.buttonReset.TabIndex = 23
        Me.buttonReset.Text = "Reset"
        Me.buttonReset.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.label1.Location = New System.Drawing.Point(3, 6)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(187, 12)
        Me.label1.TabIndex = 22
        Me.label1.Text = "Settings for selected cell"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.secondColorPanel)
        Me.groupBox1.Controls.Add(Me.firstColorPanel)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.gradientStyleCombo)
        Me.groupBox1.Controls.Add(Me.gradientDirectionCombo)
        Me.groupBox1.Controls.Add(Me.firstColorButton)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.secondColorButton)
        Me.groupBox1.Location = New System.Drawing.Point(5, 27)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(194, 118)
        Me.groupBox1.TabIndex = 19
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Gradient Settings"
        '
        'secondColorPanel
        '
        Me.secondColorPanel.BackColor = System.Drawing.Color.Cyan
        Me.secondColorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.secondColorPanel.Location = New System.Drawing.Point(132, 20)
        Me.secondColorPanel.Name = "secondColorPanel"
        Me.secondColorPanel.Size = New System.Drawing.Size(22, 20)
        Me.secondColorPanel.TabIndex = 13
        '
        'firstColorPanel
        '
        Me.firstColorPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.firstColorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firstColorPanel.Location = New System.Drawing.Point(73, 20)
        Me.firstColorPanel.Name = "firstColorPanel"
        Me.firstColorPanel.Size = New System.Drawing.Size(22, 20)
        Me.firstColorPanel.TabIndex = 13
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.BackColor = System.Drawing.Color.Transparent
        Me.label3.Location = New System.Drawing.Point(17, 53)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(52, 13)
        Me.label3.TabIndex = 9
        Me.label3.Text = "Direction:"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.BackColor = System.Drawing.Color.Transparent
        Me.label2.Location = New System.Drawing.Point(17, 21)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(34, 13)
        Me.label2.TabIndex = 0
        Me.label2.Text = "Color:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gradientStyleCombo
        '
        Me.gradientStyleCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.gradientStyleCombo.FormattingEnabled = True
        Me.gradientStyleCombo.Location = New System.Drawing.Point(73, 81)
        Me.gradientStyleCombo.Name = "gradientStyleCombo"
        Me.gradientStyleCombo.Size = New System.Drawing.Size(106, 21)
        Me.gradientStyleCombo.TabIndex = 12
        '
        'gradientDirectionCombo
        '
        Me.gradientDirectionCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.gradientDirectionCombo.FormattingEnabled = True
        Me.gradientDirectionCombo.Location = New System.Drawing.Point(73, 49)
        Me.gradientDirectionCombo.Name = "gradientDirectionCombo"
        Me.gradientDirectionCombo.Size = New System.Drawing.Size(106, 21)
        Me.gradientDirectionCombo.TabIndex = 10
        '
        'firstColorButton
        '
        Me.firstColorButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.firstColorButton.Location = New System.Drawing.Point(96, 20)
        Me.firstColorButton.Margin = New System.Windows.Forms.Padding(0)
        Me.firstColorButton.Name = "firstColorButton"
        Me.firstColorButton.Size = New System.Drawing.Size(25, 21)
        Me.firstColorButton.TabIndex = 2
        Me.firstColorButton.Text = "..."
        Me.firstColorButton.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.BackColor = System.Drawing.Color.Transparent
        Me.label4.Location = New System.Drawing.Point(17, 85)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(33, 13)
        Me.label4.TabIndex = 11
        Me.label4.Text = "Style:"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'secondColorButton
        '
        Me.secondColorButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.secondColorButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.secondColorButton.Location = New System.Drawing.Point(155, 20)
        Me.secondColorButton.Name = "secondColorButton"
        Me.secondColorButton.Size = New System.Drawing.Size(25, 21)
        Me.secondColorButton.TabIndex = 5
        Me.secondColorButton.Text = "..."
        Me.secondColorButton.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.pattenColorPanel)
        Me.groupBox2.Controls.Add(Me.label5)
        Me.groupBox2.Controls.Add(Me.patternStyleCombo)
        Me.groupBox2.Controls.Add(Me.patternColorButton)
        Me.groupBox2.Controls.Add(Me.label6)
        Me.groupBox2.Location = New System.Drawing.Point(6, 147)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(194, 91)
        Me.groupBox2.TabIndex = 20
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Pattern Settings"
        '
        'pattenColorPanel
        '
        Me.pattenColorPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pattenColorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pattenColorPanel.Location = New System.Drawing.Point(73, 27)
        Me.pattenColorPanel.Name = "pattenColorPanel"
        Me.pattenColorPanel.Size = New System.Drawing.Size(80, 20)
        Me.pattenColorPanel.TabIndex = 13
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.BackColor = System.Drawing.Color.Transparent
        Me.label5.Location = New System.Drawing.Point(17, 28)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(34, 13)
        Me.label5.TabIndex = 6
        Me.label5.Text = "Color:"
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'patternStyleCombo
        '
        Me.patternStyleCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.patternStyleCombo.FormattingEnabled = True
        Me.patternStyleCombo.Location = New System.Drawing.Point(73, 55)
        Me.patternStyleCombo.Name = "patternStyleCombo"
        Me.patternStyleCombo.Size = New System.Drawing.Size(106, 21)
        Me.patternStyleCombo.TabIndex = 14
        '
        'patternColorButton
        '
        Me.patternColorButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.patternColorButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.patternColorButton.Location = New System.Drawing.Point(156, 27)
        Me.patternColorButton.Name = "patternColorButton"
        Me.patternColorButton.Size = New System.Drawing.Size(23, 21)
        Me.patternColorButton.TabIndex = 8
        Me.patternColorButton.TabStop = False
        Me.patternColorButton.Text = "..."
        Me.patternColorButton.UseVisualStyleBackColor = True
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.BackColor = System.Drawing.Color.Transparent
        Me.label6.Location = New System.Drawing.Point(17, 59)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(33, 13)
        Me.label6.TabIndex = 13
        Me.label6.Text = "Style:"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.gcMultiRow1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(473, 471)
        Me.panel1.TabIndex = 2
        '
        'GradientAndPatternUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Displays cell's gradient and pattern. Change the settings for the selected cell " & _
            "by the right panel."
        Me.Name = "GradientAndPatternUserControl"
        Me.Size = New System.Drawing.Size(702, 578)
        Me.Title = "Pattern and Gradient"
        Me.panelMain.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private panel2 As System.Windows.Forms.Panel
    Private label1 As System.Windows.Forms.Label
    Private groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pattenColorPanel As System.Windows.Forms.Panel
    Private label5 As System.Windows.Forms.Label
    Friend WithEvents patternStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents patternColorButton As System.Windows.Forms.Button
    Private label6 As System.Windows.Forms.Label
    Private groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents secondColorPanel As System.Windows.Forms.Panel
    Friend WithEvents firstColorPanel As System.Windows.Forms.Panel
    Private label3 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Friend WithEvents gradientStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents gradientDirectionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents firstColorButton As System.Windows.Forms.Button
    Private label4 As System.Windows.Forms.Label
    Friend WithEvents secondColorButton As System.Windows.Forms.Button
    Friend WithEvents buttonReset As System.Windows.Forms.Button
    Private colorDialog1 As System.Windows.Forms.ColorDialog
    Private panel1 As System.Windows.Forms.Panel
End Class
End Namespace
