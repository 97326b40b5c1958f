' Shows mail records in a MultiRow grid and paints chosen cells itself. On load the grid gets its
' template and data source, a frozen left area, and rows filled from the mails table adapter. For
' each painted cell, the CellPainting handler picks one of four routines by cell name: a silver
' marker behind the text, a box around the text, strikethrough, or a double underline. Every
' routine first paints the cell's own background and border. It then draws the text with a font
' scaled by the grid's zoom factor and disposes every font and pen it made.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
''' <summary>
''' OwnerDrawUserControl
''' </summary>
''' <remarks></remarks>
Public Partial Class OwnerDrawUserControl
    Inherits DemoBaseUserControl
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#Region "Load Data"
    Private Sub OwnerDrawUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The template is set before the data source, so the bound columns find the template's
        ' cells when rows are made.
        Me.gcMultiRow1.Template = New OwnerDrawTemplate()
        Me.gcMultiRow1.DataSource = Me.MailsBindingSource
        ' フリーズ行を設定します
        Me.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        ' The freeze line is a transparent double line, so the frozen split takes space but draws
        ' nothing visible.
        Me.gcMultiRow1.FreezeLines = New FreezeLines(New Line(LineStyle.Double, Color.Transparent))
        ' データの追加を禁止にします
        Me.gcMultiRow1.AllowUserToAddRows = False
        ' データを取得します
        Me.MailsTableAdapter.Fill(Me.sampleDataSet1.Mails)
    End Sub
#End Region

#Region "Event"

    ''' <summary>
    ''' A cell whose name matches no branch is left unhandled, so the grid paints it in its usual
    ''' way.
    ''' </summary>
    Private Sub gcMultiRow1_CellPainting(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellPaintingEventArgs) Handles gcMultiRow1.CellPainting
        ' セルとレイアウト名に一致したデータをセルに描画します
        If e.CellName = "textBoxCell1" OrElse e.CellName = "textBoxCell2" Then
            ' デフォルトのオーナードロー
            OwnerDrawMarker(e)
        ElseIf e.CellName = "textBoxCell3" OrElse e.CellName = "textBoxCell4" Then
            ' 周囲枠線の付いたオーナードロー
            OwnerDrawBox(e)
        ElseIf e.CellName = "dateTimePickerCell1" OrElse e.CellName = "dateTimePickerCell2" Then
            ' 打ち消し線付オーナードロー
            OwnerDrawStrikethrough(e)
        ElseIf e.CellName = "dateTimePickerCell3" Then
            ' 下線付オーナードロー
            OwnerDrawUnderLine(e)
        End If
    End Sub
#End Region

