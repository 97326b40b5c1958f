' Drives the Demo2008 browser as a user would: DemoPage shows MainForm and selects a page node by
' its title, so the browser's AfterSelect handler builds that page, and each test then reaches the
' page's fields by designer name through Member and checks what the grid shows or does after
' clicks, key presses and answered dialogs. Test classes follow the browser's folders. Every test
' opens its page inside Using, so the form and its page are disposed when the test ends.
Imports System.Drawing
Imports System.Reflection
Imports GrapeCity.Win.MultiRow
Imports Demo2008
Imports Demo2008.Demo

''' <summary>Part 010: a demo page opened from the browser (MainForm) as a user opens it, by its title.</summary>
Friend NotInheritable Class DemoPage
    Implements IDisposable

    Public ReadOnly Form As New MainForm()
    Public ReadOnly Page As DemoBaseUserControl

    Public Sub New(title As String)
        ' The form is shown before a node is chosen, so the page ShowDemo adds joins a visible
        ' form and its Load handler, where the grids are set up, runs.
        Form.Show()
        ' The tree is found among the form's direct controls; page nodes sit one level down under
        ' folder nodes, so their children are flattened and the first node whose text equals the
        ' title is selected, which throws when no page has that title.
        Dim tree = Form.Controls.OfType(Of TreeView)().First()
        tree.SelectedNode = tree.Nodes.Cast(Of TreeNode)().SelectMany(Function(f) f.Nodes.Cast(Of TreeNode)()).First(Function(n) n.Text = title)
        Pump()
        ' The title is checked here so a wrong page fails in the constructor rather than deep in a
        ' test body.
        Page = Form.CurrentDemo
        Assert.Equal(title, Page.Title)
    End Sub

    ''' <summary>A control or component of the page by its designer name (WithEvents fields are held as _name).</summary>
    Public Function Item(Of T)(name As String) As T
        Return Member(Of T)(Page, name)
    End Function

    Public ReadOnly Property Grid As GcMultiRow
        Get
            ' Pages whose grid carries another name, such as the three grids of Data Mode, are
            ' reached through Item instead.
            Return Item(Of GcMultiRow)("gcMultiRow1")
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The page is one of the form's child controls, so disposing the form disposes the page
        ' with it.
        Form.Close()
        Form.Dispose()
    End Sub
End Class

''' <summary>Fields of a page, buttons of its modal windows, and the rows and cells of a grid.</summary>
Friend Module GridInput
    ''' <summary>A Friend or Private field of an object (WithEvents fields are held as _name).</summary>
    Public Function Member(Of T)(target As Object, name As String) As T
        ' Public and non-public instance fields are both searched; GetField looks only at the
        ' runtime type, so a private field declared on a base class is not found.
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim field = target.GetType().GetField(name, flags)
        If field Is Nothing Then field = target.GetType().GetField("_" & name, flags)
        ' When neither name exists, field is Nothing and GetValue throws NullReferenceException; a
        ' value of the wrong type makes CType throw InvalidCastException.
        Return CType(field.GetValue(target), T)
    End Function

    ''' <summary>Clicks the button of a window by its text.</summary>
    Public Sub ClickButton(f As Control, text As String)
        ' Collects the window and every control nested under it, depth first, so a button inside a
        ' panel is found too; the first button whose text matches exactly is clicked, and First
        ' throws when none does.
        Dim all = New List(Of Control)
        Dim walk As Action(Of Control) = Sub(c)
                                             all.Add(c)
                                             For Each child As Control In c.Controls
                                                 walk(child)
                                             Next
                                         End Sub
        walk(f)
        all.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>The rows shown (not filtered out), without the new row.</summary>
    Public Function ShownRows(grid As GcMultiRow) As List(Of Row)
        ' Rows a filter hides have Visible False, so counts taken after filtering must come from
        ' here rather than RowCount.
        Return grid.Rows.Where(Function(r) r.Visible AndAlso Not r.IsNewRow).ToList()
    End Function

    ''' <summary>The cell of a row bound to a field.</summary>
    Public Function Bound(row As Section, field As String) As Cell
        ' Takes the first cell of the row whose DataField equals field; First throws
        ' InvalidOperationException when no cell is bound to it.
        Return row.Cells.First(Function(c) c.DataField = field)
    End Function
End Module

