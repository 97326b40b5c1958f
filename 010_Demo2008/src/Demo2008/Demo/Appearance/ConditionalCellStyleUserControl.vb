Imports GrapeCity.Win.MultiRow
Imports System.Collections.ObjectModel

Namespace Demo2008.Demo.Appearance
Partial Public Class ConditionalCellStyleUserControl
    Inherits DemoBaseUserControl
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub ConditionalCellStyleUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Layout stays suspended while the template and data source are set.
        gcMultiRow1.SuspendLayout()

        '-------------------------------------
        ' Set the template, including cell styles or conditional cell styles for sesion, rows or cells.
        '-------------------------------------

        ' Create a template
        Dim template As Template = New ConditionalCellStyleTemplate()

        ' Prepare a style, which is a simple cell style, for a cell.
        Dim style1 = New CellStyle With {.BackColor = panel1.BackColor}
        Dim style2 = New CellStyle With {.BackColor = panel2.BackColor}

        ' Create a conditional cell style, which is a collection of conditional cell style items.
        Dim conditionalStyle = New ConditionalCellStyle()

        ' Add a item, style1 is applied when the value is less than the value from the DateTimePicker
        conditionalStyle.Items.Add(New ConditionalCellStyleItem(style1, ConditionalCellStyleOperator.LessThan, _
                            LessThanDateTime.Value))

        ' Add a item, style2 is applied when the value is greater than the value from the DateTimePicker
        conditionalStyle.Items.Add(New ConditionalCellStyleItem(style2, ConditionalCellStyleOperator.GreaterThan, _
                            GreaterThanDateTime.Value))

        ' Assigned the conditional cell style to a cell. The appropriate style in the items will be applied.
        template.Row.Cells("dateTimePickerCell1").Style = GetConditionalCellSytle()

        gcMultiRow1.Template = template

        ' Set the data source
        gcMultiRow1.DataSource = EmployeesBindingSource

        ' Set AllowUserToAddRows = False to avoid that the new row template is showing at the end.
        gcMultiRow1.AllowUserToAddRows = False

        gcMultiRow1.ResumeLayout()

        ' Load the data from the database using Table Adapter
        Me.EmployeesTableAdapter.Fill(Me.sampleDataSet.Employees)
    End Sub

    ''' <summary>
    ''' Prepare the conditional cell style
    ''' </summary>
    ''' <returns>A Conditional Cell Style</returns>
    ''' <remarks>Conditional CellSytle is a collection of CellStyle item.
    ''' Each item is assowdiated CellStyle, Operator and a Value.
    ''' </remarks>
    Private Function GetConditionalCellSytle() As ConditionalCellStyle
        ' The panels hold the user's chosen colors, so every call picks up the latest choice.
        Dim style1 = New CellStyle With {.BackColor = panel1.BackColor}
        Dim style2 = New CellStyle With {.BackColor = panel2.BackColor}

        Dim conditionalStyle = New ConditionalCellStyle()

        ' Both comparisons are strict, so a date equal to either picker value gets no conditional
        ' color. With the default 1990-12-31 and 2000-01-01, a date of 1995-06-01 keeps the plain
        ' style.
        conditionalStyle.Items.Add(New ConditionalCellStyleItem(style1, ConditionalCellStyleOperator.LessThan, _
                            LessThanDateTime.Value))

        conditionalStyle.Items.Add(New ConditionalCellStyleItem(style2, ConditionalCellStyleOperator.GreaterThan, _
                            GreaterThanDateTime.Value))
        Return conditionalStyle
    End Function ' GetConditionalCellStyle()
    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        ' Cancel leaves the color unchanged and skips the restyle.
        If (colorDialog1.ShowDialog() = DialogResult.OK) Then
            panel1.BackColor = colorDialog1.Color
            Apply()
        End If
    End Sub

    Private Sub button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click
        If (colorDialog1.ShowDialog() = DialogResult.OK) Then
            panel2.BackColor = colorDialog1.Color
            Apply()
        End If
    End Sub

    Private Sub GreaterDateTime_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GreaterThanDateTime.ValueChanged
        Apply()
    End Sub

    Private Sub LessDateTime_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LessThanDateTime.ValueChanged
        Apply()
    End Sub

    Private Sub Apply()
        Dim template As Template = gcMultiRow1.Template
        ' The pickers' Value is set in InitializeComponent, so ValueChanged can call this before
        ' Load assigns a template; until then there is nothing to restyle.
        If template IsNot Nothing Then
            ' The cell name must match a cell in ConditionalCellStyleTemplate.
            template.Row.Cells("dateTimePickerCell1").Style = GetConditionalCellSytle()
            ' Assigning the template back lets the grid restyle its rows with the new cell style.
            gcMultiRow1.Template = template
        End If
    End Sub

End Class
End Namespace
