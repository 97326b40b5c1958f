Namespace Demo2008.Demo.Behavior
Partial Class ValidationUserControl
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
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.editedFormattedValueChanged = New System.Windows.Forms.CheckBox()
        Me.cancelRow = New System.Windows.Forms.CheckBox()
        Me.cancelEdit = New System.Windows.Forms.CheckBox()
        Me.endEdit = New System.Windows.Forms.CheckBox()
        Me.rowValidating = New System.Windows.Forms.CheckBox()
        Me.cellValidating = New System.Windows.Forms.CheckBox()
        Me.button1 = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.focusProcess = New System.Windows.Forms.CheckBox()
        Me.tipNotify = New System.Windows.Forms.CheckBox()
        Me.soundNotify = New System.Windows.Forms.CheckBox()
        Me.iconNotify = New System.Windows.Forms.CheckBox()
        Me.cellStyleNotify = New System.Windows.Forms.CheckBox()
        Me.lineNotify = New System.Windows.Forms.CheckBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.panelMain.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.panel1)
        Me.panelMain.Controls.Add(Me.panel2)
        '
        'panel2
        '
        Me.panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel2.Controls.Add(Me.editedFormattedValueChanged)
        Me.panel2.Controls.Add(Me.cancelRow)
        Me.panel2.Controls.Add(Me.cancelEdit)
        Me.panel2.Controls.Add(Me.endEdit)
        Me.panel2.Controls.Add(Me.rowValidating)
        Me.panel2.Controls.Add(Me.cellValidating)
        Me.panel2.Controls.Add(Me.button1)
        Me.panel2.Controls.Add(Me.label1)
        Me.panel2.Controls.Add(Me.label2)
        Me.panel2.Controls.Add(Me.focusProcess)
        Me.panel2.Controls.Add(Me.tipNotify)
        Me.panel2.Controls.Add(Me.soundNotify)
        Me.panel2.Controls.Add(Me.iconNotify)
        Me.panel2.Controls.Add(Me.cellStyleNotify)
        Me.panel2.Controls.Add(Me.lineNotify)
        Me.panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.panel2.Location = New System.Drawing.Point(499, 0)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(167, 403)
        Me.panel2.TabIndex = 7
        '
        'editedFormattedValueChanged
        '
        Me.editedFormattedValueChanged.AutoSize = True
        Me.editedFormattedValueChanged.Checked = True
        Me.editedFormattedValueChanged.CheckState = System.Windows.Forms.CheckState.Checked
        Me.editedFormattedValueChanged.Location = New System.Drawing.Point(16, 153)
        Me.editedFormattedValueChanged.Name = "editedFormattedValueChanged"
        Me.editedFormattedValueChanged.Size = New System.Drawing.Size(123, 22)
        Me.editedFormattedValueChanged.TabIndex = 8
        Me.editedFormattedValueChanged.Text = "EditedFormattedValueChanged"
        Me.editedFormattedValueChanged.UseVisualStyleBackColor = True
        '
        'cancelRow
        '
        Me.cancelRow.AccessibleDescription = ""
        Me.cancelRow.AutoSize = True
        Me.cancelRow.Location = New System.Drawing.Point(16, 127)
        Me.cancelRow.Name = "cancelRow"
        Me.cancelRow.Size = New System.Drawing.Size(123, 22)
        Me.cancelRow.TabIndex = 7
        Me.cancelRow.Text = "RestoreValue"
        Me.cancelRow.UseVisualStyleBackColor = True
        '
        'cancelEdit
        '
        Me.cancelEdit.AccessibleDescription = ""
        Me.cancelEdit.AutoSize = True
        Me.cancelEdit.Location = New System.Drawing.Point(16, 103)
        Me.cancelEdit.Name = "cancelEdit"
        Me.cancelEdit.Size = New System.Drawing.Size(123, 22)
        Me.cancelEdit.TabIndex = 6
        Me.cancelEdit.Text = "CancelEdit"
        Me.cancelEdit.UseVisualStyleBackColor = True
        '
        'endEdit
        '
        Me.endEdit.AutoSize = True
        Me.endEdit.Location = New System.Drawing.Point(16, 77)
        Me.endEdit.Name = "endEdit"
        Me.endEdit.Size = New System.Drawing.Size(87, 22)
        Me.endEdit.TabIndex = 5
        Me.endEdit.Text = "EndEdit"
        Me.endEdit.UseVisualStyleBackColor = True
        '
        'rowValidating
        '
        Me.rowValidating.AutoSize = True
        Me.rowValidating.Location = New System.Drawing.Point(16, 51)
        Me.rowValidating.Name = "rowValidating"
        Me.rowValidating.Size = New System.Drawing.Size(75, 22)
        Me.rowValidating.TabIndex = 4
        Me.rowValidating.Text = "RowValidating"
        Me.rowValidating.UseVisualStyleBackColor = True
        '
        'cellValidating
        '
        Me.cellValidating.AutoSize = True
        Me.cellValidating.Checked = True
        Me.cellValidating.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cellValidating.Location = New System.Drawing.Point(16, 25)
        Me.cellValidating.Name = "cellValidating"
        Me.cellValidating.Size = New System.Drawing.Size(87, 22)
        Me.cellValidating.TabIndex = 3
        Me.cellValidating.Text = "CellValidating"
        Me.cellValidating.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(37, 361)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(92, 31)
        Me.button1.TabIndex = 16
        Me.button1.Text = "Apply"
        Me.button1.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.label1.Location = New System.Drawing.Point(6, 4)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(97, 18)
        Me.label1.TabIndex = 2
        Me.label1.Text = "Validate Reasons:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.label2.Location = New System.Drawing.Point(6, 181)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(97, 18)
        Me.label2.TabIndex = 9
        Me.label2.Text = "Validate Actions:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'focusProcess
        '
        Me.focusProcess.AutoSize = True
        Me.focusProcess.Location = New System.Drawing.Point(16, 335)
        Me.focusProcess.Name = "focusProcess"
        Me.focusProcess.Size = New System.Drawing.Size(111, 22)
        Me.focusProcess.TabIndex = 15
        Me.focusProcess.Text = "FocusProcess"
        Me.focusProcess.UseVisualStyleBackColor = True
        '
        'tipNotify
        '
        Me.tipNotify.AutoSize = True
        Me.tipNotify.Location = New System.Drawing.Point(16, 310)
        Me.tipNotify.Name = "tipNotify"
        Me.tipNotify.Size = New System.Drawing.Size(111, 22)
        Me.tipNotify.TabIndex = 14
        Me.tipNotify.Text = "TipNotify"
        Me.tipNotify.UseVisualStyleBackColor = True
        '
        'soundNotify
        '
        Me.soundNotify.Location = New System.Drawing.Point(16, 283)
        Me.soundNotify.Name = "soundNotify"
        Me.soundNotify.Size = New System.Drawing.Size(104, 24)
        Me.soundNotify.TabIndex = 13
        Me.soundNotify.Text = "SoundNotify"
        Me.soundNotify.UseVisualStyleBackColor = True
        '
        'iconNotify
        '
        Me.iconNotify.Location = New System.Drawing.Point(16, 229)
        Me.iconNotify.Name = "iconNotify"
        Me.iconNotify.Size = New System.Drawing.Size(104, 24)
        Me.iconNotify.TabIndex = 12
        Me.iconNotify.Text = "IconNotify"
        Me.iconNotify.UseVisualStyleBackColor = True
        '
        'cellStyleNotify
        '
        Me.cellStyleNotify.Location = New System.Drawing.Point(16, 256)
        Me.cellStyleNotify.Name = "cellStyleNotify"
        Me.cellStyleNotify.Size = New System.Drawing.Size(113, 24)
        Me.cellStyleNotify.TabIndex = 11
        Me.cellStyleNotify.Text = "CellStyleNotify"
        Me.cellStyleNotify.UseVisualStyleBackColor = True
        '
        'lineNotify
        '
        Me.lineNotify.Checked = True
        Me.lineNotify.CheckState = System.Windows.Forms.CheckState.Checked
        Me.lineNotify.Location = New System.Drawing.Point(16, 202)
        Me.lineNotify.Name = "lineNotify"
        Me.lineNotify.Size = New System.Drawing.Size(104, 24)
        Me.lineNotify.TabIndex = 10
        Me.lineNotify.Text = "LineNotify"
        Me.lineNotify.UseVisualStyleBackColor = True
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.gcMultiRow1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(499, 403)
        Me.panel1.TabIndex = 8
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 0)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(499, 403)
        Me.gcMultiRow1.TabIndex = 0
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'ValidationUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows the validation function, Users can specify the validating reason and anctio" & _
            "ns for validations."
        Me.Name = "ValidationUserControl"
        Me.Title = "Cell Validator"
        Me.panelMain.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents button1 As System.Windows.Forms.Button
    Private panel2 As System.Windows.Forms.Panel
    Private editedFormattedValueChanged As System.Windows.Forms.CheckBox
    Private cancelRow As System.Windows.Forms.CheckBox
    Private cancelEdit As System.Windows.Forms.CheckBox
    Private endEdit As System.Windows.Forms.CheckBox
    Private rowValidating As System.Windows.Forms.CheckBox
    Private cellValidating As System.Windows.Forms.CheckBox
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private focusProcess As System.Windows.Forms.CheckBox
    Private tipNotify As System.Windows.Forms.CheckBox
    Private soundNotify As System.Windows.Forms.CheckBox
    Private iconNotify As System.Windows.Forms.CheckBox
    Private cellStyleNotify As System.Windows.Forms.CheckBox
    Private lineNotify As System.Windows.Forms.CheckBox
    Private panel1 As System.Windows.Forms.Panel
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
End Class
End Namespace
