' Sets up a MultiRow grid with a template and 100 rows, then lets four radio buttons switch the
' Office 2007 color scheme of its scroll bars, splitter, cell borders and header cells. Each radio
' handler ignores the event raised by the button being unchecked, so one change of selection
' applies a scheme once. ChangeColorScheme sets the grid-level styles, recolors the template's row
' header and first column header section through ChangeHeaderCellColorScheme, and then assigns the
' template back to the grid.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance

    Partial Public Class Office2007StyleUserControl
        Inherits Demo.DemoBaseUserControl

        Public Sub New()

            ' This call is required by the designer.
            InitializeComponent()

        End Sub

        Private Sub Office2007StyleUserControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            Me.gcMultiRow1.Template = New Office2007StyleTemplate()
            Me.gcMultiRow1.AllowUserToDeleteRows = False
            Me.gcMultiRow1.RowCount = 100
            Me.gcMultiRow1.RestoreValue = True
            ' If this changes the button's state, its CheckedChanged handler runs and applies the
            ' blue scheme at startup.
            Me.blueRadioButton.Checked = True

        End Sub

        Private Sub blueRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles blueRadioButton.CheckedChanged

            ' Switching buttons raises CheckedChanged on both the old and the new button, and only
            ' the newly checked one should act.
            If Not Me.blueRadioButton.Checked Then
                Return
            End If
            Me.ChangeColorScheme(Office2007Style.Office2007Blue)

        End Sub
        Private Sub silverRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles silverRadioButton.CheckedChanged

            If Not Me.silverRadioButton.Checked Then
                Return
            End If
            Me.ChangeColorScheme(Office2007Style.Office2007Silver)

        End Sub

        Private Sub blackRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles blackRadioButton.CheckedChanged

            If Not Me.blackRadioButton.Checked Then
                Return
            End If
            Me.ChangeColorScheme(Office2007Style.Office2007Black)

        End Sub

        Private Sub noneRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles noneRadioButton.CheckedChanged

            If Not Me.noneRadioButton.Checked Then
                Return
            End If
            Me.ChangeColorScheme(Office2007Style.None)

        End Sub
        Private Sub ChangeColorScheme(ByVal office2007Style1 As Office2007Style)
            Me.gcMultiRow1.ScrollBarOffice2007Style = office2007Style1
            Me.gcMultiRow1.SplitOffice2007Style = office2007Style1
            ' With no Office style, grid cells get a custom light border color, and any styled
            ' scheme uses Silver.
            If office2007Style1 = Office2007Style.None Then
                Me.gcMultiRow1.DefaultCellStyle.Border = New GrapeCity.Win.MultiRow.Border(CType(6, LineStyle), System.Drawing.Color.FromArgb(208, 215, 229))

            Else
                Me.gcMultiRow1.DefaultCellStyle.Border = New GrapeCity.Win.MultiRow.Border(CType(6, LineStyle), System.Drawing.Color.Silver)

            End If
            Dim rowHeader As RowHeaderCell
            Dim currentTemplate As Template = Me.gcMultiRow1.Template
            ' The template's row must hold a RowHeaderCell named rowHeaderCell1, or Nothing is
            ' passed on.
            rowHeader = TryCast(currentTemplate.Row("rowHeaderCell1"), RowHeaderCell)
            ChangeHeaderCellColorScheme(rowHeader, office2007Style1)
            ' Only the first column header section is visited, and each of its cells is expected
            ' to be a HeaderCell.
            For index As Integer = 0 To currentTemplate.ColumnHeaders(0).Cells.Count - 1 Step 1
                Dim columnHeaderCell As HeaderCell = TryCast(currentTemplate.ColumnHeaders(0).Cells(index), HeaderCell)
                ChangeHeaderCellColorScheme(columnHeaderCell, office2007Style1)
            Next
            ' The header edits were made on the template object, so it is assigned back to the
            ' grid.
            Me.gcMultiRow1.Template = currentTemplate
        End Sub

        ''' <summary>
        ''' Each Office scheme gets its own border color, while Case Else, reached by None, removes
        ''' the header border by using LineStyle.None with Color.Empty.
        ''' </summary>
        Private Sub ChangeHeaderCellColorScheme(ByVal cell As HeaderCell, ByVal office2007Style1 As Office2007Style)
            cell.Office2007Style = office2007Style1
            Select Case office2007Style1
                Case Office2007Style.Office2007Black
                    cell.Style.Border = New Border(CType(6, LineStyle), System.Drawing.Color.FromArgb(182, 182, 182))

                Case Office2007Style.Office2007Blue
                    cell.Style.Border = New Border(CType(6, LineStyle), System.Drawing.Color.FromArgb(144, 145, 146))

                Case Office2007Style.Office2007Silver
                    cell.Style.Border = New Border(CType(6, LineStyle), System.Drawing.Color.FromArgb(158, 182, 206))

                Case Else
                    cell.Style.Border = New Border(LineStyle.None, Color.Empty)

            End Select

        End Sub

    End Class
End Namespace
