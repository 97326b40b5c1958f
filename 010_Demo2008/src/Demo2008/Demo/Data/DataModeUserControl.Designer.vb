Namespace Demo2008.Demo.Data
Partial Class DataModeUserControl
    Inherits DemoBaseUserControl

    'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.gcMultiRowDatabinding = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.gcMultiRowUnbound = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.gcMultiRowVirtual = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSet = New SampleDataSet()
        Me.CombinationsTableAdapter = New Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter()
        Me.CombinationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.tabControl1)
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Controls.Add(Me.tabPage3)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Location = New System.Drawing.Point(0, 0)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(666, 403)
        Me.tabControl1.TabIndex = 0
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.gcMultiRowDatabinding)
        Me.tabPage1.Location = New System.Drawing.Point(4, 27)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(658, 372)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Data Binding"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'gcMultiRowDatabinding
        '
        Me.gcMultiRowDatabinding.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRowDatabinding.Location = New System.Drawing.Point(3, 3)
        Me.gcMultiRowDatabinding.Name = "gcMultiRowDatabinding"
        Me.gcMultiRowDatabinding.Size = New System.Drawing.Size(652, 366)
        Me.gcMultiRowDatabinding.TabIndex = 0
        Me.gcMultiRowDatabinding.Text = "gcMultiRow1"
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.gcMultiRowUnbound)
        Me.tabPage2.Location = New System.Drawing.Point(4, 27)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(658, 372)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "Unbound"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'gcMultiRowUnbound
        '
        Me.gcMultiRowUnbound.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRowUnbound.Location = New System.Drawing.Point(3, 3)
        Me.gcMultiRowUnbound.Name = "gcMultiRowUnbound"
        Me.gcMultiRowUnbound.Size = New System.Drawing.Size(652, 366)
        Me.gcMultiRowUnbound.TabIndex = 0
        Me.gcMultiRowUnbound.Text = "gcMultiRow1"
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.gcMultiRowVirtual)
        Me.tabPage3.Location = New System.Drawing.Point(4, 27)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Size = New System.Drawing.Size(658, 372)
        Me.tabPage3.TabIndex = 2
        Me.tabPage3.Text = "Virtual Mode"
        Me.tabPage3.UseVisualStyleBackColor = True
        '
        'gcMultiRowVirtual
        '
        Me.gcMultiRowVirtual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRowVirtual.Location = New System.Drawing.Point(0, 0)
        Me.gcMultiRowVirtual.Name = "gcMultiRowVirtual"
        Me.gcMultiRowVirtual.Size = New System.Drawing.Size(658, 372)
        Me.gcMultiRowVirtual.TabIndex = 0
        Me.gcMultiRowVirtual.Text = "gcMultiRow1"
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
        'DataModeUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Shows GcMultiRow’s Data Binding, Unbound and Virtual mode."
        Me.Name = "DataModeUserControl"
        Me.Title = "Data Mode"
        Me.panelMain.ResumeLayout(False)
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage2.ResumeLayout(False)
        Me.tabPage3.ResumeLayout(False)
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private tabControl1 As System.Windows.Forms.TabControl
    Private tabPage1 As System.Windows.Forms.TabPage
    Private tabPage2 As System.Windows.Forms.TabPage
    Private tabPage3 As System.Windows.Forms.TabPage
    Private sampleDataSet As SampleDataSet
    Private CombinationsTableAdapter As Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter
    Private CombinationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gcMultiRowDatabinding As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents gcMultiRowUnbound As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents gcMultiRowVirtual As GrapeCity.Win.MultiRow.GcMultiRow

End Class
End Namespace