''' <summary>Demo pages of the Appearance folder.</summary>
Public Class Demo2008AppearanceTests
    <Fact>
    Public Sub AlternatingRows_OddRowsTakeTheChosenColours()
        ' Opens the page and checks its 30 rows and alternating colours, then changes the back
        ' colour through the colour dialog.
        Using p As New DemoPage("Alternating Rows")
            Dim grid = p.Grid
            Assert.Equal(30, ShownRows(grid).Count)
            ' Rows(1) is the second row, so the alternating style falls on odd indexes and Rows(0)
            ' must keep another colour.
            Assert.Equal(Color.FromArgb(255, 255, 192), grid.Rows(1).Cells(1).InheritedStyle.BackColor)
            Assert.Equal(Color.FromArgb(0, 0, 192), grid.Rows(1).Cells(1).InheritedStyle.ForeColor)
            Assert.NotEqual(Color.FromArgb(255, 255, 192), grid.Rows(0).Cells(1).InheritedStyle.BackColor)

            ' The dialog's colour is set before it opens, and the OK answer keeps it, so Red is
            ' the colour the page receives when the dialog closes.
            Dim dialog = p.Item(Of ColorDialog)("colorDialog1")
            dialog.Color = Color.Red
            ' The grid draws again as soon as the handler sets the colour.
            Dim repainted As Boolean
            ' Counts only a repaint that happens once Red is already in the alternating style, so
            ' a repaint before the assignment does not satisfy the check.
            AddHandler grid.Invalidated, Sub(s, e) repainted = repainted OrElse grid.AlternatingRowsDefaultCellStyle.BackColor = Color.Red
            ' The returned collection must be non-empty, so the test fails when the button opens
            ' no dialog to answer.
            Assert.NotEmpty(AnswerDialogs(Sub() p.Item(Of Button)("backColorButton").PerformClick(), Sub(f) ClickButton(f, "OK")))
            Assert.True(repainted)
            ' Colours are compared by ToArgb because Color.Red and a colour with the same ARGB
            ' value from another source are not equal as Color structures.
            Assert.Equal(Color.Red.ToArgb(), grid.Rows(3).Cells(1).InheritedStyle.BackColor.ToArgb())
            Assert.Equal(Color.Red.ToArgb(), p.Item(Of Panel)("backColorPanel").BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub CellBorders_EditorOkChangesTheExperimentCellBorder()
        Using p As New DemoPage("Cell Borders")
            Dim grid = p.Grid
            Dim cell = grid.Rows(0).Cells("experimentCell")
            ' The click on the experiment cell opens the border editor; the answer picks Dashed in
            ' the first combo box of that window and confirms with OK.
            AnswerDialogs(Sub() Click(grid, cell),
                   Sub(f)
                       f.Controls.OfType(Of ComboBox)().First().SelectedItem = LineStyle.Dashed
                       ClickButton(f, "OK")
                   End Sub)
            ' Style.Border is cast to Border to read its lines; only the top line's style is
            ' checked.
            Assert.Equal(LineStyle.Dashed, CType(grid.Rows(0).Cells("experimentCell").Style.Border, Border).Top.Style)
        End Using
    End Sub

    <Fact>
    Public Sub ConditionalCellStyle_EmployedDatesBeforeAndAfterTakeTheirColours()
        Using p As New DemoPage("Conditional Cell Style")
            Dim grid = p.Grid
            ' Dates strictly before the first picker's value take panel1's colour, dates strictly
            ' after the second take panel2's, and dates equal to a bound or between them take
            ' neither.
            Dim before = p.Item(Of DateTimePicker)("LessThanDateTime").Value
            Dim after = p.Item(Of DateTimePicker)("GreaterThanDateTime").Value
            ' The browser shows the whole page, up to its rightmost control.
            Dim host = p.Page.Parent
            Dim afterPicker = p.Item(Of DateTimePicker)("GreaterThanDateTime")
            Assert.True(host.RectangleToScreen(host.ClientRectangle).Contains(afterPicker.RectangleToScreen(afterPicker.ClientRectangle)))
            Dim early = p.Item(Of Panel)("panel1").BackColor
            Dim late = p.Item(Of Panel)("panel2").BackColor
            For Each row In ShownRows(grid)
                Dim cell = row.Cells("dateTimePickerCell1")
                Dim d = CDate(cell.Value)
                Dim back = cell.InheritedStyle.BackColor
                If d < before Then
                    Assert.Equal(early, back)
                ElseIf d > after Then
                    Assert.Equal(late, back)
                Else
                    Assert.NotEqual(early, back)
                    Assert.NotEqual(late, back)
                End If
            Next
            ' Moving the "before" date re-applies the styles: a date between the two takes the early colour.
            Dim between = ShownRows(grid).First(Function(r) CDate(r.Cells("dateTimePickerCell1").Value).Year = 1991)
            ' A 1991 date first lies between the bounds; moving the lower bound to 1 January 1995
            ' puts it before, so the cell must switch to the early colour with no other action.
            Assert.NotEqual(early, between.Cells("dateTimePickerCell1").InheritedStyle.BackColor)
            p.Item(Of DateTimePicker)("LessThanDateTime").Value = New Date(1995, 1, 1)
            ' The row is read again through its index, so the check sees the cell as restyled
            ' after the picker changed.
            Assert.Equal(early, grid.Rows(between.Index).Cells("dateTimePickerCell1").InheritedStyle.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub PatternAndGradient_SelectedCellsTakeTheChoiceAndResetRestores()
        Using p As New DemoPage("Pattern and Gradient")
            Dim grid = p.Grid
            Assert.Equal(100, grid.RowCount)
            ' Clicking the cell makes it the selection that the two combo boxes then restyle.
            Click(grid, grid.Rows(2).Cells(3))
            p.Item(Of ComboBox)("gradientStyleCombo").SelectedItem = GradientStyle.Linear
            Dim cell = grid.Rows(2).Cells(3)
            Assert.Equal(GradientStyle.Linear, cell.Style.GradientStyle)
            ' Choosing the linear gradient also gives the cell a list of two gradient colours.
            Assert.Equal(2, cell.Style.GradientColors.Length)
            Dim repainted As Boolean
            ' Any repaint counts here, since the pattern change is read from the style right
            ' after.
            AddHandler grid.Invalidated, Sub(s, e) repainted = True
            p.Item(Of ComboBox)("patternStyleCombo").SelectedItem = MultiRowHatchStyle.DiagonalBrick
            Assert.Equal(MultiRowHatchStyle.DiagonalBrick, cell.Style.PatternStyle)
            Assert.True(repainted)
            p.Item(Of Button)("buttonReset").PerformClick()
            ' Reset takes the gradient off again, read through the grid rather than the held cell.
            Assert.Equal(GradientStyle.None, grid.Rows(2).Cells(3).Style.GradientStyle)
        End Using
    End Sub

    <Fact>
    Public Sub PatternAndGradient_TheHatchStyleWhoseValueIsZeroIsApplied()
        Using p As New DemoPage("Pattern and Gradient")
            Dim grid = p.Grid
            Click(grid, grid.Rows(2).Cells(3))
            ' Horizontal is the member the test's name calls the hatch style whose value is zero;
            ' choosing it must set PatternStyle like any other choice.
            p.Item(Of ComboBox)("patternStyleCombo").SelectedItem = MultiRowHatchStyle.Horizontal
            Assert.Equal(MultiRowHatchStyle.Horizontal, grid.Rows(2).Cells(3).Style.PatternStyle)
        End Using
    End Sub

    <Fact>
    Public Sub NewRowCellStyle_TheRowBeingEditedAboveTheNewRowIsYellow()
        Using p As New DemoPage("New Row Cell Style")
            Dim grid = p.Grid
            Dim back = grid.BackColor
            ' RowCount - 2 is the last data row, because the last row is the new row, as the next
            ' test checks.
            Dim cell = grid.Rows(grid.RowCount - 2).Cells(1)
            Click(grid, cell)
            ' BeginEdit(False) starts editing without selecting the text and must return True
            ' before EditingControl can be read.
            Assert.True(grid.BeginEdit(False))
            Assert.Equal(Color.FromArgb(255, 255, 0), cell.InheritedStyle.BackColor)
            ' The editing control shown over the cell takes the same yellow as the cell.
            Assert.Equal(Color.FromArgb(255, 255, 0), grid.EditingControl.BackColor)
            ' Only the editor takes the colour, not the whole grid.
            Assert.Equal(back, grid.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub HighlightCurrentPosition_HeadersOfTheCurrentCellTurnFlat()
        Using p As New DemoPage("Highlight Current Position")
            Dim grid = p.Grid
            ' Two clicks on different rows and columns check that the first position's headers
            ' return to normal when the current cell moves.
            Click(grid, Bound(grid.Rows(2), "Company"))
            Click(grid, Bound(grid.Rows(5), "UserName"))
            ' Collects every header cell of the first column header section drawn flat; exactly
            ' one, captioned UserName, may remain.
            Dim flat = grid.ColumnHeaders(0).Cells.OfType(Of HeaderCell)().Where(Function(h) h.FlatStyle = FlatStyle.Flat)
            Assert.Equal({"UserName"}, flat.Select(Function(h) CStr(h.Value)).ToArray())
            ' Each row's first RowHeaderCell is checked, and only row 5's may be flat.
            Assert.Equal({5}, grid.Rows.Where(Function(r) r.Cells.OfType(Of RowHeaderCell)().First().FlatStyle = FlatStyle.Flat).Select(Function(r) r.Index).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub NewRowCellStyle_OnlyTheNewRowIsYellow()
        Using p As New DemoPage("New Row Cell Style")
            Dim grid = p.Grid
            Dim last = grid.Rows(grid.RowCount - 1)
            ' The last row is the new row only while the grid lets users add rows, which is
            ' asserted first.
            Assert.True(last.IsNewRow)
            Assert.Equal(Color.FromArgb(255, 255, 0), last.Cells(1).InheritedStyle.BackColor)
            ' A data row stays white, so the yellow belongs to the new row alone.
            Assert.Equal(Color.White, grid.Rows(0).Cells(1).InheritedStyle.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Office2007Style_SchemesSwitchHeadersScrollBarAndBorders()
        Using p As New DemoPage("Office2007 Style")
            Dim grid = p.Grid
            Assert.Equal(100, grid.RowCount)
            ' Blue is the scheme when the page opens.
            Assert.Equal(Office2007Style.Office2007Blue, grid.ScrollBarOffice2007Style)
            ' Setting Checked raises CheckedChanged at once, so the page's handler has already
            ' restyled the grid when the next line reads it.
            p.Item(Of RadioButton)("blackRadioButton").Checked = True
            Assert.Equal(Office2007Style.Office2007Black, grid.SplitOffice2007Style)
            Assert.Equal(Office2007Style.Office2007Black, CType(grid.ColumnHeaders(0).Cells(1), HeaderCell).Office2007Style)
            p.Item(Of RadioButton)("noneRadioButton").Checked = True
            Assert.Equal(Office2007Style.None, grid.ScrollBarOffice2007Style)
            ' With no scheme the header cells lose their top border line.
            Assert.Equal(LineStyle.None, grid.ColumnHeaders(0).Cells(1).Style.Border.Top.Style)
            ' Each scheme draws the headers in a colour of its own.
            Dim header = Bounds(grid, grid.ColumnHeaders(0).Cells(1))
            ' Select is lazy: each radio button is checked and the grid drawn only when Distinct
            ' enumerates the query, once per scheme in the listed order.
            Dim fills = {"blueRadioButton", "silverRadioButton", "blackRadioButton", "noneRadioButton"}.Select(
                Function(name)
                    p.Item(Of RadioButton)(name).Checked = True
                    Using bmp As New Bitmap(grid.Width, grid.Height)
                        grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, grid.Size))
                        Return bmp.GetPixel(header.X + 5, header.Y + 3).ToArgb()
                    End Using
                End Function)
            ' Four distinct pixels for four schemes means no two schemes, None included, paint the
            ' header alike.
            Assert.Equal(4, fills.Distinct().Count())
        End Using
    End Sub

    <Fact>
    Public Sub OwnerDraw_HandlersPaintTheMailCells()
        Using p As New DemoPage("Owner Draw")
            Dim grid = p.Grid
            Assert.Equal(40, ShownRows(grid).Count)
            Dim painted As New List(Of String)
            ' Records only cells whose painting a handler marked Handled; this handler is added
            ' after the page's own, so it sees the flag they set.
            AddHandler grid.CellPainting, Sub(s, e) If e.Handled Then painted.Add(e.CellName)
            Dim sender = Bounds(grid, Bound(grid.Rows(0), "Sender"))
            Using bmp As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, grid.Size))
                ' The pixel 2 right of the Sender cell's left edge at mid-height must be Silver in
                ' the drawn grid.
                Assert.Equal(Color.Silver.ToArgb(), bmp.GetPixel(sender.Left + 2, sender.Top + sender.Height \ 2).ToArgb())
            End Using
            ' textBoxCell1 and dateTimePickerCell3 must both be among the owner-painted cells;
            ' other cells may be too.
            Assert.Contains("textBoxCell1", painted)
            Assert.Contains("dateTimePickerCell3", painted)
        End Using
    End Sub

    <Fact>
    Public Sub Skin_ChoosingASkinChangesTheHeaderGradientAndRowBorder()
        Using p As New DemoPage("Skin")
            Dim grid = p.Grid
            ' Choosing orange sets the header gradient's second colour and the row cells' top
            ' border to the same colour, RGB 255, 195, 103.
            p.Item(Of RadioButton)("orangeRadioButton").Checked = True
            Dim header = grid.ColumnHeaders(0).Cells(1).InheritedStyle
            Assert.Equal(Color.FromArgb(255, 195, 103), header.GradientColors(1))
            Assert.Equal(Color.FromArgb(255, 195, 103), grid.Rows(0).Cells(2).InheritedStyle.Border.Top.Color)
        End Using
    End Sub
End Class

''' <summary>Demo pages of the Behavior folder, and the custom date filter form.</summary>
Public Class Demo2008BehaviorTests
    ''' <summary>
    ''' Clicks 5 pixels inside the header's right edge, then reads the grid's non-public
    ''' DropDownMenu property; a missing property makes GetProperty return Nothing and the call
    ''' fail.
    ''' </summary>
    Private Shared Function DropDown(grid As GcMultiRow, header As Cell) As ToolStripDropDown
        Click(grid, header, header.Width - 5)
        Return CType(GetType(GcMultiRow).GetProperty("DropDownMenu", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(grid), ToolStripDropDown)
    End Function

    ''' <summary>
    ''' Only ToolStripMenuItem entries are kept, so separators drop out of the texts.
    ''' </summary>
    Private Shared Function ItemTexts(menu As ToolStripDropDown) As List(Of String)
        Return menu.Items.OfType(Of ToolStripMenuItem)().Select(Function(i) i.Text).ToList()
    End Function

    ''' <summary>
    ''' Throws when no menu item carries the text exactly.
    ''' </summary>
    Private Shared Sub Choose(menu As ToolStripDropDown, text As String)
        menu.Items.OfType(Of ToolStripMenuItem)().First(Function(i) i.Text = text).PerformClick()
        menu.Close()
        Pump(2)
    End Sub

    <Fact>
    Public Sub EditingState_EditingStartsAsTheModeSays()
        Using p As New DemoPage("Always in Editing State")
            Dim grid = p.Grid
            ' In the page's starting mode a click alone puts the cell in edit mode.
            Click(grid, Bound(grid.Rows(0), "Display"))
            Assert.True(grid.IsCurrentCellInEditMode)

            ' In programmatic mode neither F2 nor typing starts editing; only clicking button1
            ' does.
            p.Item(Of RadioButton)("editProgrammaticallyCheckBox").Checked = True
            Click(grid, Bound(grid.Rows(2), "Display"))
            Press(grid, Keys.F2)
            TypeChar(grid, "x"c)
            Assert.False(grid.IsCurrentCellInEditMode)
            p.Item(Of Button)("button1").PerformClick()
            Assert.True(grid.IsCurrentCellInEditMode)

            ' In shortcut-key mode typing does not start editing, but F2 does.
            p.Item(Of RadioButton)("editOnShortcutKeyCheckBox").Checked = True
            Click(grid, Bound(grid.Rows(3), "Display"))
            TypeChar(grid, "x"c)
            Assert.False(grid.IsCurrentCellInEditMode)
            Press(grid, Keys.F2)
            Assert.True(grid.IsCurrentCellInEditMode)
        End Using
    End Sub

    <Fact>
    Public Sub FilteringRow_RowsThatDontMatchTheFilterCellsHide()
        Using p As New DemoPage("Filtering Row")
            Dim grid = p.Grid
            Dim filters = grid.ColumnHeaders(0)
            Dim all = ShownRows(grid).Count
            ' all is the unfiltered count, used later to prove each filter is cleared again.
            Assert.Equal(40, all)

            ' Each filter is set by making its cell in the first column header section current,
            ' entering a value and committing it with Enter.
            grid.CurrentCell = filters.Cells("filteringTextBoxCell1")
            TypeInto(grid, "report")
            Press(grid, Keys.Enter)
            Assert.NotEmpty(ShownRows(grid))
            ' Each shown value is lower-cased before the check, so rows match "report" in any
            ' letter case anywhere in cell 1.
            Assert.True(ShownRows(grid).All(Function(r) CStr(r.Cells(1).Value).ToLower().Contains("report")))
            grid.CurrentCell = filters.Cells("filteringTextBoxCell1")
            ' Entering nothing clears the text filter, and every row returns.
            TypeInto(grid, "")
            Press(grid, Keys.Enter)
            Assert.Equal(all, ShownRows(grid).Count)

            grid.CurrentCell = filters.Cells("filteringComboBoxCell1")
            Assert.True(grid.BeginEdit(False))
            ' The filter combo is set through its editing control; its items are strings, so "1"
            ' keeps rows whose cell 2 is 1 and "ShowAll" clears the filter.
            CType(grid.EditingControl, ComboBox).SelectedItem = "1"
            Press(grid, Keys.Enter)
            Assert.True(ShownRows(grid).All(Function(r) CInt(r.Cells(2).Value) = 1))
            grid.CurrentCell = filters.Cells("filteringComboBoxCell1")
            grid.BeginEdit(False)
            CType(grid.EditingControl, ComboBox).SelectedItem = "ShowAll"
            Press(grid, Keys.Enter)
            Assert.Equal(all, ShownRows(grid).Count)

            ' The tri-state box turns from indeterminate (all) to unchecked (unread), checked (read), indeterminate.
            Click(grid, filters.Cells("filteringCheckBoxCell1"))
            Assert.True(ShownRows(grid).All(Function(r) Not CBool(r.Cells(3).Value)))
            Click(grid, filters.Cells("filteringCheckBoxCell1"))
            Assert.True(ShownRows(grid).All(Function(r) CBool(r.Cells(3).Value)))
            ' Checked keeps only rows whose cell 3 is True, and some rows must be False, so fewer
            ' rows than all are shown.
            Assert.True(ShownRows(grid).Count < all)
            Click(grid, filters.Cells("filteringCheckBoxCell1"))
            Assert.Equal(all, ShownRows(grid).Count)

            grid.CurrentCell = filters.Cells("filteringDateTimeComboBoxCell1")
            grid.BeginEdit(False)
            ' The item joins two dates with a full-width tilde; the assertion treats both ends as
            ' exclusive, so a row dated exactly 5 June 2002 at midnight would fail it.
            CType(grid.EditingControl, ComboBox).SelectedItem = "2002-6-5 ～ 2002-6-15"
            Press(grid, Keys.Enter)
            Dim shown = ShownRows(grid)
            Assert.NotEmpty(shown)
            Assert.True(shown.Count < all)
            Assert.True(shown.All(Function(r) CDate(r.Cells(4).Value) > New Date(2002, 6, 5) AndAlso CDate(r.Cells(4).Value) < New Date(2002, 6, 15)))
        End Using
    End Sub

    <Fact>
    Public Sub FilteringRow_TheLastDateOptionShowsTheDatesAfterTheRange()
        Using p As New DemoPage("Filtering Row")
            Dim grid = p.Grid
            Dim after = "After 2002-6-15"
            grid.CurrentCell = grid.ColumnHeaders(0).Cells("filteringDateTimeComboBoxCell1")
            grid.BeginEdit(False)
            Dim box = CType(grid.EditingControl, ComboBox)
            ' The item text must be among the combo's items, compared as strings, before it is
            ' chosen.
            Assert.Contains(after, box.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
            box.SelectedItem = after
            Press(grid, Keys.Enter)
            Dim late = Function(r As Row) CDate(r.Cells(4).Value) > New Date(2002, 6, 15)
            Assert.NotEmpty(ShownRows(grid))
            Assert.True(ShownRows(grid).All(late))
            ' The shown count must equal the count of every non-new row later than 15 June, so the
            ' filter hides none of them.
            Assert.Equal(grid.Rows.Where(Function(r) Not r.IsNewRow AndAlso late(r)).Count(), ShownRows(grid).Count)
        End Using
    End Sub

    <Fact>
    Public Sub Filtering_CompanyAndDateDropDownsFilterTheRows()
        Using p As New DemoPage("Filtering")
            Dim grid = p.Grid
            Dim company = DropDown(grid, grid.ColumnHeaders(0)("Company"))
            ' The company menu lists "(Show All)" first, then each company once in alphabetical
            ' order.
            Assert.Equal({"(Show All)", "Acme", "Blue Sky", "Green Leaf", "Northwind", "Summit"}, ItemTexts(company).ToArray())
            Choose(company, "Blue Sky")
            Assert.Equal(6, ShownRows(grid).Count)
            ' Cells named "_Company" hold the bound value; six of the 30 rows belong to Blue Sky.
            Assert.True(ShownRows(grid).All(Function(r) CStr(r.Cells("_Company").Value) = "Blue Sky"))
            Choose(DropDown(grid, grid.ColumnHeaders(0)("Company")), "(Show All)")
            Assert.Equal(30, ShownRows(grid).Count)

            Dim dates = DropDown(grid, grid.ColumnHeaders(0)("EmployedDate"))
            Dim texts = ItemTexts(dates)
            Assert.Equal("(Show All)", texts(0))
            Assert.Equal("(Custom...)", texts(1))
            ' One range item per five-year span, starting at a year that divides by five.
            Dim span = New Date(1995, 1, 1).ToString("d") & "～" & New Date(2000, 1, 1).ToString("d")
            ' No two menu items may carry the same text.
            Assert.Equal(texts.Count, texts.Distinct().Count())
            Assert.Contains(span, texts)
            Choose(dates, span)
            Assert.NotEmpty(ShownRows(grid))
            ' Both ends of the span are inclusive here, unlike the filtering row's date range.
            Assert.True(ShownRows(grid).All(Function(r) CDate(r.Cells("_EmployedDate").Value) >= New Date(1995, 1, 1) AndAlso CDate(r.Cells("_EmployedDate").Value) <= New Date(2000, 1, 1)))
        End Using
    End Sub

    <Fact>
    Public Sub CustomFilterFormForDate_OkFiltersTheInclusiveRangeAndCancelKeepsIt()
        Using p As New DemoPage("Filtering")
            Dim grid = p.Grid
            ' opened keeps the pickers' dates as the form shows them, before the answer changes
            ' them.
            Dim opened As Date() = Nothing
            Assert.NotEmpty(AnswerDialogs(Sub() Choose(DropDown(grid, grid.ColumnHeaders(0)("EmployedDate")), "(Custom...)"),
                   Sub(f)
                       Dim fromPicker = Member(Of DateTimePicker)(f, "fromDateTimePicker")
                       Dim toPicker = Member(Of DateTimePicker)(f, "toDateTimePicker")
                       opened = {fromPicker.Value.Date, toPicker.Value.Date}
                       fromPicker.Value = New Date(1991, 1, 1)
                       toPicker.Value = New Date(1998, 11, 7)
                       ClickButton(f, "OK")
                   End Sub))
            ' The form must open on 1 January 1991 to 1 January 2001, with only the date parts
            ' compared.
            Assert.Equal({New Date(1991, 1, 1), New Date(2001, 1, 1)}, opened)
            Dim shown = ShownRows(grid)
            Dim inRange = Function(r As Row) CDate(r.Cells("_EmployedDate").Value) >= New Date(1991, 1, 1) AndAlso CDate(r.Cells("_EmployedDate").Value) <= New Date(1998, 11, 7)
            Assert.True(shown.All(inRange))
            ' The shown count must equal the count of all rows in range, so no row within the
            ' range was hidden.
            Assert.Equal(grid.Rows.Where(inRange).Count(), shown.Count)
            ' An employee hired on the last day of the range stays.
            Assert.Contains(shown, Function(r) CDate(r.Cells("_EmployedDate").Value) = New Date(1998, 11, 7))

            Assert.NotEmpty(AnswerDialogs(Sub() Choose(DropDown(grid, grid.ColumnHeaders(0)("EmployedDate")), "(Custom...)"),
                   Sub(f)
                       ' Cancel after moving the end date must leave the earlier filter in place,
                       ' so the shown count stays the same.
                       Member(Of DateTimePicker)(f, "toDateTimePicker").Value = New Date(2007, 1, 1)
                       ClickButton(f, "Cancel")
                   End Sub))
            Assert.Equal(shown.Count, ShownRows(grid).Count)
        End Using
    End Sub

    <Fact>
    Public Sub ViewMode_SelectionAndEditingFollowTheMode()
        Using p As New DemoPage("View Mode")
            Dim grid = p.Grid
            ' In the page's starting mode a click selects several cells, all in row 1, and F2
            ' cannot start editing.
            Click(grid, Bound(grid.Rows(1), "UserName"))
            Assert.True(grid.SelectedCells.Count > 1)
            Assert.True(grid.SelectedCells.All(Function(c) c.RowIndex = 1))
            Press(grid, Keys.F2)
            Assert.False(grid.IsCurrentCellInEditMode)

            ' The default mode selects only the clicked cell, and F2 edits it.
            p.Item(Of RadioButton)("defaultCheckBox").Checked = True
            Click(grid, Bound(grid.Rows(2), "UserName"))
            Assert.Equal(1, grid.SelectedCells.Count)
            Press(grid, Keys.F2)
            Assert.True(grid.IsCurrentCellInEditMode)
        End Using
    End Sub

    <Fact>
    Public Sub ShortcutKeys_EnterDoesWhatTheChosenActionSays()
        Using p As New DemoPage("Shortcut Keys")
            Dim grid = p.Grid
            ' By default Enter leaves the current cell at row 3, cell 2; the radio buttons then
            ' make it move one row down and one row up.
            Click(grid, grid.Rows(3).Cells(2))
            Press(grid, Keys.Enter)
            Assert.Equal(New CellPosition(3, 2), grid.CurrentCellPosition)
            p.Item(Of RadioButton)("downRadioButton").Checked = True
            Press(grid, Keys.Enter)
            Assert.Equal(New CellPosition(4, 2), grid.CurrentCellPosition)
            p.Item(Of RadioButton)("upRadioButton").Checked = True
            Press(grid, Keys.Enter)
            Assert.Equal(New CellPosition(3, 2), grid.CurrentCellPosition)

            ' The editor sets Enter to move right.
            Assert.NotEmpty(AnswerDialogs(Sub() p.Item(Of Button)("button1").PerformClick(),
                   Sub(f)
                       Dim boxes = f.Controls.OfType(Of ComboBox)().ToList()
                       boxes(0).SelectedItem = Keys.Enter
                       boxes(1).SelectedItem = SelectionActions.MoveRight
                       ' Setting SelectedItem in code does not raise SelectionChangeCommitted,
                       ' which fires only for a user's choice, so the protected
                       ' OnSelectionChangeCommitted is invoked through reflection to stand for the
                       ' user's pick.
                       Dim commit = boxes(1).GetType().GetMethod("OnSelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic)
                       commit.Invoke(boxes(1), {EventArgs.Empty})
                       ClickButton(f, "OK")
                   End Sub))
            Press(grid, Keys.Enter)
            ' After OK, Enter moves one cell right, from cell 2 to cell 3 of row 3.
            Assert.Equal(New CellPosition(3, 3), grid.CurrentCellPosition)
        End Using
    End Sub

    <Fact>
    Public Sub Sorting_HeadersOrderTheRows()
        Using p As New DemoPage("Sorting")
            Dim grid = p.Grid
            ' values lists one named cell's values over the shown rows in display order.
            Dim values = Function(name As String) ShownRows(grid).Select(Function(r) r.Cells(name).Value).ToList()
            Click(grid, grid.ColumnHeaders(0)("stringLengthSortColumnHeaderCell"))
            ' Widths are measured in the grid's font, so the order checked is by drawn text width:
            ' ascending after the first click, descending after the second.
            Dim widths = ShownRows(grid).Select(Function(r) TextRenderer.MeasureText(CStr(r.Cells("CompanyName").Value), grid.Font).Width).ToList()
            Assert.Equal(widths.OrderBy(Function(w) w).ToList(), widths)
            Click(grid, grid.ColumnHeaders(0)("stringLengthSortColumnHeaderCell"))
            widths = ShownRows(grid).Select(Function(r) TextRenderer.MeasureText(CStr(r.Cells("CompanyName").Value), grid.Font).Width).ToList()
            Assert.Equal(widths.OrderByDescending(Function(w) w).ToList(), widths)

            Click(grid, grid.ColumnHeaders(0)("defaultSortColumnHeaderCell"))
            Dim numbers = values("CompanyNo").Select(Function(v) CInt(v)).ToList()
            Assert.Equal(numbers.OrderBy(Function(n) n).ToList(), numbers)
            ' Descending order is chosen from the header's drop-down menu rather than by a second
            ' click.
            Choose(DropDown(grid, grid.ColumnHeaders(0)("defaultSortColumnHeaderCell")), "Sort Descending")
            numbers = values("CompanyNo").Select(Function(v) CInt(v)).ToList()
            Assert.Equal(numbers.OrderByDescending(Function(n) n).ToList(), numbers)

            ' The shades of the zip codes move with their rows: light to dark.
            Click(grid, grid.ColumnHeaders(0)("colorSortColumnHeaderCell"))
            ' Only the alpha channel of each ZipCode back colour is compared, and it must not
            ' decrease down the rows.
            Dim alphas = ShownRows(grid).Select(Function(r) CInt(r.Cells("ZipCode").InheritedStyle.BackColor.A)).ToList()
            Assert.Equal(alphas.OrderBy(Function(a) a).ToList(), alphas)
        End Using
    End Sub

    <Fact>
    Public Sub CellValidator_RangeRejects5000WithTheChosenNotification()
        Using p As New DemoPage("Cell Validator")
            Dim grid = p.Grid
            ' The check boxes choose no line, a cell style, and keeping the focus on an invalid
            ' cell; button1 is clicked after they are set.
            p.Item(Of CheckBox)("lineNotify").Checked = False
            p.Item(Of CheckBox)("cellStyleNotify").Checked = True
            p.Item(Of CheckBox)("focusProcess").Checked = True
            p.Item(Of Button)("button1").PerformClick()
            Dim range = grid.Rows(0).Cells("_range")
            grid.CurrentCell = range
            TypeInto(grid, "5000")
            ' Moving to another cell validates the range cell; 5000 fails, so the current cell
            ' does not change.
            grid.CurrentCell = grid.Rows(0).Cells("_includeList")
            ' The focus stays on the invalid cell, drawn red.
            Assert.Same(range, grid.CurrentCell)
            Assert.Equal(Color.Red, range.InheritedStyle.BackColor)
            TypeInto(grid, "500")
            Dim compare = grid.Rows(0).Cells("_compareValue")
            grid.CurrentCell = compare
            Assert.Same(compare, grid.CurrentCell)
            ' 500 passes, so the move succeeds and the red style is removed.
            Assert.NotEqual(Color.Red, range.InheritedStyle.BackColor)

            ' "Bigger than 10": 5 is rejected, 11 is taken.
            TypeInto(grid, "5")
            grid.CurrentCell = range
            ' While the value is 5 the move away is refused and the compare cell stays current;
            ' after 11 the move to the range cell succeeds.
            Assert.Same(compare, grid.CurrentCell)
            TypeInto(grid, "11")
            grid.CurrentCell = range
            Assert.Same(range, grid.CurrentCell)
        End Using
    End Sub
End Class

''' <summary>The demo page of the Binding folder.</summary>
Public Class Demo2008BindingTests
    <Fact>
    Public Sub CellFormattingAndParsing_GenderShownThreeWaysAndPickingFemaleStoresF()
        Using p As New DemoPage("Cell Formatting and Parsing")
            Dim grid = p.Grid
            Dim shown As New Dictionary(Of String, Object)
            Dim backs As New Dictionary(Of String, Color)
            ' Records the value and back colour the formatting event hands out for each cell of
            ' row 0; the handler is added after the page's, so it sees what the page set.
            AddHandler grid.CellFormatting,
                Sub(s, e)
                    If e.RowIndex = 0 Then
                        shown(e.CellName) = e.Value
                        backs(e.CellName) = e.CellStyle.BackColor
                    End If
                End Sub
            ' Drawing the grid into a bitmap makes it format its cells, which fills the two
            ' dictionaries.
            Using bmp As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, grid.Size))
            End Using
            Dim users = p.Item(Of SampleDataSet)("sampleDataSet").User
            ' The expected text and colour follow the first user's stored gender: F shows Female
            ' on yellow, anything else Male on orange.
            Dim isFemale = users(0).Gender = "F"
            Assert.Equal(If(isFemale, "Female", "Male"), shown("genderText"))
            Assert.Equal(If(isFemale, Color.Yellow, Color.Orange), backs("genderColor"))
            ' textBoxCell3 shows the stored gender code unchanged.
            Assert.Equal(users(0).Gender, shown("textBoxCell3"))

            ' Picking "Female" in a man's row stores "F" at once, before the edit ends.
            Dim row = grid.Rows.First(Function(r) CStr(r.Cells("textBoxCell3").Value) = "M")
            Click(grid, row.Cells("genderText"))
            Assert.True(grid.BeginEdit(False))
            Dim combo = CType(grid.EditingControl, ComboBox)
            ' The combo opens on Male because the row was chosen by its stored M.
            Assert.Equal("Male", combo.SelectedItem)
            combo.SelectedItem = "Female"
            Assert.True(grid.IsCurrentCellInEditMode)
            ' Grid row indexes are taken as table row indexes, so the user rows must stay in table
            ' order for this check to read the edited row.
            Assert.Equal("F", users(row.Index).Gender)
        End Using
    End Sub
