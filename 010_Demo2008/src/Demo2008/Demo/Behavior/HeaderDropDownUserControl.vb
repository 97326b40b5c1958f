' On load, a MultiRow grid gets a header drop-down template and the employee binding source,
' filter drop-downs go on its Company and EmployedDate header cells, and only then is the
' Employees table filled. The date drop-down offers show-all, a date-dialog filter and an auto
' filter whose value items come from the DropDownItemNeeded handler.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
Public Class HeaderDropDownUserControl
    Inherits DemoBaseUserControl

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub FilterUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gcMultiRow1.Template = New HeaderDropDownTemplate()
        gcMultiRow1.AllowUserToAddRows = False
        gcMultiRow1.DataSource = Me.EmployeesBindingSource

        Me.InitializeFilterItem()

        ' Data is loaded last, after the template, data source and header drop-downs are set.
        Me.EmployeesTableAdapter.Fill(Me.sampleDataSetInstance.Employees)
    End Sub

    Private Sub InitializeFilterItem()

        'ヘッダーのドロップダウンリストを生成
        Dim companyRC As ColumnHeaderCell = TryCast(Me.gcMultiRow1.ColumnHeaders(0)("Company"), ColumnHeaderCell)
        companyRC.DropDownList = New HeaderDropDownList("_Company", True, True)

        Dim dateRC As ColumnHeaderCell = TryCast(Me.gcMultiRow1.ColumnHeaders(0)("EmployedDate"), ColumnHeaderCell)
        ' Company uses the short constructor, while the date list is built item by item so
        ' separators and custom items can be ordered.
        Dim ddlDate As New HeaderDropDownList()
        ' _の後ろにバインドしている列名を指定する
        ddlDate.CellName = "_EmployedDate"
        ddlDate.DropDownWidth = 180
        ddlDate.Items.Add(New DropDownShowAllFilterItem())
        ddlDate.Items.Add(New DropDownSeparatorItem())

        ' 日付ダイアログでのフィルタリング
        ddlDate.Items.Add(New DialogDateFilterItem())
        ddlDate.Items.Add(New DropDownSeparatorItem())

        ' ユーザーが指定した値ベースでのフィルタリング
        Dim autoFI As New DropDownAutoFilterItem()
        AddHandler autoFI.DropDownItemNeeded, AddressOf autoFilterItem_DropDownItemNeeded
        ddlDate.Items.Add(autoFI)

        dateRC.DropDownList = ddlDate

    End Sub

    ''<summary>ユーザーが指定したカスタムフィルタりキームを表示</summary>
    Private Sub autoFilterItem_DropDownItemNeeded(ByVal sender As Object, ByVal e As DropDownItemNeededEventArgs)
        ' Non-date values get no custom item but are still marked handled below.
        If TypeOf e.FilterValue Is DateTime Then
            Dim d As DateTime = CDate(e.FilterValue)
            ' Integer division rounds the year down to a multiple of five, so a date in 2013 gives
            ' 2013 \ 5 = 402, times 5 = 2010, starting the range at January 1, 2010.
            e.DropDownCustomFilterItem = New RangeDateFilterItem( _
                New DateTime((d.Year \ 5) * 5, 1, 1))
        End If
        e.Handled = True
    End Sub

End Class
End Namespace
