Namespace Demo2008.Demo.Appearance
Partial Class AlternationRowsUserControl
    ''' <summary> 
    ''' コンポーネントに使用されているすべてのリソースを解放します。
    ''' </summary> 
    ''' <param name="disposing">マネージ リソースを破棄する場合は true を指定し、破棄しない場合は false を指定します。</param> 
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary> 
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容を 
    ''' コード エディタで変更しないでください。
    ''' </summary> 
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.foreColorbutton = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.foreColorPanel = New System.Windows.Forms.Panel()
        Me.backColorButton = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.backColorPanel = New System.Windows.Forms.Panel()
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
        Me.groupBox1.Controls.Add(Me.foreColorbutton)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.foreColorPanel)
        Me.groupBox1.Controls.Add(Me.backColorButton)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Controls.Add(Me.backColorPanel)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 5
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Alternation Rows"
        '
        'foreColorbutton
        '
        Me.foreColorbutton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.foreColorbutton.Location = New System.Drawing.Point(342, 21)
        Me.foreColorbutton.Name = "foreColorbutton"
        Me.foreColorbutton.Size = New System.Drawing.Size(23, 21)
        Me.foreColorbutton.TabIndex = 4
        Me.foreColorbutton.Text = "..."
        Me.foreColorbutton.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.BackColor = System.Drawing.Color.Transparent
        Me.label2.Location = New System.Drawing.Point(201, 25)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(55, 13)
        Me.label2.TabIndex = 5
        Me.label2.Text = "ForeColor:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'foreColorPanel
        '
        Me.foreColorPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.foreColorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.foreColorPanel.Location = New System.Drawing.Point(262, 21)
        Me.foreColorPanel.Name = "foreColorPanel"
        Me.foreColorPanel.Size = New System.Drawing.Size(77, 20)
        Me.foreColorPanel.TabIndex = 6
        '
        'backColorButton
        '
        Me.backColorButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.backColorButton.Location = New System.Drawing.Point(151, 21)
        Me.backColorButton.Name = "backColorButton"
        Me.backColorButton.Size = New System.Drawing.Size(23, 21)
        Me.backColorButton.TabIndex = 1
        Me.backColorButton.Text = "..."
        Me.backColorButton.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.Location = New System.Drawing.Point(7, 25)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(59, 13)
        Me.label1.TabIndex = 2
        Me.label1.Text = "BackColor:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'backColorPanel
        '
        Me.backColorPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.backColorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.backColorPanel.Location = New System.Drawing.Point(72, 21)
        Me.backColorPanel.Name = "backColorPanel"
        Me.backColorPanel.Size = New System.Drawing.Size(77, 20)
        Me.backColorPanel.TabIndex = 3
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 60)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(666, 343)
        Me.gcMultiRow1.TabIndex = 6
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
        'AlternationRowsUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Displays different styles in odd and even rows."
        Me.Name = "AlternationRowsUserControl"
        Me.Title = "Alternating Rows"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer = Nothing

    Private groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents backColorButton As System.Windows.Forms.Button
    Private label1 As System.Windows.Forms.Label
    Private backColorPanel As System.Windows.Forms.Panel
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private colorDialog1 As System.Windows.Forms.ColorDialog
    Private sampleDataSet As SampleDataSet
    Private EmployeesTableAdapter As Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter
    Private EmployeesBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents foreColorbutton As System.Windows.Forms.Button
    Private label2 As System.Windows.Forms.Label
    Private foreColorPanel As System.Windows.Forms.Panel
End Class
End Namespace
