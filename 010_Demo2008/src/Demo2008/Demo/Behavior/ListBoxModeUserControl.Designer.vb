Namespace Demo2008.Demo.Behavior
Partial Class ListBoxModeUserControl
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
    Private groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents listBoxCheckBox As System.Windows.Forms.RadioButton
    Friend WithEvents defaultCheckBox As System.Windows.Forms.RadioButton
    Friend WithEvents rowCheckBox As System.Windows.Forms.RadioButton
    Friend WithEvents displayCheckBox As System.Windows.Forms.RadioButton
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private sampleDataSet1 As SampleDataSet
    Private EmployeesTableAdapter As Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter
    Private EmployeesBindingSource As System.Windows.Forms.BindingSource

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.listBoxCheckBox = New System.Windows.Forms.RadioButton()
        Me.defaultCheckBox = New System.Windows.Forms.RadioButton()
        Me.rowCheckBox = New System.Windows.Forms.RadioButton()
        Me.displayCheckBox = New System.Windows.Forms.RadioButton()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSet1 = New SampleDataSet()
        Me.EmployeesTableAdapter = New Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.sampleDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        Me.panelMain.Controls.Add(Me.groupBox1)
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.listBoxCheckBox)
        Me.groupBox1.Controls.Add(Me.defaultCheckBox)
        Me.groupBox1.Controls.Add(Me.rowCheckBox)
        Me.groupBox1.Controls.Add(Me.displayCheckBox)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 1
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "View Mode"
        '
        'listBoxCheckBox
        '
        Me.listBoxCheckBox.AutoSize = True
        Me.listBoxCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.listBoxCheckBox.Checked = True
        Me.listBoxCheckBox.Location = New System.Drawing.Point(376, 24)
        Me.listBoxCheckBox.Name = "listBoxCheckBox"
        Me.listBoxCheckBox.Size = New System.Drawing.Size(158, 22)
        Me.listBoxCheckBox.TabIndex = 3
        Me.listBoxCheckBox.TabStop = True
        Me.listBoxCheckBox.Text = "ListBox Mode"
        Me.listBoxCheckBox.UseVisualStyleBackColor = False
        '
        'defaultCheckBox
        '
        Me.defaultCheckBox.AutoSize = True
        Me.defaultCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.defaultCheckBox.Location = New System.Drawing.Point(248, 24)
        Me.defaultCheckBox.Name = "defaultCheckBox"
        Me.defaultCheckBox.Size = New System.Drawing.Size(122, 22)
        Me.defaultCheckBox.TabIndex = 2
        Me.defaultCheckBox.Text = "Default Mode"
        Me.defaultCheckBox.UseVisualStyleBackColor = False
        '
        'rowCheckBox
        '
        Me.rowCheckBox.AutoSize = True
        Me.rowCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.rowCheckBox.Location = New System.Drawing.Point(156, 24)
        Me.rowCheckBox.Name = "rowCheckBox"
        Me.rowCheckBox.Size = New System.Drawing.Size(86, 22)
        Me.rowCheckBox.TabIndex = 1
        Me.rowCheckBox.Text = "Row Mode"
        Me.rowCheckBox.UseVisualStyleBackColor = False
        '
        'displayCheckBox
        '
        Me.displayCheckBox.AutoSize = True
        Me.displayCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.displayCheckBox.Location = New System.Drawing.Point(18, 24)
        Me.displayCheckBox.Name = "displayCheckBox"
        Me.displayCheckBox.Size = New System.Drawing.Size(132, 22)
        Me.displayCheckBox.TabIndex = 0
        Me.displayCheckBox.Text = "Display Mode"
        Me.displayCheckBox.UseVisualStyleBackColor = False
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
        'sampleDataSet1
        '
        Me.sampleDataSet1.DataSetName = "SampleDataSet"
        Me.sampleDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.sampleDataSet1
        '
        'ListBoxModeUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows different viewmode of GcMultiRow."
        Me.Name = "ListBoxModeUserControl"
        Me.Title = "View Mode"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.sampleDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
