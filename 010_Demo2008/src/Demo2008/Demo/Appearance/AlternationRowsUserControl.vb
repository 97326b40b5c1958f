' Sets up a multi-row grid with alternating row styling, binds it to the employee data, and fills
' that data when the control loads. Two colored panels hold the current alternating back and fore
' colors. The load step copies both panel colors into the grid. The two buttons share one color
' dialog and write each chosen color to both the matching panel and the grid.
Namespace Demo2008.Demo.Appearance
Public Partial Class AlternationRowsUserControl
    Inherits DemoBaseUserControl



#Region "イベントハンドラ"

    ''' --------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' --------------------------------------------
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' --------------------------------------------
    ''' <summary>
    ''' ユーザーコントロールロード時の処理
    ''' </summary>
    ''' <remarks>
    ''' データセットにもフィルを行います。
    ''' </remarks>
    ''' --------------------------------------------
    Private Sub AlternationRowsUserControl_Load( _
      ByVal sender As Object, _
      ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' The freeze setting below names a cell, so the template that supplies the grid's cells is
        ' assigned first.
        gcMultiRow1.Template = New AlternationRowsTemplate()
        gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        ' Frozen lines are drawn double but in a transparent color, so the freeze boundary is not
        ' visibly drawn.
        gcMultiRow1.FreezeLines = New GrapeCity.Win.MultiRow.FreezeLines(New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, Color.Transparent))
        gcMultiRow1.AllowUserToAddRows = False
        gcMultiRow1.DataSource = EmployeesBindingSource

        ' The initial alternating colors are read from the panels, so the panels and the grid
        ' agree before any button is pressed.
        gcMultiRow1.AlternatingRowsDefaultCellStyle.BackColor = backColorPanel.BackColor
        gcMultiRow1.AlternatingRowsDefaultCellStyle.ForeColor = foreColorPanel.BackColor

        ' The fill runs after binding, so the loaded employee rows reach the grid through the
        ' binding source.
        EmployeesTableAdapter.Fill(sampleDataSet.Employees)

    End Sub

    ''' --------------------------------------------
    ''' <summary>
    ''' 背景色の変更
    ''' </summary>
    ''' --------------------------------------------
    Private Sub backColorButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backColorButton.Click

        ' If the dialog is cancelled, both the panel and the grid keep their current color.
        If colorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            backColorPanel.BackColor = colorDialog1.Color

            gcMultiRow1.AlternatingRowsDefaultCellStyle.BackColor = colorDialog1.Color

        End If

    End Sub

    ''' --------------------------------------------
    ''' <summary>
    ''' 前景色の変更
    ''' </summary>
    ''' --------------------------------------------
    Private Sub foreColorbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles foreColorbutton.Click

        If colorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The fore color is kept as this panel's back color, which the load step reads.
            foreColorPanel.BackColor = colorDialog1.Color

            gcMultiRow1.AlternatingRowsDefaultCellStyle.ForeColor = colorDialog1.Color

        End If

    End Sub

#End Region

End Class
End Namespace
