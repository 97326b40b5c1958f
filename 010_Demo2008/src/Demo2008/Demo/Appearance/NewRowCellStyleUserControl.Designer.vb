Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
Partial Class NewRowCellStyleUserControl
    ''' <summary> 
    ''' 必要なデザイナー変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary> 
    ''' 使用されているすべてのリソースをクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary> 
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    ''' コード エディターで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSet = New Demo2008.SampleDataSet()
        Me.CombinationsTableAdapter = New Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter()
        Me.CombinationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.gcMultiRow1.Size = New System.Drawing.Size(666, 403)
        Me.gcMultiRow1.TabIndex = 0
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
        'NewRowCellStyleUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Displays new row in different style from other rows."
        Me.Name = "NewRowCellStyleUserControl"
        Me.Title = "New Row Cell Style"
        Me.panelMain.ResumeLayout(False)
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private gcMultiRow1 As GcMultiRow
    Private sampleDataSet As Demo2008.SampleDataSet
    Private CombinationsTableAdapter As Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter
    Private CombinationsBindingSource As BindingSource
End Class
End Namespace
