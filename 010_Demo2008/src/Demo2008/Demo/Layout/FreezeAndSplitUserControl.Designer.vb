Namespace Demo2008.Demo.Layout
Partial Class FreezeAndSplitUserControl
    Inherits DemoBaseUserControl

    'UserControl はコンポーネント クラスをオーバーライドして、コンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents button3 As System.Windows.Forms.Button
    Friend WithEvents button2 As System.Windows.Forms.Button
    Private sampleDataSet As SampleDataSet
    Private MailsTableAdapter As Demo2008.SampleDataSetTableAdapters.MailsTableAdapter
    Private MailsBindingSource As System.Windows.Forms.BindingSource
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.button4 = New System.Windows.Forms.Button
        Me.button1 = New System.Windows.Forms.Button
        Me.button3 = New System.Windows.Forms.Button
        Me.button2 = New System.Windows.Forms.Button
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.sampleDataSet = New SampleDataSet
        Me.MailsTableAdapter = New Demo2008.SampleDataSetTableAdapters.MailsTableAdapter
        Me.MailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        Me.panelMain.Controls.Add(Me.groupBox1)
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.button4)
        Me.groupBox1.Controls.Add(Me.button1)
        Me.groupBox1.Controls.Add(Me.button3)
        Me.groupBox1.Controls.Add(Me.button2)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 0
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Viewport Operations"
        '
        'button4
        '
        Me.button4.AutoSize = True
        Me.button4.Location = New System.Drawing.Point(482, 24)
        Me.button4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(138, 28)
        Me.button4.TabIndex = 3
        Me.button4.Text = "Freeze current cell"
        Me.button4.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.AutoSize = True
        Me.button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.button1.Location = New System.Drawing.Point(15, 24)
        Me.button1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(128, 28)
        Me.button1.TabIndex = 0
        Me.button1.Text = "Add a viewport"
        Me.button1.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.AutoSize = True
        Me.button3.Location = New System.Drawing.Point(305, 24)
        Me.button3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(171, 28)
        Me.button3.TabIndex = 2
        Me.button3.Text = "Remove a vertical split line"
        Me.button3.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.AutoSize = True
        Me.button2.Location = New System.Drawing.Point(149, 24)
        Me.button2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(150, 28)
        Me.button2.TabIndex = 1
        Me.button2.Text = "Remove a horizontal split line"
        Me.button2.UseVisualStyleBackColor = True
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 60)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(666, 343)
        Me.gcMultiRow1.TabIndex = 1
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'sampleDataSet
        '
        Me.sampleDataSet.DataSetName = "SampleDataSet"
        Me.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MailsTableAdapter
        '
        Me.MailsTableAdapter.ClearBeforeFill = True
        '
        'MailsBindingSource
        '
        Me.MailsBindingSource.DataMember = "Mails"
        Me.MailsBindingSource.DataSource = Me.sampleDataSet
        '
        'FreezeAndSplitUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Click button to add or remove split line, or change freeze line's position to cu" & _
            "rrent cell."
        Me.Name = "FreezeAndSplitUserControl"
        Me.Title = "Freeze and Split"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