End Class

''' <summary>Demo pages of the Cells folder.</summary>
Public Class Demo2008CellsTests
    <Fact>
    Public Sub CommonCellTypes_AllPaintSummaryFollowsTheNumberAndPopupOpensTheColorDialog()
        Using p As New DemoPage("Common Cell Types")
            Dim grid = p.Grid
            Dim row = grid.Rows(0)
            ' The grid is drawn before the summary is read; the summary must read 300 at first and
            ' 200 once the number cell is set to 50.
            Using bmp As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, grid.Size))
            End Using
            Assert.Equal(300D, CDec(row.Cells("summaryCell1").Value))

            grid.CurrentCell = row.Cells("numericUpDownCell1")
            TypeInto(grid, "50")
            Press(grid, Keys.Enter)
            Assert.Equal(200D, CDec(row.Cells("summaryCell1").Value))

            ' F2 on the empty mask cell puts the caret at its start.
            grid.CurrentCell = row.Cells("maskedTextBoxCell1")
            Press(grid, Keys.F2)
            ' Each digit is typed into the editing control, and the mask puts its hyphen after the
            ' third: 1234567 becomes 123-4567.
            For Each c In "1234567"
                TypeChar(grid.EditingControl, c)
            Next
            Press(grid, Keys.Enter)
            Assert.Equal("123-4567", row.Cells("maskedTextBoxCell1").Value)

            ' The popup cell opens its colour dialog; the colour picked there becomes the cell's value.
            Dim popup = CType(row.Cells("popupCell1"), PopupCell)
            AnswerDialogs(Sub() Click(grid, popup),
                   Sub(f)
                       CType(popup.Popup, ColorDialog).Color = Color.Blue
                       ClickButton(f, "OK")
                   End Sub)
            ' The colour is compared by ARGB, since the value read back need not be the named
            ' Blue.
            Assert.Equal(Color.Blue.ToArgb(), CType(popup.Value, Color).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub CustomizedCell_BarsFollowClicksAndKeysListsEditOnDoubleClick()
        Using p As New DemoPage("Customized Cell")
            Dim grid = p.Grid
            ' grid(row, name) picks a cell by row index and cell name; the first two bars start at
            ' 20 and 60.
            Assert.Equal(20, CInt(grid(0, "editedProgressBarCell1").Value))
            Assert.Equal(60, CInt(grid(1, "editedProgressBarCell1").Value))
            Assert.Equal("DoubleClick to edit", grid(2, "checkedListBoxCell1").InheritedStyle.NullValue)

            ' A click at three quarters of the bar sets 75; "+" and Right add one each.
            Dim bar = grid(0, "editedProgressBarCell1")
            ' Integer division puts the click at three quarters of the cell's width, e.g. x 75 of
            ' a 100-pixel bar; 77 is read only after the current cell moves to row 1, which ends
            ' the edit.
            Click(grid, bar, bar.Width * 3 \ 4)
            Assert.True(grid.IsCurrentCellInEditMode)
            Press(grid, Keys.Add)
            Press(grid, Keys.Right)
            grid.CurrentCell = grid(1, "editedProgressBarCell1")
            Assert.Equal(77, CInt(grid(0, "editedProgressBarCell1").Value))

            ' A double-click opens the list with the cell's items checked.
            Dim list = grid(1, "checkedListBoxCell1")
            ' The first click makes the cell current; the second, a double-click, opens the list
            ' editor.
            Click(grid, list)
            Click(grid, list, clicks:=2)
            Dim editor = CType(grid.EditingControl, CheckedListBox)
            Assert.Equal({"Item1", "Item2", "Item3"}, editor.Items.Cast(Of Object)().Select(Function(i) CStr(i)).ToArray())
            ' Row 1's value checks Item2 and Item3; once Item1 is checked too and the edit ends by
            ' moving away, the value is the checked items joined by CRLF in list order.
            Assert.Equal({"Item2", "Item3"}, editor.CheckedItems.Cast(Of Object)().Select(Function(i) CStr(i)).ToArray())
            editor.SetItemChecked(0, True)
            grid.CurrentCell = grid(0, "checkedListBoxCell1")
            Assert.Equal("Item1" & vbCrLf & "Item2" & vbCrLf & "Item3", grid(1, "checkedListBoxCell1").Value)
        End Using
    End Sub
End Class

''' <summary>Demo pages of the Data folder.</summary>
Public Class Demo2008DataTests
    <Fact>
    Public Sub AddOrRemoveColumn_ValuesSurviveByNameAndButtonsStopAtTheLimits()
        Using p As New DemoPage("Add or Remove Column")
            Dim grid = p.Grid
            Dim add = p.Item(Of Button)("addButton")
            Dim remove = p.Item(Of Button)("removeButton")
            ' Each unbound cell's value is its "(row, column)" counted from 1: row 0, cell 1 reads
            ' (1, 2), and row 18, cell 4 reads (19, 5).
            Assert.Equal("(1, 2)", grid(0, 1).Value)
            Assert.Equal("(19, 5)", grid(18, 4).Value)
            grid.CurrentCellPosition = New CellPosition(3, 2)
            add.PerformClick()
            ' Adding gives six cells per row and a header captioned Column5, while existing values
            ' and the current cell position are kept.
            Assert.Equal(6, grid.Rows(0).Cells.Count)
            Assert.Equal("Column5", grid.ColumnHeaders(0).Cells.Last().Value)
            Assert.Equal("(1, 2)", grid(0, 1).Value)
            Assert.Equal(New CellPosition(3, 2), grid.CurrentCellPosition)
            ' The add button disables itself at 11 cells per row, the remove button at one cell.
            While add.Enabled
                add.PerformClick()
            End While
            Assert.Equal(11, grid.Rows(0).Cells.Count)
            remove.PerformClick()
            ' After one of the 11 is removed, cell 4 of row 18 still holds its value, so values
            ' are kept by name rather than rebuilt.
            Assert.Equal("(19, 5)", grid(18, 4).Value)
            While remove.Enabled
                remove.PerformClick()
            End While
            Assert.Equal(1, grid.Rows(0).Cells.Count)
            Assert.True(add.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' EmployeeDatas is looked up by name in the page assembly and its Datas field is read with no
    ''' instance, so the list is shared state that the virtual grid edits.
    ''' </summary>
    Private Shared Function Employees() As IList
        Dim type = GetType(Demo2008.Demo.Data.DataModeUserControl).Assembly.GetType("Demo2008.Demo.Data.EmployeeDatas")
        Return CType(type.GetField("Datas").GetValue(Nothing), IList)
    End Function

    Private Shared Function FirstName(employee As Object) As String
        Return CStr(employee.GetType().GetProperty("FirstName").GetValue(employee))
    End Function

    <Fact>
    Public Sub DataMode_VirtualEditsAddsAndDeletesPersistAndEscCancels()
        Using p As New DemoPage("Data Mode")
            ' The data-bound tab holds seven employees besides its new row, and the unbound grid's
            ' cell reads its own position counted from 1.
            Assert.Equal(7, p.Item(Of GcMultiRow)("gcMultiRowDatabinding").Rows.Where(Function(r) Not r.IsNewRow).Count())
            Assert.Equal("(2, 3)", p.Item(Of GcMultiRow)("gcMultiRowUnbound")(2, 3).Value)
            ' Selecting the third tab shows the virtual-mode grid before it is used.
            p.Item(Of TabControl)("tabControl1").SelectedIndex = 2
            Pump()
            Dim grid = p.Item(Of GcMultiRow)("gcMultiRowVirtual")
            Dim list = Employees()
            Dim count = list.Count
            ' One row more than there are employees: the virtual grid ends with its new row.
            Assert.Equal(count + 1, grid.RowCount)
            Assert.Equal(FirstName(list(0)), grid(0, "_firstName").Value)

            ' Two edits of one row are both kept when the row is left.
            grid.CurrentCell = grid(0, "_firstName")
            TypeInto(grid, "Edited")
            grid.CurrentCell = grid(0, "_lastName")
            TypeInto(grid, "EE")
            grid.CurrentCell = grid(1, "_firstName")
            Assert.Equal("Edited", FirstName(list(0)))
            Assert.Equal("EE", list(0).GetType().GetProperty("LastName").GetValue(list(0)))

            ' Typing in the new row adds an employee when the row is left.
            grid.CurrentCell = grid(count, "_firstName")
            TypeInto(grid, "Added")
            Press(grid, Keys.Enter)
            Assert.Equal(count + 2, grid.RowCount)
            grid.CurrentCell = grid(0, "_firstName")
            Assert.Equal(count + 1, list.Count)
            Assert.Equal("Added", FirstName(list(count)))

            ' Esc in a row being edited takes the edit back.
            grid.CurrentCell = grid(1, "_firstName")
            TypeInto(grid, "Dropped")
            Press(grid, Keys.Enter)
            ' Enter ends the cell edit while the row is still being edited, so Escape then
            ' discards the row's change before the cell moves on.
            Press(grid, Keys.Escape)
            grid.CurrentCell = grid(2, "_firstName")
            Assert.NotEqual("Dropped", FirstName(list(1)))

            ' Delete on the added row, picked by its header, takes the employee away.
            Click(grid, grid.Rows(count).Cells.OfType(Of RowHeaderCell)().First())
            Press(grid, Keys.Delete)
            Assert.Equal(count, list.Count)
            ' Datas is a shared field, so the edits above would be seen by later tests; the first
            ' employee's names are set back to fixed values.
            list(0).GetType().GetProperty("FirstName").SetValue(list(0), "Marshall")
            list(0).GetType().GetProperty("LastName").SetValue(list(0), "MB")
        End Using
    End Sub
End Class

''' <summary>Demo pages of the Layout folder.</summary>
Public Class Demo2008LayoutTests
    <Fact>
    Public Sub FreezeAndSplit_PanesScrollApartAndFreezeHoldsTheRowsAndCellsBeforeTheCurrentCell()
        Using p As New DemoPage("Freeze and Split")
            Dim grid = p.Grid
            Dim vbar = grid.Controls.OfType(Of VScrollBar)().Single()
            Dim hbar = grid.Controls.OfType(Of HScrollBar)().Single()
            ' press invokes the grid's protected OnMouseDown with a left single click at the given
            ' grid point, so the pane under that point takes the click without the real mouse.
            Dim press = Sub(x As Integer, y As Integer) GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
            Assert.Equal(40, ShownRows(grid).Count)
            ' The page starts split both ways, with two horizontal and two vertical viewports.
            Assert.Equal(2, grid.GetHorizontalViewportCount())
            Assert.Equal(2, grid.GetVerticalViewportCount())
            ' The scroll bar moves the top panes, here to their end; a click in the taller bottom ones, which still
            ' show the first rows, selects the clicked row and leaves them there.
            Dim first = Bounds(grid, grid(0, 1)), bottom = grid.Height - hbar.Height - 10
            ' Maximum - LargeChange + 1 is the largest Value a user can reach with the bar.
            vbar.Value = vbar.Maximum - vbar.LargeChange + 1
            press(first.X + 5, bottom)
            Assert.Equal(0, vbar.Value)
            Assert.True(Bounds(grid, grid.CurrentCell).Contains(first.X + 5, bottom))
            vbar.Value = 2 * vbar.LargeChange
            press(first.X + 5, first.Y + 5)
            ' Scrolling the top pane by five row heights puts row 5 at its top, so the click at
            ' the first cell's old spot lands on row 5, cell 1.
            vbar.Value = 5 * grid.Rows(0).Height
            press(first.X + 5, first.Y + 5)
            Assert.Equal(New CellPosition(5, 1), grid.CurrentCellPosition)
            ' With the bottom pane two pages down, removing the split keeps the top pane's position.
            press(first.X + 5, bottom)
            ' button2 removes the vertical split and the bar keeps its five row heights; button3
            ' then removes the horizontal split.
            p.Item(Of Button)("button2").PerformClick()
            Assert.Equal(1, grid.GetVerticalViewportCount())
            Assert.Equal(5 * grid.Rows(0).Height, vbar.Value)
            p.Item(Of Button)("button3").PerformClick()
            Assert.Equal(1, grid.GetHorizontalViewportCount())
            ' Frozen at row 4, cell 3: the rows above and the cells left of it stay put while the rest scroll.
            vbar.Value = 0
            ' With row 3, cell 2 current, freezing holds rows 0 to 2 and the cells left of cell 2;
            ' grid(2, 1) lies in that corner and grid(5, 3) outside it.
            Click(grid, grid(3, 2))
            p.Item(Of Button)("button4").PerformClick()
            Dim frozen = Bounds(grid, grid(2, 1)), moving = Bounds(grid, grid(5, 3))
            vbar.Value = 3 * grid.Rows(0).Height
            hbar.Value = 100
            Assert.Equal(frozen, Bounds(grid, grid(2, 1)))
            Dim moved = Bounds(grid, grid(5, 3))
            ' The outer cell must move both up and left once both bars scroll; its new rectangle
            ' is the failure message.
            Assert.True(moved.X < moving.X AndAlso moved.Y < moving.Y, moved.ToString())
            ' button1 splits the grid again into two vertical viewports.
            p.Item(Of Button)("button1").PerformClick()
            Assert.Equal(2, grid.GetVerticalViewportCount())
        End Using
    End Sub

    <Fact>
    Public Sub RowHeaderAndFooter_SenderAndImportanceAreFrozenAndTheRestScrolls()
        Using p As New DemoPage("Row Header and Footer")
            Dim grid = p.Grid
            ' FreezeLeftCellName and FreezeRightCellName name the cells frozen at each side, bound
            ' in row 0 to Sender and Importance.
            Assert.Equal("Sender", grid.Rows(0).Cells(grid.FreezeLeftCellName).DataField)
            Assert.Equal("Importance", grid.Rows(0).Cells(grid.FreezeRightCellName).DataField)
            ' The row is wider than the grid: Importance shows at the right edge from the start; scrolled sideways, the
            ' middle moves and the frozen cells stay put.
            Dim row = grid.Rows(0)
            Dim sender = Bounds(grid, Bound(row, "Sender"))
            Dim subject = Bounds(grid, Bound(row, "Subject"))
            Dim importance = Bounds(grid, Bound(row, "Importance"))
            ' Importance's right edge must lie within the client width before any scrolling.
            Assert.InRange(importance.Right, 0, grid.ClientSize.Width)
            Dim bar = grid.Controls.OfType(Of HScrollBar)().Single(Function(b) b.Visible)
            ' Maximum - LargeChange is one short of the largest reachable Value, so the bar is
            ' scrolled almost to its end.
            bar.Value = bar.Maximum - bar.LargeChange
            Pump(2)
            Assert.Equal(sender, Bounds(grid, Bound(row, "Sender")))
            Assert.True(Bounds(grid, Bound(row, "Subject")).X < subject.X)
            Assert.Equal(importance, Bounds(grid, Bound(row, "Importance")))
        End Using
    End Sub

    <Fact>
    Public Sub RowHeaderAndFooter_SenderAndImportanceAreTintedByTheirOneColourGradient()
        Using p As New DemoPage("Row Header and Footer")
            Dim grid = p.Grid
            Dim sender = Bounds(grid, Bound(grid.Rows(1), "Sender"))
            Dim importance = Bounds(grid, Bound(grid.Rows(1), "Importance"))
            Using bmp As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, grid.Size))
                ' Each pixel lies 3 pixels inside a corner of a frozen cell of row 1, at Sender's
                ' right side and Importance's left side, and must match an exact colour.
                Assert.Equal(Color.FromArgb(235, 237, 200).ToArgb(), bmp.GetPixel(sender.Right - 3, sender.Top + 3).ToArgb())
                Assert.Equal(Color.FromArgb(167, 255, 187).ToArgb(), bmp.GetPixel(importance.Left + 3, importance.Top + 3).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StandardGrid_EightCaptionedColumnsRowHeaderAndZebraRows()
        Using p As New DemoPage("Standard Grid")
            Dim grid = p.Grid
            Assert.Equal(20, ShownRows(grid).Count)
            ' The first eight cells of the header section carry these captions in this order.
            Assert.Equal({"FirstName", "FamilyName", "Gender", "ZipCode", "Address1", "Address2", "PhoneNo", "RegistrationDate"},
                         Enumerable.Range(0, 8).Select(Function(i) CStr(grid.ColumnHeaders(0).Cells(i).Value)).ToArray())
            ' Cell 0 of a row is the row header, so the data cells start at index 1.
            Assert.IsType(Of RowHeaderCell)(grid.Rows(0).Cells(0))
            Assert.Equal(p.Item(Of SampleDataSet)("sampleDataSet1").Customers(0).FirstName, Bound(grid.Rows(0), "FirstName").Value)
            ' Rows 0 and 1 differ in back colour, giving the zebra pattern.
            Assert.NotEqual(grid.Rows(0).Cells(1).InheritedStyle.BackColor, grid.Rows(1).Cells(1).InheritedStyle.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Zoom_TrackBarAndCtrlWheelSetTheFactorAndTheLabelFollows()
        Using p As New DemoPage("Zoom")
            Dim grid = p.Grid
            Dim label = p.Item(Of Label)("label1")
            ' The page opens at 2.5, shown as 250% because the #0% format multiplies by 100.
            Assert.Equal(2.5F, grid.ZoomFactor)
            Assert.Equal(2.5F.ToString("#0%"), label.Text)
            Dim bar = p.Item(Of TrackBar)("trackBar1")
            bar.Value = 10
            ' Setting Value raises no Scroll event, so the protected OnScroll is invoked to run
            ' the page's handler; track value 10 gives 0.55, compared to three decimals.
            bar.GetType().GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, {EventArgs.Empty})
            Assert.Equal(0.55F, grid.ZoomFactor, 3)
            Assert.Equal(0.55F.ToString("#0%"), label.Text)
        End Using
    End Sub
End Class

''' <summary>The demo page of the Others folder.</summary>
Public Class Demo2008OthersTests
    <Fact>
    Public Sub SingleRow_ToolbarPagesThroughTheEmployeesOneAtATime()
        Using p As New DemoPage("Single Row")
            Dim grid = p.Grid
            Dim bar = p.Item(Of VScrollBar)("vScrollBar1")
            Dim strip = p.Item(Of ToolStrip)("toolStrip1")
            ' Maximum 29 is the last row index, so the bar has one position per employee, 30 in
            ' all.
            Assert.Equal(29, bar.Maximum)
            ' The grid is sized to one record.
            Assert.True(grid.Height < 2 * CInt(grid.Rows(0).Height * grid.ZoomFactor), grid.Height.ToString())
            ' Toolbar items 0 to 3 act as first, previous, next and last: next goes to row 1, last
            ' to 29, previous to 28 and first to 0, with the scroll bar following the row.
            strip.Items(2).PerformClick()
            Assert.Equal(1, grid.CurrentCellPosition.RowIndex)
            Assert.Equal(1, bar.Value)
            strip.Items(3).PerformClick()
            Assert.Equal(29, grid.CurrentCellPosition.RowIndex)
            strip.Items(1).PerformClick()
            Assert.Equal(28, grid.CurrentCellPosition.RowIndex)
            strip.Items(0).PerformClick()
            Assert.Equal(0, grid.CurrentCellPosition.RowIndex)
            Assert.Equal(0, bar.Value)
        End Using
    End Sub
End Class

''' <summary>The demo page of the Performance folder, its splash form, and the browser itself.</summary>
Public Class Demo2008PerformanceTests
    <Fact>
    Public Sub Rows100000_SplashCentredOnTheHostWhileAHundredThousandRowsBind()
        Dim splash As Form = Nothing
        Dim splashBounds As Rectangle
        ' A 1 ms timer polls the open forms while the page is built and keeps the first
        ' CreatingDataForm seen, with its bounds, before it closes.
        Dim timer As New Timer With {.Interval = 1}
        AddHandler timer.Tick,
            Sub()
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) TypeOf x Is Demo2008.Demo.Performance.CreatingDataForm)
                If f IsNot Nothing AndAlso splash Is Nothing Then
                    splash = f
                    splashBounds = f.Bounds
                End If
            End Sub
        timer.Start()
        Using p As New DemoPage("100,000 Rows")
            timer.Stop()
            Assert.NotNull(splash)
            Assert.Equal(FormBorderStyle.None, splash.FormBorderStyle)
            ' By the time the page exists the splash form has been disposed.
            Assert.True(splash.IsDisposed)
            Dim host = p.Page.Parent
            Dim centre = host.PointToScreen(New Point(host.Width \ 2, host.Height \ 2))
            ' The splash's centre must lie within 2 pixels of the host panel's centre on screen,
            ' with both halves taken by integer division.
            Assert.InRange(splashBounds.X + splashBounds.Width \ 2, centre.X - 2, centre.X + 2)
            Assert.InRange(splashBounds.Y + splashBounds.Height \ 2, centre.Y - 2, centre.Y + 2)
            Assert.Equal(100000, p.Grid.Rows.Where(Function(r) Not r.IsNewRow).Count())
            ' The last of the 100,000 rows, index 99999, holds Text99999 in cell 1.
            Assert.Equal("Text99999", p.Grid(99999, 1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Browser_ListsTheDemoPagesByFolderAndShowsTheChosenOne()
        Using form As New MainForm()
            form.Show()
            Pump()
            Dim tree = form.Controls.OfType(Of TreeView)().First()
            ' Folder nodes come in ordinal order of each namespace's last part, as FillDemoList's
            ' SortedDictionary keeps them.
            Assert.Equal({"Appearance", "Behavior", "Binding", "Cells", "Data", "Layout", "Others", "Performance"},
                         tree.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
            ' Page counts per folder in the same order, 29 pages in all.
            Assert.Equal({10, 7, 1, 2, 2, 5, 1, 1}, tree.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Nodes.Count).ToArray())
            ' Nodes(5) is Layout, whose pages are sorted by title; Zoom is found by its text.
            tree.SelectedNode = tree.Nodes(5).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Zoom")
            Pump()
            Dim first = form.CurrentDemo
            Assert.Equal("Zoom", first.Title)
            Assert.True(first.Visible)
            Assert.Contains("zoom", first.Description)
            ' Nodes(0).Nodes(0) is the first Appearance page by ordinal title; choosing it makes
            ' ShowDemo remove and dispose the Zoom page before building the next.
            tree.SelectedNode = tree.Nodes(0).Nodes(0)
            Pump()
            Assert.True(first.IsDisposed)
            Assert.Equal("Alternating Rows", form.CurrentDemo.Title)
        End Using
    End Sub
End Class
