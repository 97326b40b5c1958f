Namespace Demo2008.Demo.Appearance
Partial Class SkinUserControl
    Inherits DemoBaseUserControl

    Private groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents greenRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents cyanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents orangeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents purpleRadioButton As System.Windows.Forms.RadioButton
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private sampleDataSet As Demo2008.SampleDataSet
    Private EmployeesTableAdapter As Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter
    Private EmployeesBindingSource As System.Windows.Forms.BindingSource

    '<<userUserControl1はDispose実行Method>>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '<<userUserControl1は必要コードです>>
    Private components As System.ComponentModel.IContainer

    '<<注意 : 後述コードは<userUserControl1のデザイナで必要です>>
    'デザイナを使用して変更してください。Code Editorを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.greenRadioButton = New System.Windows.Forms.RadioButton
        Me.cyanRadioButton = New System.Windows.Forms.RadioButton
        Me.orangeRadioButton = New System.Windows.Forms.RadioButton
        Me.purpleRadioButton = New System.Windows.Forms.RadioButton
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.sampleDataSet = New Demo2008.SampleDataSet
        Me.EmployeesTableAdapter = New Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.groupBox1.Controls.Add(Me.greenRadioButton)
        Me.groupBox1.Controls.Add(Me.cyanRadioButton)
        Me.groupBox1.Controls.Add(Me.orangeRadioButton)
        Me.groupBox1.Controls.Add(Me.purpleRadioButton)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 1
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Skin settings"
        '
        'greenRadioButton
        '
        Me.greenRadioButton.AutoSize = True
        Me.greenRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.greenRadioButton.Location = New System.Drawing.Point(167, 24)
        Me.greenRadioButton.Name = "greenRadioButton"
        Me.greenRadioButton.Size = New System.Drawing.Size(38, 22)
        Me.greenRadioButton.TabIndex = 6
        Me.greenRadioButton.Text = "Green"
        Me.greenRadioButton.UseVisualStyleBackColor = False
        '
        'cyanRadioButton
        '
        Me.cyanRadioButton.AutoSize = True
        Me.cyanRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.cyanRadioButton.Location = New System.Drawing.Point(247, 24)
        Me.cyanRadioButton.Name = "cyanRadioButton"
        Me.cyanRadioButton.Size = New System.Drawing.Size(62, 22)
        Me.cyanRadioButton.TabIndex = 0
        Me.cyanRadioButton.TabStop = True
        Me.cyanRadioButton.Text = "Cyan"
        Me.cyanRadioButton.UseVisualStyleBackColor = False
        '
        'orangeRadioButton
        '
        Me.orangeRadioButton.AutoSize = True
        Me.orangeRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.orangeRadioButton.Location = New System.Drawing.Point(75, 24)
        Me.orangeRadioButton.Name = "orangeRadioButton"
        Me.orangeRadioButton.Size = New System.Drawing.Size(74, 22)
        Me.orangeRadioButton.TabIndex = 5
        Me.orangeRadioButton.Text = "Orange"
        Me.orangeRadioButton.UseVisualStyleBackColor = False
        '
        'purpleRadioButton
        '
        Me.purpleRadioButton.AutoSize = True
        Me.purpleRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.purpleRadioButton.Location = New System.Drawing.Point(19, 24)
        Me.purpleRadioButton.Name = "purpleRadioButton"
        Me.purpleRadioButton.Size = New System.Drawing.Size(38, 22)
        Me.purpleRadioButton.TabIndex = 4
        Me.purpleRadioButton.Text = "Purple"
        Me.purpleRadioButton.UseVisualStyleBackColor = False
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
        'sampleDataSet
        '
        Me.sampleDataSet.DataSetName = "SampleDataSet"
        Me.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.sampleDataSet
        '
        'SkinUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Switches the skin by NamedCellStyle."
        Me.Name = "SkinUserControl"
        Me.Title = "Skin"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
