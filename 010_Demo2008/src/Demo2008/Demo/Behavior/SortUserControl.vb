' Shows company rows in a GcMultiRow grid through SortTemplate and demonstrates three ways to sort
' from the column header. The Load handler makes the CompanyNo header sort automatically and makes
' the ZipCode header sort automatically too, with the SortCompare handler ranking those rows by
' background alpha. It leaves the CompanyName header programmatic, so CellClick sorts it with
' MyCompare by rendered text width. DataBindingComplete gives every ZipCode cell a random shade
' after a reset, and that shade is what the color sort compares.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
Public Class SortUserControl

    ''' <summary>
    ''' 背景色を記録する配列
    ''' </summary>
    Private colors() As Color = New Color() _
        {Color.FromArgb(0, Color.Black), _
        Color.FromArgb(40, Color.Black), _
        Color.FromArgb(80, Color.Black), _
        Color.FromArgb(120, Color.Black), _
        Color.FromArgb(160, Color.Black)}

    Public Sub New()

        InitializeComponent()

    End Sub

    Private Sub SortUserControl_Load(ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles Me.Load

        Dim t As Template = New SortTemplate
        Dim ch As ColumnHeaderCell

        ' The names looked up here must match the Name strings set in SortTemplate.
        ch = TryCast(t.ColumnHeaders(0).Cells("defaultSortColumnHeaderCell"), _
            ColumnHeaderCell)
        ch.SelectionMode = MultiRowSelectionMode.Row
        ch.SortMode = SortMode.Automatic
        ' Clicking this header sorts on the CompanyNo cell; CellClick clears this header's glyph
        ' when the text-length sort runs.
        ch.SortCellName = "CompanyNo"

        Dim ch2 As ColumnHeaderCell
        ch2 = TryCast(t.ColumnHeaders(0).Cells("stringLengthSortColumnHeaderCell"), _
            ColumnHeaderCell)
        ch2.SelectionMode = MultiRowSelectionMode.Row
        ' Programmatic mode leaves the sorting on click to CellClick, which also keeps this
        ' header's glyph.
        ch2.SortMode = SortMode.Programmatic

        Dim ch3 As ColumnHeaderCell
        ch3 = TryCast(t.ColumnHeaders(0).Cells("colorSortColumnHeaderCell"), _
            ColumnHeaderCell)
        ch3.SelectionMode = MultiRowSelectionMode.Row
        ch3.SortMode = SortMode.Automatic

        ' The automatic sort targets ZipCode, but SortCompare replaces the comparison for cell
        ' index 3 with a background-alpha comparison.
        ch3.SortCellName = "ZipCode"

        Me.gcMultiRow1.Template = t

        Me.gcMultiRow1.DataSource = CompanyBindingSource

        '行追加を無効にします
        Me.gcMultiRow1.AllowUserToAddRows = False

        ' Fill runs after the data source is set, so the rows reach the grid through the binding;
        ' DataBindingComplete colors ZipCode only when the change type is Reset.
        Me.CompanyTableAdapter.Fill(Me.sampleDataSet.Company)

    End Sub

    Private Sub gcMultiRow1_CellClick(ByVal sender As Object, _
            ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) _
            Handles gcMultiRow1.CellClick

        '文字列幅でソートする列ヘッダー セルであればソートする
        If e.Scope = CellScope.ColumnHeader Then
            ' The header is matched by name, so only a click on stringLengthSortColumnHeaderCell
            ' leads to the custom sort.
            If Me.gcMultiRow1.ColumnHeaders(e.SectionIndex).Cells(e.CellIndex) _
                    .Name = "stringLengthSortColumnHeaderCell" Then

                '他の列ヘッダー セルのソート グリフをクリアする
                TryCast(Me.gcMultiRow1.ColumnHeaders(0).Item("defaultSortColumnHeaderCell"), _
                        ColumnHeaderCell).SortGlyphDirection = SortOrder.None
                TryCast(Me.gcMultiRow1.ColumnHeaders(0).Item("colorSortColumnHeaderCell"), _
                        ColumnHeaderCell).SortGlyphDirection = SortOrder.None

                Dim header As ColumnHeaderCell = TryCast(Me.gcMultiRow1.ColumnHeaders(e.SectionIndex). _
                        Cells(e.CellIndex), ColumnHeaderCell)

                ' The header's own glyph holds the sort state: Ascending flips to Descending,
                ' while None or Descending starts Ascending, so the first click sorts
                ' narrowest-first. Each branch passes a fresh MyCompare built with the grid's
                ' Font.
                If header.SortGlyphDirection = SortOrder.Ascending Then
                    Me.gcMultiRow1.Sort(New SortItem() _
                            {New SortItem("CompanyName", SortOrder.Descending, New _
                            MyCompare(Me.gcMultiRow1.Font))})
                    header.SortGlyphDirection = SortOrder.Descending
                Else
                    Me.gcMultiRow1.Sort(New SortItem() _
                            {New SortItem("CompanyName", SortOrder.Ascending, New _
                            MyCompare(Me.gcMultiRow1.Font))})
                    header.SortGlyphDirection = SortOrder.Ascending
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 行の背景色比較でソートさせる
    ''' </summary>
    Private Sub gcMultiRow1_SortCompare(ByVal sender As Object, _
            ByVal e As GrapeCity.Win.MultiRow.SortCompareEventArgs) _
            Handles gcMultiRow1.SortCompare

        ' Index 3 is the ZipCode cell by its position in SortTemplate's row; for other cells
        ' Handled is left unset here.
        If e.CellIndex = 3 Then

            Dim color1, color2 As Color

            color1 = Me.gcMultiRow1(e.RowIndex1, e.CellIndex).InheritedStyle.BackColor

            color2 = Me.gcMultiRow1(e.RowIndex2, e.CellIndex).InheritedStyle.BackColor

            ' The shades share Black's RGB, so only alpha matters; for example, 40 against 120
            ' gives a negative result, and the fainter row comes first in ascending order.
            e.SortResult = color1.A.CompareTo(color2.A)

            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' データバインディングが完了したときの処理
    ''' </summary>
    Private Sub gcMultiRow1_DataBindingComplete(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.MultiRowBindingCompleteEventArgs) Handles gcMultiRow1.DataBindingComplete

        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
            'この例では, 郵便番号セルの背景色にランダムに色を付けます. 

            Dim randColor As Random = New Random

            ' Random.Next(5) yields 0 through 4, matching the five entries of colors, and a new
            ' Random on each reset gives the rows new shades.
            For k As Integer = 0 To Me.gcMultiRow1.RowCount - 1
                '背景色を記録する配列から色を選ぶ
                Dim colorSelect As Integer = randColor.Next(5)

                '郵便番号セルの背景色を設定する
                Me.gcMultiRow1(k, 3).Style.BackColor = colors(colorSelect)
            Next
        End If

    End Sub

#Region "事前定義比較オブジェクト"

    ''' <summary>
    ''' カスタム ソートのための比較オブジェクト
    ''' </summary>
    Private Class MyCompare
        Implements System.Collections.IComparer

        '必要となるインスタンス
        ''' <summary>
        ''' 比較オブジェクト初期化のための引数として渡された, テキストを表示する際に使用するフォント情報
        ''' </summary>
        Private _font As System.Drawing.Font

        ''' <summary>
        ''' 毎回新しい比較オブジェクトを初期化する
        ''' </summary>
        ''' <param name="font">テキストを表示する際に使用するフォント</param>
        Public Sub New(ByVal font As Font)
            ' The font is only stored here; each Compare call measures both strings with it.
            _font = font
        End Sub

        ''' <summary>
        ''' ユーザーが実行する比較
        ''' </summary>
        ''' <param name="x">行xのCellの値</param>
        ''' <param name="y">行yのCellの値</param>
        ''' <returns>行xのCellの値の表示幅が大きい場合, 1. 行xのCellの値と行yのCellの値の表示幅が同じ場合, 0. それ以外, -1.</returns>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare

            ' Nothing sorts after any value: two Nothings give 0, Nothing first gives 1 and
            ' Nothing second gives -1, so empty names end up at the bottom in ascending order.
            If (x Is Nothing) AndAlso (y Is Nothing) Then
                Return 0
            End If

            If (x Is Nothing) Then
                Return 1
            End If

            If (y Is Nothing) Then
                Return -1
            End If

            '各文字列幅のピクセル数を返す
            Dim pxLength1 As Single = System.Windows.Forms.TextRenderer.MeasureText(x.ToString, _font).Width
            ' MeasureText returns whole-pixel sizes, so strings of equal pixel width, for example
            ' 120 and 120, compare equal whatever their text.
            Dim pxLength2 As Single = System.Windows.Forms.TextRenderer.MeasureText(y.ToString, _font).Width

            ' 文字列幅の長い方をより大きい値とする
            If pxLength1 = pxLength2 Then
                Return 0
            End If

            ' The wider rendered string compares greater, so rendered width rather than character
            ' count decides the order; a short string of wide characters can sort after a longer
            ' narrow one.
            If (pxLength1 > pxLength2) Then
                Return 1
            Else
                Return -1
            End If

        End Function

    End Class

#End Region

End Class
End Namespace
