' Loads the denpyo template into the grid and scrolls it by pixels rather than by whole rows.
Namespace Demo2008.Demo.Layout
#If Not Samples_For_User Then
''' <summary>
''' Displays one denpyo template.
''' </summary>
#End If
Public Class DenpyoUserControl

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    Private Sub DenpyoUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gcMultiRow1.Template = New DenpyoTemplate
        ' Pixel mode lets the view stop partway through a tall multi-row record.
        gcMultiRow1.ScrollMode = GrapeCity.Win.MultiRow.ScrollMode.Pixel
    End Sub
End Class
End Namespace
