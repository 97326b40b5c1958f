Namespace Demo2008.Demo.Data
Partial Class AddOrRemoveColumnUserControl
    Inherits DemoBaseUserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
    Private Sub InitializeComponent()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.removeButton = New System.Windows.Forms.Button
        Me.addButton = New System.Windows.Forms.Button
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        Me.panelMain.Controls.Add(Me.groupBox1)
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 60)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(666, 343)
        Me.gcMultiRow1.TabIndex = 2
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.removeButton)
        Me.groupBox1.Controls.Add(Me.addButton)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 3
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Add or Remove Column"
        '
        'removeButton
        '
        Me.removeButton.AutoSize = True
        Me.removeButton.Location = New System.Drawing.Point(170, 22)
        Me.removeButton.Name = "removeButton"
        Me.removeButton.Size = New System.Drawing.Size(143, 28)
        Me.removeButton.TabIndex = 0
        Me.removeButton.Text = "Remove Last Column"
        Me.removeButton.UseVisualStyleBackColor = True
        '
        'addButton
        '
        Me.addButton.AutoSize = True
        Me.addButton.Location = New System.Drawing.Point(26, 22)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(138, 28)
        Me.addButton.TabIndex = 0
        Me.addButton.Text = "Add a Column"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'AddOrRemoveColumnUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows changing template in unbound mode, and the value will not be lost when a ce" & _
            "ll's name in new template is same with the one's in the old template."
        Me.Name = "AddOrRemoveColumnUserControl"
        Me.Title = "Add or Remove Column"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents removeButton As System.Windows.Forms.Button
    Friend WithEvents addButton As System.Windows.Forms.Button

End Class
End Namespace
