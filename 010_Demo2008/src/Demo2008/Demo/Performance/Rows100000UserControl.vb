' On load, applies the 100,000-row template and fills the grid with generated data. A
' CreatingDataForm is shown while the DataTable is built, and the table is bound after that form
' is disposed.
Namespace Demo2008.Demo.Performance
Public Class Rows100000UserControl
    Inherits DemoBaseUserControl

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub Rows100000UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        gcMultiRow1.Template = New Rows100000Template()
        Me.InitializeData()
    End Sub

    Private Sub InitializeData()
        Using f As New CreatingDataForm()
            ' Centres the form over Me.Parent, which must not be Nothing; parent width 800 and
            ' form width 300 give x = 250.
            f.Location = Me.Parent.PointToScreen(New Point(CInt((Me.Parent.Width - f.Width) / 2), CInt((Me.Parent.Height - f.Height) / 2)))
            f.Show(Me.Parent)
            ' Lets the form paint before the blocking loop.
            Application.DoEvents()

            'Setting the data
            dataTable = New System.Data.DataTable
            dataTable.Columns.Add("Text1", GetType(String))
            dataTable.Columns.Add("Text2", GetType(String))
            dataTable.Columns.Add("Number", GetType(Integer))
            dataTable.Columns.Add("Date", GetType(Date))
            dataTable.Columns.Add("Boolean", GetType(Boolean))

            ' 0 To 99999 inclusive gives 100,000 rows.
            For n As Integer = 0 To 99999
                dataTable.Rows.Add(New Object() {"Text" & n.ToString, "Text" & n.ToString, n, Date.Now, True})
            Next
        End Using

        Application.DoEvents()
        gcMultiRow1.DataSource = dataTable
    End Sub

    Private dataTable As System.Data.DataTable

End Class
End Namespace
