' Each fact gets a freshly shown purchase voucher form, because xUnit builds a new instance per
' fact. The constructor pumps messages so the grid is filled, then fetches the GcMultiRow by
' control name, and Dispose closes the form. Header fields are read from the second column header
' section and totals from the first footer. Assertions compare both stored values and formatted
' text. Edits go through the shared Ui helpers, and Shift or Ctrl clicks are made by writing
' straight into Mono's X11 key state table.
Imports System.Reflection
Imports GrapeCity.Win.MultiRow

''' <summary>Part 007: the purchase voucher form as My.MyApplication opens it.</summary>
Public Class DenpyoATests
    Implements IDisposable

    Private ReadOnly form As New DenpyoA.VoucherAForm()
    Private ReadOnly grid As GcMultiRow

    Public Sub New()
        form.Show()
        ' Queued Load and Shown messages must run before the grid is read, or the facts would see
        ' it before its data is bound.
        Pump()
        grid = CType(form.Controls("GcMultiRow1"), GcMultiRow)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private ReadOnly Property Header As Section
        Get
            ' The index is 1, not 0, because the voucher's company, store and date cells sit in
            ' the second column header section.
            Return grid.ColumnHeaders(1)
        End Get
    End Property

    Private ReadOnly Property Footer As Section
        Get
            ' Row sums are read here, in the first footer section.
            Return grid.ColumnFooters(0)
        End Get
    End Property

    <Fact>
    Public Sub ShowVoucher_HeaderValuesRowsAndTotals()
        Assert.Equal("Purchase Voucher Type A", form.Text)
        Assert.Equal("Green's Beverages", Header.Cells("CompanyNameTextBoxCell").Value)
        Assert.Equal("Atlanta Store", Header.Cells("StoreNameTextBoxCell").Value)
        Assert.Equal("A0001", Header.Cells("StoreCodeTextBoxCell").Value)
        Assert.Equal("W", Header.Cells("VoucherTypeTextBoxCell").Value)
        Assert.Equal("Voucher-99998", Header.Cells("VoucherNoTextBoxCell").Value)
        Assert.Equal(New Date(2011, 7, 1), Header.Cells("DateDateTimePickerCell").Value)
        Assert.Equal(New Date(2011, 7, 1).ToString("d"), Shown(Header.Cells("DateDateTimePickerCell")))

        ' The trailing new-row placeholder is excluded, so only the five bound order lines are
        ' counted.
        Dim dataRows = grid.Rows.Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Equal(5, dataRows.Count)
        Assert.Equal({"Red Bull", "Bitter Coffee", "Mild Coffee", "100% Orange Juice", "100% Grape Juice"},
                     dataRows.Select(Function(r) CStr(r.Cells("ProductNameSpecificationTextBoxCell").Value)).ToArray())
        For i = 0 To 4
            Dim row = dataRows(i)
            ' Product codes follow the row index, so row 3 carries IC0003.
            Assert.Equal("IC000" & i, row.Cells("ProductCodeTextBoxCell").Value)
            Assert.Equal(4, row.Cells("NoTextBoxCell").Value)
            Assert.Equal(26D, row.Cells("TotalCostPriceSummaryCell").Value)
            ' EndsWith skips whatever currency symbol the current culture puts before the amount.
            Assert.EndsWith("26.00", Shown(row.Cells("TotalCostPriceSummaryCell")))
            Assert.EndsWith("32.50", Shown(row.Cells("SellingPriceSummaryCell")))
            ' The template binds Color, Size and Case, which the order data lacks: those cells stay blank.
            Assert.Equal("", Shown(row.Cells("ColorTextBoxCell")))
            Assert.Equal("", Shown(row.Cells("CaseTextBoxCell")))
        Next
        ' Each of the five lines has quantity 1, a cost of 26.00 and a selling price of 32.50.
        ' That gives a quantity of 5, a cost of 5 × 26.00 = 130.00 and a selling total of 5 ×
        ' 32.50 = 162.50.
        Assert.Equal("5", Shown(Footer.Cells("TotalQuantitySummaryCell")))
        Assert.EndsWith("130.00", Shown(Footer.Cells("GrandTotalCostPriceSummaryCell")))
        Assert.EndsWith("162.50", Shown(Footer.Cells("TotalSellingPriceSummaryCell")))
    End Sub

    <Fact>
    Public Sub Recalculate_QuantityEditUpdatesRowAndFooter()
        Dim row = grid.Rows(0)
        ' Moving to the product code cell ends the edit, which commits the typed quantity to the
        ' bound DataTable and recalculates the sums.
        TypeInto(row.Cells("QuantityTextBoxCell"), "2", row.Cells("ProductCodeTextBoxCell"))

        Assert.Equal(2, CType(grid.DataSource, DataTable).Rows(0)("Quantity"))
        ' Raising the quantity from 1 to 2 doubles the row to 52.00 cost and 65.00 selling. Each
        ' footer rises by one unit: 5 + 1 = 6, 130.00 + 26.00 = 156.00 and 162.50 + 32.50 =
        ' 195.00.
        Assert.EndsWith("52.00", Shown(row.Cells("TotalCostPriceSummaryCell")))
        Assert.EndsWith("65.00", Shown(row.Cells("SellingPriceSummaryCell")))
        Assert.Equal("6", Shown(Footer.Cells("TotalQuantitySummaryCell")))
        Assert.EndsWith("156.00", Shown(Footer.Cells("GrandTotalCostPriceSummaryCell")))
        Assert.EndsWith("195.00", Shown(Footer.Cells("TotalSellingPriceSummaryCell")))
    End Sub

    ''' <summary>Clicks a cell with Shift or Ctrl held down, as Mono's X11 keyboard state tells ModifierKeys.</summary>
    Private Sub ClickHolding(key As Keys, cell As Cell)
        ' Reflection reaches the Keyboard field, which is private and static, and from it the key
        ' state byte array. Because that array is process-wide, the change affects every form.
        Dim keyboard = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim state = CType(keyboard.GetType().GetField("key_state_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(keyboard), Byte())
        ' Setting the high bit &H80 marks the key as down. ShiftKey and ControlKey are virtual-key
        ' codes, so they index the table directly.
        state(key) = &H80
        Try
            Click(grid, cell)
        Finally
            ' The entry is cleared even if the click throws, or later facts would still see the
            ' modifier held.
            state(key) = 0
        End Try
    End Sub

    <Fact>
    Public Sub RangeAndReverseSelect_ShiftClickSelectsTheRangeCtrlClickDeselectsOneCell()
        Dim codes = grid.Rows.Take(3).Select(Function(r) r.Cells("ProductCodeTextBoxCell")).ToList()
        Click(grid, codes(0))
        ClickHolding(Keys.ShiftKey, codes(2))
        ' The Shift-click extends the selection from the first code cell to the third, taking in
        ' all three cells.
        Assert.Equal(codes, grid.SelectedCells)
        ClickHolding(Keys.ControlKey, codes(1))
        ' The Ctrl-click toggles only the middle cell out and leaves both ends selected.
        Assert.Equal({codes(0), codes(2)}, grid.SelectedCells)
    End Sub

    <Fact>
    Public Sub EditHeader_TypedValuesStayAfterFocusMoves()
        ' Each edit ends by moving to the store code cell, which commits the editor's text to the
        ' header cell.
        TypeInto(Header.Cells("DealerTextBoxCell"), "Kanto Dealer", Header.Cells("StoreCodeTextBoxCell"))
        TypeInto(Header.Cells("CompanyNameTextBoxCell"), "Blue Teas", Header.Cells("StoreCodeTextBoxCell"))
        ' The date is typed in the current culture's short format so the picker parses it back to
        ' the same day.
        TypeInto(Header.Cells("DateDateTimePickerCell"), New Date(2011, 7, 2).ToString("d"), Header.Cells("StoreCodeTextBoxCell"))

        ' With no editor left open, the values asserted below are committed rather than still
        ' pending in an editing control.
        Assert.Null(grid.EditingControl)
        Assert.Equal("Kanto Dealer", Header.Cells("DealerTextBoxCell").Value)
        Assert.Equal("Blue Teas", Header.Cells("CompanyNameTextBoxCell").Value)
        Assert.Equal(New Date(2011, 7, 2), Header.Cells("DateDateTimePickerCell").Value)
    End Sub
End Class
