Namespace Demo2008.Demo.Behavior
Partial Class ShortcutKeysUserControl
    Inherits DemoBaseUserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer = Nothing

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.downRadioButton = New System.Windows.Forms.RadioButton()
        Me.defaultButton1 = New System.Windows.Forms.RadioButton()
        Me.leftRadioButton = New System.Windows.Forms.RadioButton()
        Me.upRadioButton = New System.Windows.Forms.RadioButton()
        Me.rightRadioButton = New System.Windows.Forms.RadioButton()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.button1 = New System.Windows.Forms.Button()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        Me.panelMain.Controls.Add(Me.panel1)
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.downRadioButton)
        Me.groupBox1.Controls.Add(Me.defaultButton1)
        Me.groupBox1.Controls.Add(Me.leftRadioButton)
        Me.groupBox1.Controls.Add(Me.upRadioButton)
        Me.groupBox1.Controls.Add(Me.rightRadioButton)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(486, 60)
        Me.groupBox1.TabIndex = 2
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Action for Enter Key"
        '
        'downRadioButton
        '
        Me.downRadioButton.AutoSize = True
        Me.downRadioButton.Checked = True
        Me.downRadioButton.Location = New System.Drawing.Point(36, 24)
        Me.downRadioButton.Name = "downRadioButton"
        Me.downRadioButton.Size = New System.Drawing.Size(74, 22)
        Me.downRadioButton.TabIndex = 0
        Me.downRadioButton.Text = "Move Down"
        Me.downRadioButton.UseVisualStyleBackColor = True
        '
        'defaultButton1
        '
        Me.defaultButton1.AutoSize = True
        Me.defaultButton1.Checked = True
        Me.defaultButton1.Location = New System.Drawing.Point(376, 24)
        Me.defaultButton1.Name = "defaultButton1"
        Me.defaultButton1.Size = New System.Drawing.Size(74, 22)
        Me.defaultButton1.TabIndex = 4
        Me.defaultButton1.Text = "Not Move"
        Me.defaultButton1.UseVisualStyleBackColor = True
        '
        'leftRadioButton
        '
        Me.leftRadioButton.AutoSize = True
        Me.leftRadioButton.Location = New System.Drawing.Point(291, 24)
        Me.leftRadioButton.Name = "leftRadioButton"
        Me.leftRadioButton.Size = New System.Drawing.Size(74, 22)
        Me.leftRadioButton.TabIndex = 3
        Me.leftRadioButton.Text = "Move Left"
        Me.leftRadioButton.UseVisualStyleBackColor = True
        '
        'upRadioButton
        '
        Me.upRadioButton.AutoSize = True
        Me.upRadioButton.Location = New System.Drawing.Point(121, 24)
        Me.upRadioButton.Name = "upRadioButton"
        Me.upRadioButton.Size = New System.Drawing.Size(74, 22)
        Me.upRadioButton.TabIndex = 1
        Me.upRadioButton.Text = "Move Up"
        Me.upRadioButton.UseVisualStyleBackColor = True
        '
        'rightRadioButton
        '
        Me.rightRadioButton.AutoSize = True
        Me.rightRadioButton.Location = New System.Drawing.Point(206, 24)
        Me.rightRadioButton.Name = "rightRadioButton"
        Me.rightRadioButton.Size = New System.Drawing.Size(74, 22)
        Me.rightRadioButton.TabIndex = 2
        Me.rightRadioButton.Text = "Move Right"
        Me.rightRadioButton.UseVisualStyleBackColor = True
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.button1)
        Me.panel1.Controls.Add(Me.groupBox1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(666, 60)
        Me.panel1.TabIndex = 3
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(525, 17)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(109, 36)
        Me.button1.TabIndex = 3
        Me.button1.Text = "Advanced Setting..."
        Me.button1.UseVisualStyleBackColor = True
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 60)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(666, 343)
        Me.gcMultiRow1.TabIndex = 4
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'ShortcutKeysUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows how to customize shortcut keys,Click the button to open shortcut key editor."
        Me.Name = "ShortcutKeysUserControl"
        Me.Title = "Shortcut Keys"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents downRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents defaultButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents leftRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents upRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents rightRadioButton As System.Windows.Forms.RadioButton
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private panel1 As System.Windows.Forms.Panel
    Friend WithEvents button1 As System.Windows.Forms.Button
End Class
End Namespace
