' Opens a window whose single docked grid shows the template named at construction. TemplateNames
' is the list Program checks its argument against, so the Select Case must handle the same
' strings. Only the RoundedGrid template is given data, from SalesTable; the other two are shown
' with no data source.
Imports GrapeCity.Win.MultiRow

''' <summary>A window holding one GcMultiRow that shows the template of one template library.</summary>
Public Class TemplateViewerForm
    Inherits Form

    Public Shared ReadOnly TemplateNames As String() = {"OfficeLookAndFeel", "RoundedGrid", "Tax1040"}

    Friend ReadOnly Grid As New GcMultiRow With {.Dock = DockStyle.Fill}

    Public Sub New(templateName As String)
        Text = "Template viewer: " & templateName
        ClientSize = New Drawing.Size(1000, 700)
        Select Case templateName
            Case "OfficeLookAndFeel"
                Grid.Template = New OfficeLookAndFeel.OfficeLookAndFeelTemplate()
            Case "RoundedGrid"
                Grid.Template = New RoundedGrid.RoundedGridTemplate()
                Grid.DataSource = SalesTable()
            Case "Tax1040"
                Grid.Template = New Tax1040.Tax1040Template()
            Case Else
                ' Reached only for a name Program would already reject; the exception leaves the
                ' form unbuilt.
                Throw New ArgumentException("no such template: " & templateName, NameOf(templateName))
        End Select
        Controls.Add(Grid)
    End Sub

    ''' <summary>Half-year sales by branch, in the columns that RoundedGridTemplate's cells name as DataField.</summary>
    Public Shared Function SalesTable() As DataTable
        ' Each Rows.Add passes values in column order: the branch name first, then April through
        ' September.
        Dim table As New DataTable("Sales")
        table.Columns.Add("Branches", GetType(String))
        For Each column As String In {"April", "May", "June", "July", "August", "September"}
            table.Columns.Add(column, GetType(Decimal))
        Next
        table.Rows.Add("Sapporo", 1200D, 1350D, 1100D, 1500D, 1650D, 1400D)
        table.Rows.Add("Nagoya", 2100D, 1950D, 2250D, 2400D, 2300D, 2050D)
        table.Rows.Add("Fukuoka", 900D, 1000D, 950D, 1150D, 1200D, 1050D)
        Return table
    End Function
End Class
