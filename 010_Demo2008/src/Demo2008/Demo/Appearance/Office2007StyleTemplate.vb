Namespace Demo2008.Demo.Appearance
'''<summary>
'''The mail list template of the Office2007 Style page (unbound, 100 rows) and of the Freeze and
'''Split page (bound to Mails): a row header "rowHeaderCell1", one text cell per Mails field, and
'''one column header section that holds header cells only, which the pages restyle.
'''</summary>
<System.ComponentModel.ToolboxItem(True)>
Public NotInheritable Class Office2007StyleTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell

    ' Field, caption and width of each column, left to right; the row is wider than half the
    ' grid, so the Freeze and Split page's vertical split has columns on both sides.
    Private Shared ReadOnly Fields As String() = {"Sender", "Recipient", "CC", "Subject", "ReceivedTime", "SentTime", "WrittenOn", "Size", "Importance", "Flag"}
    Private Shared ReadOnly Captions As String() = {"From", "To", "CC", "Subject", "Received", "Sent", "Written On", "Size", "Importance", "Flag"}
    Private Shared ReadOnly Widths As Integer() = {150, 150, 150, 200, 120, 120, 120, 60, 70, 50}

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Const headerWidth As Integer = 40
        Const rowHeight As Integer = 21
        Const headerHeight As Integer = 24
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()

        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(headerWidth, headerHeight)
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)

        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(headerWidth, rowHeight)
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.Row.Cells.Add(Me.rowHeaderCell1)

        Dim x As Integer = headerWidth
        For i As Integer = 0 To Fields.Length - 1
            Dim header As New GrapeCity.Win.MultiRow.ColumnHeaderCell()
            header.Location = New System.Drawing.Point(x, 0)
            header.Name = "columnHeaderCell" & (i + 1).ToString()
            header.Size = New System.Drawing.Size(Widths(i), headerHeight)
            header.Value = Captions(i)
            Me.columnHeaderSection1.Cells.Add(header)

            Dim cell As New GrapeCity.Win.MultiRow.TextBoxCell()
            cell.DataField = Fields(i)
            cell.Location = New System.Drawing.Point(x, 0)
            cell.Name = "textBoxCell" & (i + 1).ToString()
            cell.Size = New System.Drawing.Size(Widths(i), rowHeight)
            cell.TabIndex = i
            Me.Row.Cells.Add(cell)
            x += Widths(i)
        Next
        Me.Row.Height = rowHeight
        Me.columnHeaderSection1.Height = headerHeight
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = x
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
End Namespace
