' Sets up a one-row MultiRow demo of cell borders and custom-drawn shapes. Load installs a
' BordersTemplate and freezes the grid at rowHeaderCell1. CellPainting draws a black outline in
' each of three named owner-draw cells. CellClick on experimentCell runs the Border editor
' declared for CellStyle and writes its result back into the template.
Imports GrapeCity.Win.MultiRow
Imports System.ComponentModel

Namespace Demo2008.Demo.Appearance
Public Class BordersUserControl
    Inherits DemoBaseUserControl
	Public Sub New()

		' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

	''' <summary>
	''' フォームの初期化を行ないます
	''' </summary>
	Private Sub BordersUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles MyBase.Load

		'テンプレートを作成
		gcMultiRow1.Template = New BordersTemplate

		gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
		' A thin transparent freeze line keeps the frozen edge from showing a visible divider.
		gcMultiRow1.FreezeLines = New FreezeLines(New Line(LineStyle.Thin, Color.Transparent))

		'項目の追加動作とデータの更新を出来なくする
		gcMultiRow1.AllowUserToAddRows = False

		'表示する行数
		gcMultiRow1.RowCount = 1

	End Sub

	''' <summary>
	''' オーナードローのセルに図形を描画します
	''' </summary>
	Private Sub OwnerDrawCell(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellPaintingEventArgs) Handles gcMultiRow1.CellPainting
		' Only row cells get shapes; header and footer scopes keep their default painting.
		If e.Scope = GrapeCity.Win.MultiRow.CellScope.Row Then
			' Taking 2 off the width and height keeps the right and bottom edge of the 1-pixel
			' stroke inside the cell bounds.
			Dim rectWidth As Integer = e.CellBounds.Width - 2
			Dim rectHeight As Integer = e.CellBounds.Height - 2
			Dim rect As New Rectangle(e.CellBounds.X, e.CellBounds.Y, rectWidth, rectHeight)
			If e.CellName = "ownerDrawCell1" Then
				' For a 30-pixel-high cell, rectHeight is 28 and arcX is rect.X + 14, the point
				' where the quarter arc meets the top edge.
				Dim arcX As Integer = rect.X + rectHeight / 2
				'パスを作成
				Dim path As New Drawing2D.GraphicsPath
				' The outline runs from the bottom-left up to mid-height, curves over to the top,
				' runs 50 pixels right, then slopes down to the bottom-right corner;
				' CloseAllFigures adds the bottom edge.
				path.AddLine(rect.X, rect.Bottom, rect.X, rect.Y + CInt(rectHeight / 2))
				path.AddArc(New Rectangle(rect.X, rect.Y, rectHeight, rectHeight), 180, 90)
				path.AddLine(arcX, rect.Y, arcX + 50, rect.Y)
				path.AddLine(arcX + 50, rect.Y, rect.Right, rect.Bottom)
				path.CloseAllFigures()

				'作成した図形を描画
				Using p As New Pen(Color.Black)
					' The smoothing mode is saved and restored so high-quality mode does not carry
					' over to other drawing done with this Graphics.
					Dim mode As Drawing2D.SmoothingMode = e.Graphics.SmoothingMode
					e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
					e.Graphics.DrawPath(p, path)
					e.Graphics.SmoothingMode = mode
				End Using
				path.Dispose()
			ElseIf e.CellName = "ownerDrawCell2" Then
				'パスを作成
				Dim path As New Drawing2D.GraphicsPath
				' The arc's box is twice the rect height, so a 180° sweep from the left draws only
				' the top half of the ellipse: a dome whose flat base, added by CloseAllFigures,
				' lies on the rect's bottom edge.
				path.AddArc(New Rectangle(rect.X, rect.Y, rectWidth, rectHeight * 2), 180, 180)

				path.CloseAllFigures()

				'作成した図形を描画
				Using p As New Pen(Color.Black)
					Dim mode As Drawing2D.SmoothingMode = e.Graphics.SmoothingMode
					e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
					e.Graphics.DrawPath(p, path)
					e.Graphics.SmoothingMode = mode
				End Using
				path.Dispose()
			ElseIf e.CellName = "ownerDrawCell3" Then
				Using p As New Pen(Color.Black)
					Dim mode As Drawing2D.SmoothingMode = e.Graphics.SmoothingMode
					e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
					' The ellipse is inscribed in the shrunken rect, touching all four of its
					' sides.
					e.Graphics.DrawEllipse(p, rect)
					e.Graphics.SmoothingMode = mode
				End Using
			End If
		End If

	End Sub
	''' <summary>
	''' セルをクリックしたときにDrawStyleエディタを起動します
	''' </summary>
    Private Sub CellClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles gcMultiRow1.CellClick
		If e.Scope = GrapeCity.Win.MultiRow.CellScope.Row Then
			If e.CellName = "experimentCell" Then
				' This is the editor declared for the Border property of CellStyle; TryCast leaves
				' drawer as Nothing if the editor is not a UITypeEditor.
				Dim editor = TypeDescriptor.GetProperties(GetType(CellStyle))("Border").GetEditor(GetType(System.Drawing.Design.UITypeEditor))
				Dim drawer = TryCast(editor, System.Drawing.Design.UITypeEditor)

				'現在の値を取得します。
				Dim border As BorderBase = Nothing
                ' The template's cell is edited, not the displayed row, so the new border applies
                ' to every row built from the template.
                Dim cell As Cell = gcMultiRow1.Template.Row.Cells("experimentCell")
                If cell IsNot Nothing Then
                    ' The result is kept only when the editor returns a BorderBase.
                    border = TryCast(drawer.EditValue(New NothingServiceProvider, cell.Style.Border), BorderBase)
                    '値が取得できる場合（設定しない場合は値を取得できません）
                    If border IsNot Nothing Then
                        '取得した値を保存します。
                        cell.Style.Border = border
                        '編集したテンプレートをレイアウトへ反映させます。
                        gcMultiRow1.Template = gcMultiRow1.Template
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Answers every service request with Nothing, so the editor gets no host services from this
    ''' call.
    ''' </summary>
    Private Class NothingServiceProvider
        Implements IServiceProvider

        Public Function GetService(ByVal serviceType As Type) As Object Implements System.IServiceProvider.GetService
            Return Nothing
        End Function
    End Class
End Class
End Namespace
