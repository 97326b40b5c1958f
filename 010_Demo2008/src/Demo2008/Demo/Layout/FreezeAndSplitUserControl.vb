' Shows mail rows in a grid with the Office 2007 style template, and lets buttons change its
' viewports and frozen area. On load the grid is styled, bound, split at its centre and then
' filled. The buttons add a viewport, remove the first split in one direction, or freeze the grid
' at the current cell.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Layout
#If Not Samples_For_User Then
''' <summary>
''' Click button to add or remove split line, or change freeze line's position to current cell.
''' </summary>
#End If
Public Class FreezeAndSplitUserControl

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    Private Sub FreezeAndSplitUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gcMultiRow1.Template = New Demo.Appearance.Office2007StyleTemplate
        gcMultiRow1.DataSource = MailsBindingSource
        gcMultiRow1.AllowUserToAddRows = False
        gcMultiRow1.SplitStyle = New SplitStyle(Color.Silver, 4)

        ' If either split insertion throws, the catch adds a viewport at 0, 0 instead, so the grid
        ' still shows a second viewport.
        Try
            gcMultiRow1.InsertSplit(CInt(gcMultiRow1.Height / 2), Orientation.Horizontal)
            gcMultiRow1.InsertSplit(CInt(gcMultiRow1.Width / 2), Orientation.Vertical)
        Catch
            gcMultiRow1.AddViewport(0, 0)
        End Try

        MailsTableAdapter.Fill(Me.sampleDataSet.Mails)
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        gcMultiRow1.AddViewport(0, 0)
    End Sub

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        ' The split is removed only while more than one viewport exists in that direction, so the
        ' last viewport is never removed.
        If gcMultiRow1.GetVerticalViewportCount() > 1 Then
            gcMultiRow1.RemoveSplit(0, Orientation.Horizontal)
        End If
    End Sub

    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        If gcMultiRow1.GetHorizontalViewportCount() > 1 Then
            gcMultiRow1.RemoveSplit(0, Orientation.Vertical)
        End If
    End Sub

    Private Sub button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button4.Click
        Dim pos As CellPosition = gcMultiRow1.CurrentCellPosition
        ' Nothing is frozen when there is no current cell. The row index is used as a row count,
        ' so a current cell in row 3 freezes the three rows above it.
        If pos <> CellPosition.Empty Then
            gcMultiRow1.FreezeLeftCellIndex = pos.CellIndex
            gcMultiRow1.FreezeTopRowCount = pos.RowIndex
        End If
    End Sub
End Class
End Namespace
