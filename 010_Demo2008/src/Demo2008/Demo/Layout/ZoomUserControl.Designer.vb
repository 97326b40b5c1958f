Namespace Demo2008.Demo.Layout
Partial Public Class ZoomUserControl
    Inherits DemoBaseUserControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.trackBar1 = New System.Windows.Forms.TrackBar()
        Me.label1 = New System.Windows.Forms.Label()
        Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.sampleDataSet = New Demo2008.SampleDataSet()
        Me.CombinationsTableAdapter = New Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter()
        Me.CombinationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.gcMultiRow1)
        Me.panelMain.Controls.Add(Me.groupBox1)
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.trackBar1)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupBox1.Location = New System.Drawing.Point(0, 0)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(666, 60)
        Me.groupBox1.TabIndex = 0
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Zoom Factor"
        '
        'trackBar1
        '
        Me.trackBar1.AutoSize = False
        Me.trackBar1.Location = New System.Drawing.Point(55, 21)
        Me.trackBar1.Maximum = 40
        Me.trackBar1.Name = "trackBar1"
        Me.trackBar1.Size = New System.Drawing.Size(228, 36)
        Me.trackBar1.TabIndex = 2
        Me.trackBar1.TickFrequency = 10
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(3, 21)
        Me.label1.Name = "label1"
        Me.label1.Padding = New System.Windows.Forms.Padding(5)
        Me.label1.Size = New System.Drawing.Size(52, 28)
        Me.label1.TabIndex = 1
        Me.label1.Text = "label1"
        '
        'gcMultiRow1
        '
        Me.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMultiRow1.Location = New System.Drawing.Point(0, 60)
        Me.gcMultiRow1.Name = "gcMultiRow1"
        Me.gcMultiRow1.Size = New System.Drawing.Size(666, 343)
        Me.gcMultiRow1.TabIndex = 1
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
        'ZoomUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Users can zoom a GcMultiRow by UI behaviors or code when GcMultiRow.AllowUserToZoom is true. In this demo,  you can drag the following track bar, or rotate the mouse wheel with Ctrl key pressed to change GcMultiRow's zoom factor."
        Me.Name = "ZoomUserControl"
        Me.Title = "Zoom"
        Me.panelMain.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sampleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents trackBar1 As System.Windows.Forms.TrackBar
    Private label1 As System.Windows.Forms.Label
    Friend WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private sampleDataSet As Demo2008.SampleDataSet
    Private CombinationsTableAdapter As Demo2008.SampleDataSetTableAdapters.CombinationsTableAdapter
    Private CombinationsBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
