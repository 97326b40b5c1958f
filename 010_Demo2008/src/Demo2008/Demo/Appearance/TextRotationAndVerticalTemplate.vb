' Builds the one-row sample template at construction: a 40-pixel corner and row header, then seven
' sample columns placed left to right by AddSample, each pairing a captioned header with a text
' cell whose CellStyle draws its text one way. Row.Height is set before any cell is added, because
' AddSample sizes each text cell to the row's height at the moment it runs. Each AddSample call
' returns the next free x, so the template's width ends as 40 + 3×90 + 2×70 + 2×100 = 650.
Namespace Demo2008.Demo.Appearance
'''<summary>
'''The one-row template of the Text Rotation and Vertical page: each cell holds a preset text whose
'''style shows one way of drawing it (TextAngle, TextVertical, TextEffect, underlined fonts); the
'''row header "rowHeaderCell1" is frozen by the page.
'''</summary>
<System.ComponentModel.ToolboxItem(True)>
Public NotInheritable Class TextRotationAndVerticalTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer = Nothing
    Private columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private cornerHeaderCell1 As GrapeCity.Win.MultiRow.CornerHeaderCell
    Private rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>Adds a header over a sample cell that shows text in the given style.</summary>
    Private Function AddSample(ByVal x As Integer, ByVal width As Integer, ByVal caption As String, ByVal text As String, ByVal style As GrapeCity.Win.MultiRow.CellStyle) As Integer
        ' The index is the row's cell count before this cell is added; the row header holds index
        ' 0, so the first sample's header and text cell both end in 1, the next pair in 2, and so
        ' on.
        Dim index As Integer = Me.Row.Cells.Count
        Dim header As New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        header.Location = New System.Drawing.Point(x, 0)
        header.Name = "columnHeaderCell" & index.ToString()
        header.Size = New System.Drawing.Size(width, 24)
        header.Value = caption
        Me.columnHeaderSection1.Cells.Add(header)

        Dim cell As New GrapeCity.Win.MultiRow.TextBoxCell()
        cell.Location = New System.Drawing.Point(x, 0)
        cell.Name = "textBoxCell" & index.ToString()
        cell.Size = New System.Drawing.Size(width, Me.Row.Height)
        cell.Style = style
        cell.TabIndex = index
        cell.Value = text
        Me.Row.Cells.Add(cell)
        Return x + width
    End Function

    ''' <summary>
    ''' Each call makes a new CellStyle, so the three angled samples share no style object and
    ''' differ only in TextAngle.
    ''' </summary>
    Private Shared Function Angled(ByVal angle As Single) As GrapeCity.Win.MultiRow.CellStyle
        Dim style As New GrapeCity.Win.MultiRow.CellStyle()
        style.TextAngle = angle
        style.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Return style
    End Function

    Private Sub InitializeComponent()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.cornerHeaderCell1 = New GrapeCity.Win.MultiRow.CornerHeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Row.Height = 160
        Me.columnHeaderSection1.Height = 24
        Me.columnHeaderSection1.Name = "columnHeaderSection1"

        Me.cornerHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.cornerHeaderCell1.Name = "cornerHeaderCell1"
        Me.cornerHeaderCell1.Size = New System.Drawing.Size(40, 24)
        Me.columnHeaderSection1.Cells.Add(Me.cornerHeaderCell1)
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(40, Me.Row.Height)
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.Row.Cells.Add(Me.rowHeaderCell1)

        Dim x As Integer = 40
        x = AddSample(x, 90, "TextAngle 45", "Rotated 45", Angled(45.0!))
        x = AddSample(x, 90, "TextAngle 90", "Rotated 90", Angled(90.0!))
        x = AddSample(x, 90, "TextAngle -30", "Rotated -30", Angled(-30.0!))

        Dim vertical As New GrapeCity.Win.MultiRow.CellStyle()
        vertical.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.True
        vertical.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter
        x = AddSample(x, 70, "TextVertical", "Vertical text", vertical)

        Dim verticalUnderline As New GrapeCity.Win.MultiRow.CellStyle()
        verticalUnderline.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.True
        verticalUnderline.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter
        verticalUnderline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline)
        x = AddSample(x, 70, "Vertical underline", "Underlined", verticalUnderline)

        Dim shadow As New GrapeCity.Win.MultiRow.CellStyle()
        shadow.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        shadow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        shadow.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        x = AddSample(x, 100, "TextEffect Shadow", "Shadow", shadow)

        Dim flat As New GrapeCity.Win.MultiRow.CellStyle()
        flat.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        flat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        flat.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        x = AddSample(x, 100, "TextEffect Flat", "Flat", flat)

        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = x
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
End Namespace
