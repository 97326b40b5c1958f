Namespace Demo2008.Demo.Appearance
Partial Class BordersUserControl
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
		Me.gcMultiRow1 = New GrapeCity.Win.MultiRow.GcMultiRow()
		Me.panelMain.SuspendLayout()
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
		'BordersUserControl
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.Description = "Displays Normal border, 3D border, Rounded border and Ownerdraw border."
		Me.Name = "BordersUserControl"
		Me.Title = "Cell Borders"
		Me.panelMain.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Private WithEvents gcMultiRow1 As GrapeCity.Win.MultiRow.GcMultiRow
End Class
End Namespace
