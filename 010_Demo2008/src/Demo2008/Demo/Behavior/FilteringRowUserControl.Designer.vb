Namespace Demo2008.Demo.Behavior
	Partial Class FilteringRowUserControl
	#Region " Windows フォーム デザイナで生成されたコード "

		''' <summary>
		''' デザイナ サポートに必要なメソッドです。
		''' このメソッドの内容をコード エディタで変更しないでください。
		''' </summary>
		Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container()
			Me.sampleDataSet = New SampleDataSet()
			Me.MailsTableAdapter = New Demo2008.SampleDataSetTableAdapters.MailsTableAdapter()
			Me.MailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
			Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
			Me.panelMain.SuspendLayout()
			CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.MailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.SuspendLayout()
			' 
			' panelMain
			' 
			Me.panelMain.Controls.Add(Me.gcMultiRow1)
			' 
			' sampleDataSet
			' 
			Me.sampleDataSet.DataSetName = "SampleDataSet"
			Me.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
			' 
			' MailsTableAdapter
			' 
			Me.MailsTableAdapter.ClearBeforeFill = True
			' 
			' MailsBindingSource
			' 
			Me.MailsBindingSource.DataMember = "Mails"
			Me.MailsBindingSource.DataSource = Me.sampleDataSet
			' 
			' gcMultiRow1
			' 
			Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
			Me.gcMultiRow1.Location = New System.Drawing.Point(0, 0)
			Me.gcMultiRow1.Name = "gcMultiRow1"
			Me.gcMultiRow1.Size = New System.Drawing.Size(666, 403)
			Me.gcMultiRow1.TabIndex = 0
			Me.gcMultiRow1.Text = "gcMultiRow1"
			' 
			' FilteringRowUserControl
			' 
			Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0F, 13.0F)
			Me.Description = "Shows the filtering cell in filter row. Users can customize IFilteringCell to do specified logic.This demo customized 3 FilteringCells, including FilteringCheckBoxCell, FilteringPRIComboBoxCell and FilteringDateTimeComboBoxCell."
			Me.Name = "FilteringRowUserControl"
			Me.Title = "Filtering Row"
			Me.panelMain.ResumeLayout(False)
			CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
			CType(Me.MailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
			Me.ResumeLayout(False)

		End Sub
		Private components As System.ComponentModel.IContainer = Nothing
		Private sampleDataSet As SampleDataSet
		Private MailsTableAdapter As Demo2008.SampleDataSetTableAdapters.MailsTableAdapter
		Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
		Private MailsBindingSource As System.Windows.Forms.BindingSource

		''' <summary>
		''' 使用されているリソースに後処理を実行します。
		''' </summary>
		Protected Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
			MyBase.Dispose(disposing)
		End Sub

	#End Region
	End Class
End Namespace
