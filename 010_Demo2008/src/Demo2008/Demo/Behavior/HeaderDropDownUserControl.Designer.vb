Namespace Demo2008.Demo.Behavior
Partial Class HeaderDropDownUserControl
    ''' <summary> 
    ''' 使用されているリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースが破棄される場合 true、破棄されない場合は false です。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (Not components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Windows フォーム デザイナで生成されたコード"

    ''' <summary> 
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSetInstance = New Demo2008.SampleDataSet()
        Me.EmployeesTableAdapter = New Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        CType(Me.sampleDataSetInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'sampleDataSetInstance
        '
        Me.sampleDataSetInstance.DataSetName = "SampleDataSet"
        Me.sampleDataSetInstance.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.sampleDataSetInstance
        '
        'FilterUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows the standard filter items and some customized ones in DropDownList."
        Me.Name = "FilterUserControl"
        Me.Title = "Filtering"
        Me.panelMain.ResumeLayout(False)
        CType(Me.sampleDataSetInstance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    Private components As System.ComponentModel.IContainer = Nothing

    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private sampleDataSetInstance As SampleDataSet
    Private EmployeesTableAdapter As Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter
    Private EmployeesBindingSource As BindingSource
End Class
End Namespace
