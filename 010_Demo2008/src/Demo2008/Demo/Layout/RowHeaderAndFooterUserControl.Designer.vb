Namespace Demo2008.Demo.Layout
Partial Class RowHeaderAndFooterUserControl
    Inherits DemoBaseUserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.sampleDataSet1 = New Demo2008.SampleDataSet()
        Me.MailsTableAdapter = New Demo2008.SampleDataSetTableAdapters.MailsTableAdapter()
        Me.MailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelMain.SuspendLayout()
        CType(Me.sampleDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'sampleDataSet1
        '
        Me.sampleDataSet1.DataSetName = "SampleDataSet"
        Me.sampleDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MailsTableAdapter
        '
        Me.MailsTableAdapter.ClearBeforeFill = True
        '
        'MailsBindingSource
        '
        Me.MailsBindingSource.DataMember = "Mails"
        Me.MailsBindingSource.DataSource = Me.sampleDataSet1
        '
        'RowHeaderAndFooterUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Description = "Cells can be frozen, the frozen cells always stay still without being affected by" & _
            " scroll bar."
        Me.Name = "RowHeaderAndFooterUserControl"
        Me.Title = "Row Header and Footer"
        Me.panelMain.ResumeLayout(False)
        CType(Me.sampleDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
    Private sampleDataSet1 As Demo2008.SampleDataSet
    Private MailsTableAdapter As Demo2008.SampleDataSetTableAdapters.MailsTableAdapter
    Private MailsBindingSource As System.Windows.Forms.BindingSource

End Class
End Namespace
