' Shows the Combinations table in a MultiRow grid using ZoomTemplate, with a track bar that sets
' the grid's zoom. On load the track bar is set to 30 and its Scroll handler is called directly,
' so the zoom and the percentage label start in sync. The label also follows ZoomFactorChanged, so
' zoom changes made in the grid itself appear there too.
Namespace Demo2008.Demo.Layout
Partial Public Class ZoomUserControl
    Inherits DemoBaseUserControl

    Public Sub New()
        '  この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    Private Sub ZoomUserControl_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.gcMultiRow1.Template = New ZoomTemplate()
        Me.gcMultiRow1.DataSource = Me.CombinationsBindingSource

        Me.trackBar1.Value = 30
        Me.trackBar1_Scroll(Me.trackBar1, EventArgs.Empty)
        '' このコード行はデータを 'SampleDataSet.Combinations' テーブルに読み込みます。必要に応じて、移動または削除をしてください。
        Me.CombinationsTableAdapter.Fill(Me.sampleDataSet.Combinations)

    End Sub
    Private Sub trackBar1_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles trackBar1.Scroll
        ' Values below 20 give 10% plus 4.5% per step, so 19 gives 95.5%. Values of 20 and above
        ' give 100% plus 15% per step, so the starting value of 30 gives 250%.
        If Me.trackBar1.Value >= 20 Then
            Me.gcMultiRow1.ZoomFactor = 1.0F + 0.15F * (Me.trackBar1.Value - 20)
        Else
            Me.gcMultiRow1.ZoomFactor = 0.1F + 0.045F * Me.trackBar1.Value
        End If
        Me.label1.Text = Me.gcMultiRow1.ZoomFactor.ToString("#0%")
        Me.label1.Refresh()
    End Sub

    Private Sub gcMultiRow1_ZoomFactorChanged(sender As Object, e As EventArgs) Handles gcMultiRow1.ZoomFactorChanged
        Me.label1.Text = Me.gcMultiRow1.ZoomFactor.ToString("#0%")
        Me.label1.Refresh()
    End Sub
End Class
End Namespace