#Region "OwnerDraw"

    '''<summary>
    ''' Sample Ownerdraw1
    '''</summary>
    ''' <param name="e">The CellPaintingEventArgs instance containing the event data.</param>
    Private Sub OwnerDrawMarker(ByVal e As CellPaintingEventArgs)
        ' Setting Handled tells the grid this cell is painted here, so its own painting is
        ' skipped. That is why the background and border are drawn next by hand.
        e.Handled = True
        e.PaintBackground(e.CellBounds)
        ' The border rectangle moves one pixel up and left but ends at the same right and bottom
        ' edge: bounds (10,20,100,21) give (9,19,101,22).
        e.PaintBorder(New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1))

        ' 縮小率で変更したフォントサイズを利用する
        Dim cellFont As Font = ZoomFont(e.CellStyle.Font, e.ZoomFactor)

        ' Mono's TextRenderer draws no back colour, so the silver marker is filled under the text first.
        Dim markerSize As Size = TextRenderer.MeasureText(e.Value.ToString(), cellFont)
        ' The marker matches the measured text size and is centred with integer division: cell
        ' height 21, text height 15 gives a top of Y+3.
        e.Graphics.FillRectangle(Brushes.Silver, e.CellBounds.X, e.CellBounds.Y + (e.CellBounds.Height - markerSize.Height) \ 2, markerSize.Width, markerSize.Height)
        TextRenderer.DrawText(e.Graphics, e.Value.ToString(), cellFont, e.CellBounds, e.CellStyle.ForeColor, Color.Silver, TextFormatFlags.VerticalCenter Or TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.PreserveGraphicsTranslateTransform)
        cellFont.Dispose()

    End Sub

    '''<summary>
    ''' Sample Ownerdraw2
    '''</summary>
    ''' <param name="e">The CellPaintingEventArgs instance containing the event data.</param>
    Private Sub OwnerDrawBox(ByVal e As CellPaintingEventArgs)
        e.Handled = True
        e.PaintBackground(e.CellBounds)
        e.PaintBorder(New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1))

        ' 縮小率で変更したフォントサイズを利用する
        Dim cellFont As Font = ZoomFont(e.CellStyle.Font, e.ZoomFactor)

        ' The text is drawn first, then a box is drawn around its measured size.
        TextRenderer.DrawText(e.Graphics, e.Value.ToString(), cellFont, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.PreserveGraphicsTranslateTransform)

        Dim TextSize As SizeF = TextRenderer.MeasureText(e.Value.ToString(), cellFont)

        ' 描画用Penの作成
        Dim p As New Pen(Color.Black)

        Try
            'Rectangleのサイズを計算する
            Dim rectsize As New Size(CInt(TextSize.Width) + 1, CInt(TextSize.Height) + 1)

            '四角の左上座標を計算
            Dim rectloc As New Point(e.CellBounds.X, CInt(e.CellBounds.Y + (e.CellBounds.Height - rectsize.Height) / 2))

            'Rectangleを作成
            Dim rect As New Rectangle(rectloc, rectsize)

            '四角が表示範囲内に収まるように、位置を調整する
            rect.Intersect(e.CellBounds)

            '四角を描く
            e.Graphics.DrawRectangle(p, rect)
        Finally
            p.Dispose()
        End Try
        cellFont.Dispose()
    End Sub

    '''<summary>
    ''' Sample Ownerdraw3
    '''</summary>
    ''' <param name="e">The CellPaintingEventArgs instance containing the event data.</param>
    Private Sub OwnerDrawUnderLine(ByVal e As CellPaintingEventArgs)
        e.Handled = True
        e.PaintBackground(e.CellBounds)
        e.PaintBorder(New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1))

        ' 縮小率で変更したフォントサイズを利用する
        Dim cellFont As Font = ZoomFont(e.CellStyle.Font, e.ZoomFactor)

        TextRenderer.DrawText(e.Graphics, e.Value.ToString(), cellFont, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.PreserveGraphicsTranslateTransform)

        Dim TextSize As SizeF = TextRenderer.MeasureText(e.Value.ToString(), cellFont)

        '描画位置１
        Dim IntY As Integer = CInt(e.CellBounds.Y + CInt(e.CellBounds.Height + TextSize.Height) / 2)

        ' 描画用Penの作成
        Dim p As New Pen(e.CellStyle.ForeColor)

        Try
            '下線を描く
            e.Graphics.DrawLine(p, CSng(e.CellBounds.X), CSng(IntY), CSng((e.CellBounds.X + TextSize.Width)), CSng(IntY))
            '描画位置２
            IntY += 2
            ' The second line, 2 pixels lower, makes a double underline. Neither line is clipped
            ' to the cell width.
            e.Graphics.DrawLine(p, CSng(e.CellBounds.X), CSng(IntY), CSng((e.CellBounds.X + TextSize.Width)), CSng(IntY))
        Finally
            p.Dispose()
        End Try

        cellFont.Dispose()

    End Sub

    '''<summary>
    ''' Sample Ownerdraw4
    '''</summary>
    ''' <param name="e">The CellPaintingEventArgs instance containing the event data.</param>
    Private Sub OwnerDrawStrikethrough(ByVal e As CellPaintingEventArgs)
        e.Handled = True
        e.PaintBackground(e.CellBounds)
        e.PaintBorder(New Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1))

        ' 縮小率で変更したフォントサイズを利用する
        Dim cellFont As New Font(e.CellStyle.Font, FontStyle.Strikeout)
        ' The strikeout style is added before zooming, so ZoomFont carries it over. Both fonts are
        ' disposed afterwards.
        Dim zoomedFont As Font = ZoomFont(cellFont, e.ZoomFactor)

        ' Only this routine adds SingleLine, which keeps a date value on one line.
        TextRenderer.DrawText(e.Graphics, e.Value.ToString(), zoomedFont, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter Or TextFormatFlags.PreserveGraphicsClipping Or TextFormatFlags.PreserveGraphicsTranslateTransform)

        zoomedFont.Dispose()
        cellFont.Dispose()
    End Sub

    '''<summary>
    ''' 縮小率で変更したフォントサイズを返します
    '''</summary>
    Private Function ZoomFont(ByVal oldFont As Font, ByVal zoomFactor As Single) As Font
        ' Only the size changes, multiplied by the zoom: size 9 at factor 0.5 gives 4.5. The
        ' caller owns the new font and must dispose it, as each routine here does.
        Return New Font(oldFont.Name, oldFont.Size * zoomFactor, oldFont.Style, oldFont.Unit, oldFont.GdiCharSet, oldFont.GdiVerticalFont)
    End Function

#End Region
End Class
End Namespace
