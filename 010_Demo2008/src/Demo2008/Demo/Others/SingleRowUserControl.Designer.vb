Namespace Demo2008.Demo.Others
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SingleRowUserControl
    Inherits DemoBaseUserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSet = New Demo2008.SampleDataSet()
        Me.EmployeesTableAdapter = New Demo2008.SampleDataSetTableAdapters.EmployeesTableAdapter()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.toolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.vScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.panelMain.SuspendLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toolStrip1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.panel1)
        Me.panelMain.Controls.Add(Me.vScrollBar1)
        Me.panelMain.Controls.Add(Me.toolStrip1)
        Me.panelMain.Location = New System.Drawing.Point(12, 101)
        Me.panelMain.Size = New System.Drawing.Size(666, 407)
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Location = New System.Drawing.Point(37, 6)
        Me.gcMultiRow1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(467, 257)
        Me.gcMultiRow1.TabIndex = 0
        Me.gcMultiRow1.TemplateScaleSize = New System.Drawing.SizeF(1.0!, 0.8333333!)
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
        'toolStrip1
        '
        Me.toolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripButton1, Me.toolStripButton2, Me.toolStripButton3, Me.toolStripButton4})
        Me.toolStrip1.Location = New System.Drawing.Point(0, 382)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(666, 25)
        Me.toolStrip1.TabIndex = 1
        Me.toolStrip1.Text = "toolStrip1"
        '
        'toolStripButton1
        '
        Me.toolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripButton1.Image = Global.My.Resources.Resources.toolStripButton1_Image
        Me.toolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton1.Name = "toolStripButton1"
        Me.toolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.toolStripButton1.Text = "First Page"
        '
        'toolStripButton2
        '
        Me.toolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripButton2.Image = Global.My.Resources.Resources.toolStripButton2_Image
        Me.toolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton2.Name = "toolStripButton2"
        Me.toolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.toolStripButton2.Text = "Previous"
        '
        'toolStripButton3
        '
        Me.toolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripButton3.Image = Global.My.Resources.Resources.toolStripButton3_Image
        Me.toolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton3.Name = "toolStripButton3"
        Me.toolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.toolStripButton3.Text = "Next"
        '
        'toolStripButton4
        '
        Me.toolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripButton4.Image = Global.My.Resources.Resources.toolStripButton4_Image
        Me.toolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton4.Name = "toolStripButton4"
        Me.toolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.toolStripButton4.Text = "Last Page"
        '
        'vScrollBar1
        '
        Me.vScrollBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.vScrollBar1.LargeChange = 1
        Me.vScrollBar1.Location = New System.Drawing.Point(649, 0)
        Me.vScrollBar1.Name = "vScrollBar1"
        Me.vScrollBar1.Size = New System.Drawing.Size(17, 382)
        Me.vScrollBar1.TabIndex = 2
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panel1.Controls.Add(Me.gcMultiRow1)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(649, 382)
        Me.panel1.TabIndex = 3
        '
        'SingleRowUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Displays one row per one page. looks like printing with setting 'PrintSettings.Pa" & _
            "gingMode=SingleRow'."
        Me.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Name = "SingleRowUserControl"
        Me.Padding = New System.Windows.Forms.Padding(12, 12, 12, 2)
        Me.Title = "Single Row"
        Me.panelMain.ResumeLayout(False)
        Me.panelMain.PerformLayout()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toolStrip1.ResumeLayout(False)
        Me.toolStrip1.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
#Region "データソース作成"
    Private sampleDataSet As Demo2008.SampleDataSet
    Private toolStrip1 As ToolStrip
    Private EmployeesTableAdapter As SampleDataSetTableAdapters.EmployeesTableAdapter
    Private EmployeesBindingSource As BindingSource
#End Region
    Friend WithEvents toolStripButton1 As ToolStripButton
    Friend WithEvents toolStripButton2 As ToolStripButton
    Friend WithEvents toolStripButton3 As ToolStripButton
    Friend WithEvents toolStripButton4 As ToolStripButton
    Friend WithEvents vScrollBar1 As VScrollBar
    Friend WithEvents panel1 As Panel

End Class
End Namespace
