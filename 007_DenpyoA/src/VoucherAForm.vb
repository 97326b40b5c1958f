' Builds a five-row in-memory order table and binds it as the body rows of a GcMultiRow grid laid
' out by VoucherATemplate, then fills fixed values into the header's named cells. The load handler
' must create m_OrderData and call CreateOrderData before binding, because the grid reads
' Tables(0), which only CreateOrderData adds.
Imports GrapeCity.Win.MultiRow
Public Class VoucherAForm

    '注文データ（ボディ部を担うデータ）
    Private m_OrderData As DataSet = Nothing

    Private Sub VoucherAForm_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must exist before CreateOrderData runs, since that method adds its table to this
        ' DataSet.
        m_OrderData = New DataSet
        CreateOrderData()

        Me.GcMultiRow1.SuspendLayout()
        ' Set before binding and header access, because ColumnHeaders(1) and its named cells come
        ' from this template.
        Me.GcMultiRow1.Template = New VoucherATemplate

        '注文データ
        Me.GcMultiRow1.DataSource = m_OrderData.Tables(0)

        'ヘッダーの設定
        Me.GcMultiRow1.ColumnHeaders(1).Cells("CompanyNameTextBoxCell").Value = "Green's Beverages"
        Me.GcMultiRow1.ColumnHeaders(1).Cells("StoreNameTextBoxCell").Value = "Atlanta Store"
        Me.GcMultiRow1.ColumnHeaders(1).Cells("StoreCodeTextBoxCell").Value = "A0001"
        Me.GcMultiRow1.ColumnHeaders(1).Cells("VoucherTypeTextBoxCell").Value = "W"
        Me.GcMultiRow1.ColumnHeaders(1).Cells("VoucherNoTextBoxCell").Value = "Voucher-99998"
        Me.GcMultiRow1.ColumnHeaders(1).Cells("DateDateTimePickerCell").Value = New Date(2011, 7, 1)

        ' 範囲選択可能に
        Me.GcMultiRow1.AllowUserToShiftSelect = True
        Me.GcMultiRow1.AllowUserToReverseSelect = True

        ' Pairs with SuspendLayout so the grid lays out once after every setting above is applied.
        Me.GcMultiRow1.ResumeLayout()

    End Sub

    ''' <summary>
    ''' 注文データを作成します。
    ''' </summary>
    ''' <returns>作成したデータテーブルのテーブル名を返します。</returns>
    ''' <remarks>DataTableを作成してm_OrderDataにテーブルとして追加します。</remarks>
    Private Function CreateOrderData() As String
        Dim table As DataTable = New DataTable("OrderData")

        With table
            .Columns.Add(New DataColumn("ProductNameSpecification", GetType(String)))
            .Columns.Add(New DataColumn("ProductCode", GetType(String)))
            .Columns.Add(New DataColumn("No.", GetType(Int32)))
            .Columns.Add(New DataColumn("Quantity", GetType(Int32)))
            .Columns.Add(New DataColumn("CostPrice", GetType(Int32)))
        End With

        Dim items As String() = {"Red Bull", "Bitter Coffee", "Mild Coffee", "100% Orange Juice", "100% Grape Juice"}

        Dim i As Integer
        Dim values As Object()

        ' BeginLoadData suspends notifications and constraint checks until EndLoadData.
        table.BeginLoadData()
        For i = 0 To items.Length - 1
            ' Values follow the column order, so i = 2 gives "Mild Coffee", "IC0002", 4, 1, 26.
            ' Every row gets 4 in "No.".
            values = New Object() {items(i), "IC000" & i.ToString, 4, 1, 26}
            ' The table has no primary key, so each call appends a new row, and True marks it as
            ' already accepted.
            table.LoadDataRow(values, True)
        Next
        table.EndLoadData()

        'テーブルを追加
        m_OrderData.Tables.Add(table)

        Return table.TableName

    End Function

End Class
