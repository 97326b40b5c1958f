Namespace Demo2008.Demo.Behavior
	Partial Public Class EditingStateUserControl
		''' <summary>
		''' 必要なデザイナー変数です。
		''' </summary>
		Private components As System.ComponentModel.IContainer = Nothing

		''' <summary>
		''' 使用中のリソースをすべてクリーンアップします。
		''' </summary>
		''' <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
		Protected Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing AndAlso (Not components Is Nothing) Then
				components.Dispose()
			End If
			MyBase.Dispose(disposing)
		End Sub

		#Region "コンポーネント デザイナーで生成されたコード"

		''' <summary>
		''' デザイナー サポートに必要なメソッドです。このメソッドの内容を
		''' コード エディターで変更しないでください。
		''' </summary>
		Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container()
			Me.groupBox1 = New System.Windows.Forms.GroupBox()
			Me.button1 = New System.Windows.Forms.Button()
			Me.editOnkeystrokeOrShortcutkeyCheckBox = New System.Windows.Forms.RadioButton()
			Me.editProgrammaticallyCheckBox = New System.Windows.Forms.RadioButton()
			Me.editOnShortcutKeyCheckBox = New System.Windows.Forms.RadioButton()
			Me.editOnEnterCheckBox = New System.Windows.Forms.RadioButton()
			Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
			Me.sampleDataSet = New Global.Demo2008.SampleDataSet()
			Me.CombinationsTableAdapter = New Global.Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter()
			Me.CombinationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
			Me.panelMain.SuspendLayout()
			Me.groupBox1.SuspendLayout()
			CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.SuspendLayout()
			'
			'panelMain
			'
			Me.panelMain.Controls.Add(Me.gcMultiRow1)
			Me.panelMain.Controls.Add(Me.groupBox1)
			'
			'groupBox1
			'
			Me.groupBox1.Controls.Add(Me.button1)
			Me.groupBox1.Controls.Add(Me.editOnkeystrokeOrShortcutkeyCheckBox)
			Me.groupBox1.Controls.Add(Me.editProgrammaticallyCheckBox)
			Me.groupBox1.Controls.Add(Me.editOnShortcutKeyCheckBox)
			Me.groupBox1.Controls.Add(Me.editOnEnterCheckBox)
			Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
			Me.groupBox1.Location = New System.Drawing.Point(0, 0)
			Me.groupBox1.Name = "groupBox1"
			Me.groupBox1.Size = New System.Drawing.Size(666, 78)
			Me.groupBox1.TabIndex = 1
			Me.groupBox1.TabStop = False
			Me.groupBox1.Text = "Edit Mode Settings"
			'
			'button1
			'
			Me.button1.BackColor = System.Drawing.Color.Transparent
			Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.System
			Me.button1.Location = New System.Drawing.Point(477, 24)
			Me.button1.Name = "button1"
			Me.button1.Size = New System.Drawing.Size(149, 43)
			Me.button1.TabIndex = 4
			Me.button1.Text = "Click to invoke BeginEdit method"
			Me.button1.UseVisualStyleBackColor = False
			'
			'editOnkeystrokeOrShortcutkeyCheckBox
			'
			Me.editOnkeystrokeOrShortcutkeyCheckBox.AutoSize = True
			Me.editOnkeystrokeOrShortcutkeyCheckBox.BackColor = System.Drawing.Color.Transparent
			Me.editOnkeystrokeOrShortcutkeyCheckBox.Location = New System.Drawing.Point(249, 50)
			Me.editOnkeystrokeOrShortcutkeyCheckBox.Name = "editOnkeystrokeOrShortcutkeyCheckBox"
			Me.editOnkeystrokeOrShortcutkeyCheckBox.Size = New System.Drawing.Size(173, 17)
			Me.editOnkeystrokeOrShortcutkeyCheckBox.TabIndex = 1
			Me.editOnkeystrokeOrShortcutkeyCheckBox.Text = "EditOnKeystrokeOrShortcutKey"
			Me.editOnkeystrokeOrShortcutkeyCheckBox.UseVisualStyleBackColor = False
			'
			'editProgrammaticallyCheckBox
			'
			Me.editProgrammaticallyCheckBox.AutoSize = True
			Me.editProgrammaticallyCheckBox.BackColor = System.Drawing.Color.Transparent
			Me.editProgrammaticallyCheckBox.Location = New System.Drawing.Point(249, 24)
			Me.editProgrammaticallyCheckBox.Name = "editProgrammaticallyCheckBox"
			Me.editProgrammaticallyCheckBox.Size = New System.Drawing.Size(144, 17)
			Me.editProgrammaticallyCheckBox.TabIndex = 3
			Me.editProgrammaticallyCheckBox.Text = "Invoke BeginEdit method"
			Me.editProgrammaticallyCheckBox.UseVisualStyleBackColor = False
			'
			'editOnShortcutKeyCheckBox
			'
			Me.editOnShortcutKeyCheckBox.AutoSize = True
			Me.editOnShortcutKeyCheckBox.BackColor = System.Drawing.Color.Transparent
			Me.editOnShortcutKeyCheckBox.Location = New System.Drawing.Point(41, 50)
			Me.editOnShortcutKeyCheckBox.Name = "editOnShortcutKeyCheckBox"
			Me.editOnShortcutKeyCheckBox.Size = New System.Drawing.Size(115, 17)
			Me.editOnShortcutKeyCheckBox.TabIndex = 0
			Me.editOnShortcutKeyCheckBox.Text = "EditOnShortcutKey"
			Me.editOnShortcutKeyCheckBox.UseVisualStyleBackColor = False
			'
			'editOnEnterCheckBox
			'
			Me.editOnEnterCheckBox.AutoSize = True
			Me.editOnEnterCheckBox.BackColor = System.Drawing.Color.Transparent
			Me.editOnEnterCheckBox.Checked = True
			Me.editOnEnterCheckBox.Location = New System.Drawing.Point(41, 24)
			Me.editOnEnterCheckBox.Name = "editOnEnterCheckBox"
			Me.editOnEnterCheckBox.Size = New System.Drawing.Size(82, 17)
			Me.editOnEnterCheckBox.TabIndex = 2
			Me.editOnEnterCheckBox.TabStop = True
			Me.editOnEnterCheckBox.Text = "EditOnEnter"
			Me.editOnEnterCheckBox.UseVisualStyleBackColor = False
			'
			'gcMultiRow1
			'
			Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
			Me.gcMultiRow1.Location = New System.Drawing.Point(0, 78)
			Me.gcMultiRow1.Name = "gcMultiRow1"
			Me.gcMultiRow1.Size = New System.Drawing.Size(666, 325)
			Me.gcMultiRow1.TabIndex = 2
			Me.gcMultiRow1.Text = "gcMultiRow1"
			'
			'sampleDataSet
			'
			Me.sampleDataSet.DataSetName = "SampleDataSet"
			Me.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
			'
			'CombinationsTableAdapter
			'
			Me.CombinationsTableAdapter.ClearBeforeFill = True
			'
			'CombinationsBindingSource
			'
			Me.CombinationsBindingSource.DataMember = "Combinations"
			Me.CombinationsBindingSource.DataSource = Me.sampleDataSet
			'
			'EditingStateUserControl
			'
			Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
			Me.Description = "Shows different ways to enter editing status."
			Me.Name = "EditingStateUserControl"
			Me.Title = "Always in Editing State"
			Me.panelMain.ResumeLayout(False)
			Me.groupBox1.ResumeLayout(False)
			Me.groupBox1.PerformLayout()
			CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
			CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
			Me.ResumeLayout(False)

		End Sub
		#End Region
		Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
		Private groupBox1 As System.Windows.Forms.GroupBox
		Friend WithEvents button1 As System.Windows.Forms.Button
		Friend WithEvents editOnkeystrokeOrShortcutkeyCheckBox As System.Windows.Forms.RadioButton
		Friend WithEvents editProgrammaticallyCheckBox As System.Windows.Forms.RadioButton
		Friend WithEvents editOnShortcutKeyCheckBox As System.Windows.Forms.RadioButton
		Friend WithEvents editOnEnterCheckBox As System.Windows.Forms.RadioButton
		Private sampleDataSet As SampleDataSet
		Private CombinationsTableAdapter As SampleDataSetTableAdapters.CombinationsTableAdapter
		Private CombinationsBindingSource As System.Windows.Forms.BindingSource
	End Class
End Namespace
