Namespace Demo2008.Demo.Behavior
Partial Class SortUserControl
    Inherits DemoBaseUserControl

    Private components As System.ComponentModel.IContainer = Nothing

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(disposing)

    End Sub

    Private sampleDataSet As Demo2008.SampleDataSet
    Private CompanyTableAdapter As Demo2008.SampleDataSetTableAdapters.CompanyTableAdapter
    Private CompanyBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.sampleDataSet = New Demo2008.SampleDataSet
        Me.CompanyTableAdapter = New Demo2008.SampleDataSetTableAdapters.CompanyTableAdapter
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.sampleDataSet
        '
        'SortUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows the standard sort behavior and customized sort behaviors."
        Me.Name = "SortUserControl"
        Me.Title = "Sorting"
        Me.panelMain.ResumeLayout(False)
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
