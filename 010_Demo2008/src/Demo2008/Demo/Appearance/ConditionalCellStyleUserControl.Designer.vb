Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
Partial Class ConditionalCellStyleUserControl
    Inherits DemoBaseUserControl

    'UserControl overrides Dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.GreaterThanDateTime = New System.Windows.Forms.DateTimePicker()
        Me.label1 = New System.Windows.Forms.Label()
        Me.button2 = New System.Windows.Forms.Button()
        Me.LessThanDateTime = New System.Windows.Forms.DateTimePicker()
        Me.label2 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.colorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.sampleDataSet = New Demo2008.SampleDataSet()
        Me.EmployeesTableAdapter = New Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter()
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
        Me.groupBox1.Controls.Add(Me.panel2)
        Me.groupBox1.Controls.Add(Me.panel1)
        Me.groupBox1.Controls.Add(Me.GreaterThanDateTime)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Controls.Add(Me.button2)
        Me.groupBox1.Controls.Add(Me.LessThanDateTime)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.button1)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 1
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Condition based on EmployedDate"
        '
        'panel2
        '
        Me.panel2.BackColor = System.Drawing.Color.Cyan
        Me.panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel2.Location = New System.Drawing.Point(353, 26)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(50, 20)
        Me.panel2.TabIndex = 6
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.Yellow
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Location = New System.Drawing.Point(6, 26)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(50, 20)
        Me.panel1.TabIndex = 2
        '
        'GreaterThanDateTime
        '
        Me.GreaterThanDateTime.Location = New System.Drawing.Point(513, 27)
        Me.GreaterThanDateTime.Name = "GreaterThanDateTime"
        Me.GreaterThanDateTime.Size = New System.Drawing.Size(123, 20)
        Me.GreaterThanDateTime.TabIndex = 4
        Me.GreaterThanDateTime.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.Location = New System.Drawing.Point(88, 30)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(67, 13)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Color before:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button2
        '
        Me.button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button2.Location = New System.Drawing.Point(404, 26)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(25, 21)
        Me.button2.TabIndex = 7
        Me.button2.Text = "..."
        Me.button2.UseVisualStyleBackColor = True
        '
        'LessThanDateTime
        '
        Me.LessThanDateTime.Location = New System.Drawing.Point(164, 26)
        Me.LessThanDateTime.Name = "LessThanDateTime"
        Me.LessThanDateTime.Size = New System.Drawing.Size(123, 20)
        Me.LessThanDateTime.TabIndex = 0
        Me.LessThanDateTime.Value = New Date(1990, 12, 31, 0, 0, 0, 0)
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.BackColor = System.Drawing.Color.Transparent
        Me.label2.Location = New System.Drawing.Point(437, 32)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(58, 13)
        Me.label2.TabIndex = 5
        Me.label2.Text = "Color after:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'button1
        '
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button1.Location = New System.Drawing.Point(57, 26)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(23, 21)
        Me.button1.TabIndex = 3
        Me.button1.Text = "..."
        Me.button1.UseVisualStyleBackColor = True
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
        'ConditionalCellStyleUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Displays cells with different value in different backcolor."
        Me.Name = "ConditionalCellStyleUserControl"
        Me.Title = "Conditional Cell Style"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GreaterThanDateTime As DateTimePicker
    Private WithEvents button2 As Button
    Private WithEvents LessThanDateTime As DateTimePicker
    Private WithEvents button1 As Button
    Private gcMultiRow1 As GcMultiRow
    Private label1 As Label
    Private label2 As Label
    Private panel2 As Panel
    Private panel1 As Panel
    Private colorDialog1 As ColorDialog
    Private groupBox1 As GroupBox
    Private sampleDataSet As SampleDataSet
    Private EmployeesTableAdapter As SampleDataSetTableAdapters.EmployeesTableAdapter
    Private EmployeesBindingSource As BindingSource
End Class
End Namespace
