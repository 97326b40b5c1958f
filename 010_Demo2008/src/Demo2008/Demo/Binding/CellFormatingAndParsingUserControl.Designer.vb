Imports Demo2008

Namespace Demo2008.Demo.Binding
Partial Class CellFormatingAndParsingUserControl
	Inherits DemoBaseUserControl

	'component から dispose する場合、override されます。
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
        Me.components = New System.ComponentModel.Container()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSet = New Demo2008.SampleDataSet()
        Me.UserTableAdapter = New Demo2008.SampleDataSetTableAdapters.UserTableAdapter()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 0)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(588, 471)
        Me.gcMultiRow1.TabIndex = 0
        Me.gcMultiRow1.Text = "gcMultiRow1"
        '
        'sampleDataSet
        '
        Me.sampleDataSet.DataSetName = "SampleDataSet"
        Me.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserTableAdapter
        '
        Me.UserTableAdapter.ClearBeforeFill = True
        '
        'UserBindingSource
        '
        Me.UserBindingSource.DataMember = "User"
        Me.UserBindingSource.DataSource = Me.sampleDataSet
        '
        'CellFormatingAndParsingUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Formats the displayed texts in CellFormatting event, and chages the stored value" & _
            "s in CellParsing event.In the following demo, all the 'Gender' columns display" & _
            " differently with bound to the same data source.。"
        Me.Name = "CellFormatingAndParsingUserControl"
        Me.Title = "Cell Formatting and Parsing"
        Me.panelMain.ResumeLayout(False)
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub
    Private WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private sampleDataSet As SampleDataSet
    Private UserTableAdapter As Demo2008.SampleDataSetTableAdapters.UserTableAdapter
    Private UserBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
