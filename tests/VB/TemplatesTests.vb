' Each fact opens the template viewer on a named template, shows it and takes its only GcMultiRow.
' Dispose closes whatever form the fact opened. Facts check each template's headers, rows and cell
' layout, then edit through the shared Ui helpers. Checkboxes are toggled through ClickRow, which
' raises the protected mouse handlers at a point placed below every column header section. The tax
' form facts also render the grid to a bitmap, scroll with the wheel and move between cells with
' Tab.
Imports System.Drawing
Imports System.Reflection
Imports GrapeCity.Win.MultiRow
Imports TemplateViewer

''' <summary>Parts 002, 003 and 012: each template library shown by the example program, as its start makes it.</summary>
Public Class TemplatesTests
    Implements IDisposable

    ''' <summary>
    ''' These fields stay Nothing until Open runs, which is why Dispose tests form first.
    ''' </summary>
    Private form As TemplateViewerForm
    Private grid As GcMultiRow

    Private Sub Open(templateName As String)
        form = New TemplateViewerForm(templateName)
        form.Show()
        Pump()
        ' Single throws if the form's top level holds no grid or more than one.
        grid = form.Controls.OfType(Of GcMultiRow)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then
            form.Close()
            form.Dispose()
        End If
    End Sub

    ''' <summary>A left click (button down, then click) at a point of the first row, given in the row's own coordinates.</summary>
    Private Sub ClickRow(point As Point)
        ' The total height of all column header sections turns a row point into a control point.
        ' With 78 pixels of headers, the row point (166, 212) becomes (166, 290). Scrolling and
        ' zoom are not taken into account.
        Dim headers = grid.ColumnHeaders.Sum(Function(s) s.Height)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, point.X, headers + point.Y, 0)
        For Each handler In {"OnMouseDown", "OnMouseClick"}
            ' Invoking the virtual Control methods runs the grid's own overrides.
            GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {e})
        Next
        Pump()
    End Sub

    <Fact>
    Public Sub OfficeLookAndFeel_HeaderLettersTwoLineRecordsNumberedRowsAndTypedValuesStay()
        Open("OfficeLookAndFeel")
        Dim header = grid.ColumnHeaders(0)
        Assert.Equal({"A", "B", "C", "D", "E", "F", "G", "H", "I"},
                     header.Cells.OfType(Of ColumnHeaderCell)().Select(Function(c) CStr(c.Value)).ToArray())
        Dim record = grid.Rows(0)
        Assert.Equal(42, record.Height)
        Dim textCells = record.Cells.OfType(Of TextBoxCell)().ToList()
        ' The count is of text cells only; row header and other cells are left out.
        Assert.Equal(13, textCells.Count)
        ' Two 21-pixel lines: cells on the first, on the second, and all within the 42-pixel record.
        Assert.Contains(textCells, Function(c) c.Location.Y = 0)
        Assert.Contains(textCells, Function(c) c.Location.Y = 21)
        Assert.All(textCells, Sub(c) Assert.InRange(c.Location.Y + c.Size.Height, 1, 42))
        ' No cell lies over another, so each shows what is typed into it.
        Dim area = Function(c As Cell) New Rectangle(c.Location, c.Size)
        ' Every ordered pair of distinct cells is tested, and any overlapping cell's name is
        ' returned, so a failure lists the culprits.
        Assert.Empty(From a In textCells From b In textCells Where a IsNot b AndAlso area(a).IntersectsWith(area(b)) Select a.Name)

        TypeInto(record.Cells("TextBoxCell1"), "first", record.Cells("TextBoxCell2"))
        ' An edit in the second row proves rows other than the first also keep typed text.
        TypeInto(grid.Rows(1).Cells("TextBoxCell3"), "second", grid.Rows(1).Cells("TextBoxCell4"))

        Assert.Null(grid.EditingControl)
        Assert.Equal("first", grid.Rows(0).Cells("TextBoxCell1").Value)
        Assert.Equal("second", grid.Rows(1).Cells("TextBoxCell3").Value)
        ' The two data rows are numbered 1 and 2, and the third row's header stays blank.
        Assert.Equal({"1", "2", ""}, grid.Rows.Select(Function(r) Shown(r.Cells("RowHeaderCell1"))).ToArray())
    End Sub

    <Fact>
    Public Sub RoundedGrid_RowTotalsAndFooterFollowAnEditedMonth()
        Open("RoundedGrid")
        Dim table = CType(grid.DataSource, DataTable)
        Dim months = {"April", "May", "June", "July", "August", "September"}
        Dim footer = grid.ColumnFooters(0).Cells("SummaryCell2")
        ' rowTotal adds a table row's six month columns as Decimal, the value each SummaryCell1
        ' must match.
        Dim rowTotal = Function(i As Integer) months.Sum(Function(m) CDec(table.Rows(i)(m)))

        Dim dataRows = grid.Rows.Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Equal(3, dataRows.Count)
        For i = 0 To 2
            Assert.Equal(table.Rows(i)("Branches"), dataRows(i).Cells("TextBoxCell1").Value)
            Assert.Equal(rowTotal(i), dataRows(i).Cells("SummaryCell1").Value)
        Next
        Dim grandTotal = rowTotal(0) + rowTotal(1) + rowTotal(2)
        Assert.Equal(grandTotal, footer.Value)
        ' "c" formats the total as currency in the current culture, the same text the footer
        ' shows.
        Assert.Equal(grandTotal.ToString("c"), Shown(footer))

        Dim oldMay = CDec(table.Rows(1)("May"))
        Dim oldTotal = rowTotal(1)
        ' TextBoxCell3 is bound to May. Typing 500 more raises that row and the footer by exactly
        ' 500, for example May 1,200 → 1,700 moves a row total of 9,000 to 9,500.
        TypeInto(dataRows(1).Cells("TextBoxCell3"), (oldMay + 500D).ToString(), dataRows(1).Cells("TextBoxCell1"))

        Assert.Equal(oldMay + 500D, table.Rows(1)("May"))
        Assert.Equal(oldTotal + 500D, dataRows(1).Cells("SummaryCell1").Value)
        Assert.Equal(grandTotal + 500D, footer.Value)
    End Sub

    <Fact>
    Public Sub Tax1040_OpensWithItsCellsInPlaceTakesAnAmountAndTicksABox()
        Open("Tax1040")
        Dim template = grid.Template
        ' The template is 936 pixels wide and its single record is 2,600 tall, the whole form in
        ' one row.
        Assert.Equal(936, template.Width)
        Assert.Equal(2600, template.Row.Height)
        Assert.Equal(78, grid.ColumnHeaders(0).Height)
        Assert.Equal({"labelCell2", "labelCell3", "imageCell1", "labelCell6", "labelCell9", "labelCell1", "labelCell4"},
                     grid.ColumnHeaders(0).Cells.Select(Function(c) c.Name).ToArray())
        Dim row = grid.Rows(0)
        Assert.Equal(767, row.Cells.Count)
        ' The first-name box sits at (129, 40) and is 297 by 21 pixels.
        Assert.Equal(New Rectangle(129, 40, 297, 21), New Rectangle(row.Cells("textBoxCell1").Location, row.Cells("textBoxCell1").Size))
        Assert.Equal(New Size(129, 78), CType(grid.ColumnHeaders(0).Cells("imageCell1").Value, Image).Size)
        ' The entry boxes get their light-blue background from the style named "newCellStyle1", registered last.
        Using picture As New Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(picture, New Rectangle(Point.Empty, grid.Size))
            ' The sample point is 150 right and 10 down inside that box, plus the 78-pixel header:
            ' (279, 128).
            Assert.Equal(SystemColors.GradientInactiveCaption.ToArgb(), picture.GetPixel(129 + 150, 78 + 40 + 10).ToArgb())
        End Using

        TypeInto(row.Cells("textBoxCell145"), "52340", row.Cells("textBoxCell1"))
        Assert.Equal("52340", grid.Rows(0).Cells("textBoxCell145").Value)
        grid.CurrentCell = row.Cells("textBoxCell329")
        ' BeginEdit returning False shows this cell refuses editing.
        Assert.False(grid.BeginEdit(True))

        ' The point (166, 212) lies 5 right and 10 down from checkBoxCell2's corner at (161, 202).
        ' The first click ticks the box, and the same click again clears it.
        ClickRow(New Point(161 + 5, 202 + 10))
        Assert.Same(row.Cells("checkBoxCell2"), grid.CurrentCell)
        Assert.Equal(True, row.Cells("checkBoxCell2").Value)
        ClickRow(New Point(161 + 5, 202 + 10))
        Assert.Equal(False, row.Cells("checkBoxCell2").Value)
        ' Line 13's box is read-only: a click leaves it clear.
        form.ClientSize = New Size(1000, 900)
        Pump()
        ClickRow(New Point(549 + 5, 678 + 10))
        Assert.Same(row.Cells("checkBoxCell14"), grid.CurrentCell)
        Assert.Null(row.Cells("checkBoxCell14").Value)
    End Sub

    <Fact>
    Public Sub Tax1040_TheWheelStepsByLinesTabFollowsTabIndexAndTheRoutingNumberTakesEveryDigit()
        Open("Tax1040")
        Dim row = grid.Rows(0)
        ' A wheel notch moves the 2,600-pixel form a few lines, not pages.
        Dim top = Bounds(grid, row.Cells("textBoxCell1")).Y
        GetType(Control).GetMethod("OnMouseWheel", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.None, 0, 100, 200, -120)})
        ' The wheel delta of -120 is one notch down. The box must move up by 1 to 100 pixels: it
        ' scrolled, but by less than a page.
        Assert.InRange(top - Bounds(grid, row.Cells("textBoxCell1")).Y, 1, 100)

        ' Tab keeps the typed first name and goes on in TabIndex order: the first name is 8, the spouse's 14.
        grid.CurrentCell = row.Cells("textBoxCell1")
        TypeInto(grid, "John")
        Press(grid, Keys.Tab)
        Assert.Equal("John", row.Cells("textBoxCell1").Value)
        Assert.Same(row.Cells("textBoxCell2"), grid.CurrentCell)
        ' Shift+Tab walks the TabIndex order backwards.
        Press(grid, Keys.Shift Or Keys.Tab)
        Assert.Same(row.Cells("textBoxCell1"), grid.CurrentCell)

        ' The routing number keeps the first key typed, into the empty box and over a full one.
        Dim routing = row.Cells("maskedTextBoxCell1")
        For Each digits In {"123456789", "987654321"}
            grid.CurrentCell = routing
            ' The first key goes to the grid, which opens the editor. Every later key goes to that
            ' editor.
            TypeChar(grid, digits(0))
            For Each c In digits.Substring(1)
                TypeChar(grid.EditingControl, c)
            Next
            Press(grid, Keys.Tab)
            Assert.Equal(digits, routing.Value)
        Next
    End Sub

    <Fact>
    Public Sub Tax1040_DirectDepositTakesANineDigitRoutingNumberThenTabsToTheAccountNumber()
        Open("Tax1040")
        Dim row = grid.Rows(0)
        grid.CurrentCell = row.Cells("maskedTextBoxCell1")
        TypeChar(grid, "1"c)
        For Each c In "23456789"
            TypeChar(grid.EditingControl, c)
        Next
        ' MaskCompleted is True only once every required mask position is filled.
        Assert.True(CType(grid.EditingControl, MaskedTextBox).MaskCompleted)
        Press(grid, Keys.Tab)
        Assert.Same(row.Cells("maskedTextBoxCell2"), grid.CurrentCell)
        ' Seventeen digits are typed into the account number box, and the value must keep them
        ' all.
        TypeInto(grid, "12345678901234567")
        Press(grid, Keys.Tab)
        Assert.Equal("123456789", row.Cells("maskedTextBoxCell1").Value)
        Assert.Equal("12345678901234567", row.Cells("maskedTextBoxCell2").Value)
    End Sub

    <Fact>
    Public Sub Tax1040_Line9bIsQualifiedDividendsAndLine59LettersItsBoxesABC()
        Open("Tax1040")
        Dim row = grid.Rows(0)
        Assert.StartsWith("Qualified dividends", Shown(row.Cells("textBoxCell57")))
        ' The three labels read a, b and c, in that order.
        Assert.Equal({"a", "b", "c"}, {"labelCell152", "labelCell158", "labelCell162"}.Select(Function(n) Shown(row.Cells(n))).ToArray())
    End Sub
End Class
