' Shows one employee record at a time in a MultiRow grid that is sized to exactly one row and
' centered in a panel. The grid's own scroll bars are hidden, so a separate vertical scroll bar
' and toolbar buttons handle navigation. Load sets the template, binds and fills the data, then
' sizes the grid, and panel resizes and zoom changes size it again. Data source, binding and
' row-count events keep the scroll bar range at 0 to RowCount-1. The two Scroll handlers keep the
' grid's current row and the bar's value in step.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Others

	Public Class SingleRowUserControl

		Public Sub New()

			'この呼び出しは、Windows フォーム デザイナで必要です。
			Me.InitializeComponent()

			'InitializeComponent() 呼び出しの後で初期化を追加します。

		End Sub

		Private Sub SingleRowUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

			' 1ページにデータ1行のためのテンプレートを指定します。
			Me.gcMultiRow1.Template = New SingleRowTemplate

			' マルチセレクトを無効にします。 
			Me.gcMultiRow1.MultiSelect = False

			' 行の追加を禁止します。
			Me.gcMultiRow1.AllowUserToAddRows = False

			' スクロールバーを非表示にします。ぴったんコントロールで表示します。
			Me.gcMultiRow1.ScrollBars = ScrollBars.None

			' データバインド
			Me.gcMultiRow1.DataSource = Me.EmployeesBindingSource

			Me.EmployeesTableAdapter.Fill(Me.SampleDataSet.Employees)
			' Sized after the fill: with no rows yet there is no row to size the grid to.
			Call UpDataGcMultiRowBounds()

		End Sub

		''' <summary>
		''' Sizes the grid to its first row, scaled by zoom plus a 4-pixel margin and clamped to the
		''' panel, then centers it. It does nothing when there is no template or no row.
		''' </summary>
		Private Sub UpDataGcMultiRowBounds()

			' ぴったんコントロールにテンプレートが表示されているかを調べます。

			If Me.gcMultiRow1.Template Is Nothing Then

				Return

			End If

			' データバインド数をチェック
			If Me.gcMultiRow1.Rows.Count < 1 Then

				Return

			End If

			Dim w As Integer = Me.gcMultiRow1.SectionWidth
			Dim h As Integer = Me.gcMultiRow1.Rows(0).Height

			' テンプレートのズームファクタを求めます。
			' ※ズームファクタ = 表示倍率
			w = CType(Math.Ceiling(w * Me.gcMultiRow1.ZoomFactor), Integer)
			' Ceiling rounds up so a fractional zoomed size is not cut off. For example, width 301
			' at zoom 1.5 gives 451.5, then 452, then 456 after the margin.
			h = CType(Math.Ceiling(h * Me.gcMultiRow1.ZoomFactor), Integer)

			' テンプレート拡大のためのマージンを加味します。
			w += 4
			h += 4
			' ぴったんコントロールの大きさを調節します。
			' ※ぴったんコントロールは常にテンプレートの大きさも同じです。
			' ※ぴったんコントロールからはみ出た部分にテンプレートは表示されません。
			If w > Me.panel1.Width Then
				w = Me.panel1.Width
			End If
			If h > Me.panel1.Height Then
				h = Me.panel1.Height
			End If
			Me.gcMultiRow1.Size = New Size(w, h)

			' ぴったんコントロールを「Panel」の中央に配置します。
			Dim x As Integer = CType((Me.panel1.Width - w) / 2, Integer)
			' "/" yields a Double and CType rounds it. For example, a panel 501 wide with w 456
			' gives 22.5, which becomes 22.
			Dim y As Integer = CType((Me.panel1.Height - h) / 2, Integer)
			If x < 0 Then
				x = 0
			End If
			If y < 0 Then
				y = 0
			End If
			Me.gcMultiRow1.Location = New Point(x, y)

		End Sub

		Private Sub gcMultiRow1_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles gcMultiRow1.Scroll

			' Only vertical scrolls are handled, and NewValue is taken as the new row index while
			' the current cell index is kept, so the column stays the same.
			If e.ScrollOrientation = ScrollOrientation.VerticalScroll Then

				' 縦スクロール
				Me.gcMultiRow1.CurrentCellPosition = New CellPosition(e.NewValue, Me.gcMultiRow1.CurrentCellPosition.CellIndex)
				' Mirrors the row onto the external bar, since the grid shows no scroll bars of
				' its own.
				Me.vScrollBar1.Value = e.NewValue

			End If

		End Sub

		Private Sub gcMultiRow1_ZoomFactorChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gcMultiRow1.ZoomFactorChanged

			' ぴったんコントロールを再設定します。
			Call UpDataGcMultiRowBounds()

		End Sub

		Private Sub panel1_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles panel1.Resize

			' ウィンドウが大きくなったり、小さくなったりしたとき
			' ぴったんコントロールを再設定します。
			Call UpDataGcMultiRowBounds()

		End Sub

		Private Sub gcMultiRow1_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gcMultiRow1.DataSourceChanged

			' A Maximum of RowCount-1 makes each bar value a row index: 10 rows give 0 to 9.
			Me.vScrollBar1.Maximum = Me.gcMultiRow1.RowCount - 1
			Me.vScrollBar1.Minimum = 0

		End Sub

		Private Sub gcMultiRow1_RowsAdded(ByVal sender As Object, ByVal e As RowsAddedEventArgs) Handles gcMultiRow1.RowsAdded

			Me.vScrollBar1.Maximum = Me.gcMultiRow1.RowCount - 1
			Me.vScrollBar1.Minimum = 0

		End Sub

		Private Sub gcMultiRow1_RowsRemoved(ByVal sender As Object, ByVal e As RowsRemovedEventArgs) Handles gcMultiRow1.RowsRemoved

			Me.vScrollBar1.Maximum = Me.gcMultiRow1.RowCount - 1
			Me.vScrollBar1.Minimum = 0

		End Sub

		Private Sub gcMultiRow1_DataBindingComplete(ByVal sender As Object, ByVal e As MultiRowBindingCompleteEventArgs) Handles gcMultiRow1.DataBindingComplete

			Me.vScrollBar1.Maximum = Me.gcMultiRow1.RowCount - 1
			Me.vScrollBar1.Minimum = 0

		End Sub

		Private Sub toolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton1.Click

			' With one row per page, the first page is the first record.
			ScrollActions.VerticalScrollToFirstPage.Execute(Me.gcMultiRow1)

		End Sub

		Private Sub toolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton2.Click

			ScrollActions.ScrollUp.Execute(Me.gcMultiRow1)

		End Sub

		Private Sub toolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton3.Click

			ScrollActions.ScrollDown.Execute(Me.gcMultiRow1)

		End Sub

		Private Sub toolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton4.Click

			ScrollActions.VerticalScrollToLastPage.Execute(Me.gcMultiRow1)

		End Sub

		Private Sub vScrollBar1_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles vScrollBar1.Scroll

			' Dragging the external bar makes its value, a row index, the current row, keeping the
			' same cell.
			Me.gcMultiRow1.CurrentCellPosition = New CellPosition(e.NewValue, Me.gcMultiRow1.CurrentCellPosition.CellIndex)

		End Sub

	End Class

End Namespace
