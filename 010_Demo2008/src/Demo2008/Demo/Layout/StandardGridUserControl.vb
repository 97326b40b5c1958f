' Builds a plain data-bound grid. The load handler binds the customers binding source, installs
' the template made by CreateTemplate and then fills the Customers table. CreateTemplate defines
' eight data-bound cells and hands clones of them to Template.CreateGridTemplate. It then edits
' the generated column header row, setting each caption, centring its text and setting its size.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Layout
Partial Public Class StandardGridUserControl
    Inherits DemoBaseUserControl
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub StandardGridUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.gcMultiRow1.DataSource = Me.CustomersBindingSource
        Me.gcMultiRow1.Template = Me.CreateTemplate()
        Me.gcMultiRow1.AllowUserToAddRows = False
        Me.CustomersTableAdapter.Fill(Me.sampleDataSet1.Customers)
    End Sub

    ''' <summary>
    ''' Each data cell's width here is repeated in the matching header cell below. Changing one
    ''' width without the other puts the headers out of line with their columns.
    ''' </summary>
    Private Function CreateTemplate() As Template
        Dim gridStyles As AutoGenerateGridTemplateStyles = CType(7, AutoGenerateGridTemplateStyles)
        Dim cells As List(Of Cell) = New List(Of Cell)()
        Dim c1 As TextBoxCell = New TextBoxCell() With {.Size = New Size(80, 21), .DataField = "FirstName"}
        Dim c2 As TextBoxCell = New TextBoxCell() With {.Size = New Size(80, 21), .DataField = "FamilyName"}
        ' The Gender combo offers only the two items added on the next line.
        Dim c3 As ComboBoxCell = New ComboBoxCell() With {.Size = New Size(80, 21), .ShowDropDownButton = CType(2, CellButtonVisibility), .DataField = "Gender"}
        c3.Items.AddRange(New String() {"F", "M"})
        Dim c4 As TextBoxCell = New TextBoxCell() With {.Size = New Size(100, 21), .DataField = "ZipCode"}
        Dim c5 As TextBoxCell = New TextBoxCell() With {.Size = New Size(120, 21), .DataField = "Address1"}
        Dim c6 As TextBoxCell = New TextBoxCell() With {.Size = New Size(120, 21), .DataField = "Address2"}
        Dim c7 As TextBoxCell = New TextBoxCell() With {.Size = New Size(100, 21), .DataField = "PhoneNo"}
        Dim c8 As DateTimePickerCell = New DateTimePickerCell() With {.Size = New Size(100, 21), .ShowDropDownButton = CType(2, CellButtonVisibility), .DataField = "RegistrationDate"}
        cells.Add(c1)
        cells.Add(c2)
        cells.Add(c3)
        cells.Add(c4)
        cells.Add(c5)
        cells.Add(c6)
        cells.Add(c7)
        cells.Add(c8)

        ' The header row below is indexed up to Cells(8), one past the eight data cells. That last
        ' header cell is given width 50, the same value passed as the final argument here.
        Dim gridTemplate As Template = Template.CreateGridTemplate(Me.CreateIEnumerableCells(cells), 1000, gridStyles, 50)
        gridTemplate.ColumnHeadersDefaultHeaderCellStyle.Font = New Font("Microsoft Sans Serif", 9.0F)
        gridTemplate.RowsDefaultHeaderCellStyle.Font = New Font("Microsoft Sans Serif", 9.0F)

        '列見出しの設定 
        With gridTemplate.Row
            ' Header indexes 0 to 7 are matched by caption to the data cells in the order they
            ' were added to the list. Reordering the Add calls means reordering these captions and
            ' widths too.
            With gridTemplate.ColumnHeaders(0)
                .Height = 25
                .Cells(0).Value = "FirstName"
                ' TryCast yields Nothing when the cell is not a HeaderCell, and reading .Style on
                ' Nothing would raise a NullReferenceException.
                TryCast(.Cells(0), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(0).Size = New Size(80, 25)
                .Cells(1).Value = "FamilyName"
                TryCast(.Cells(1), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(1).Size = New Size(80, 25)
                .Cells(2).Value = "Gender"
                TryCast(.Cells(2), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(2).Size = New Size(80, 25)
                .Cells(3).Value = "ZipCode"
                TryCast(.Cells(3), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(3).Size = New Size(100, 25)
                .Cells(4).Value = "Address1"
                TryCast(.Cells(4), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(4).Size = New Size(120, 25)
                .Cells(5).Value = "Address2"
                TryCast(.Cells(5), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(5).Size = New Size(120, 25)
                .Cells(6).Value = "PhoneNo"
                TryCast(.Cells(6), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(6).Size = New Size(100, 25)
                .Cells(7).Value = "RegistrationDate"
                TryCast(.Cells(7), HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter
                .Cells(7).Size = New Size(100, 25)
                .Cells(8).Size = New Size(50, 25)

            End With
        End With

        Return gridTemplate
    End Function

    ''' <summary>
    ''' Returns a new list of clones in the same order as the input, so the template generator never
    ''' receives the original cell objects. An empty input gives an empty list, and a clone that is
    ''' not a Cell is stored as Nothing.
    ''' </summary>
    Private Function CreateIEnumerableCells(ByVal cells As IEnumerable(Of Cell)) As IEnumerable(Of Cell)
        Dim copiedCells As List(Of Cell) = New List(Of Cell)()
        For Each sourceCell As Cell In cells
            copiedCells.Add(TryCast(sourceCell.Clone(), Cell))
        Next

        Return copiedCells
    End Function
End Class
End Namespace
