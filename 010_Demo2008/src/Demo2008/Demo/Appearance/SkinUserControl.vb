Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
Public Partial Class SkinUserControl
    Inherits DemoBaseUserControl

    'Naming Cell Style keys (style names) used in this sample
    Private Const HeaderCellStyleName As String = "HeaderSkin"
    ''' <summary>
    ''' These names are the keys in the template's NamedCellStyles. The NamedCellStyle objects below
    ''' and ChangeGradientColors look styles up by them, so all three must stay in step.
    ''' </summary>
    Private Const RowCellStyleName As String = "RowCellSkin"

    'Cyan skin definition
    Private Shared ReadOnly Cyan() As Color = New Color() { _
        Color.FromArgb(233, 249, 249), _
        Color.FromArgb(92, 215, 215) _
    }

    'Purple skin definition
    Private Shared ReadOnly Purple() As Color = New Color() { _
        Color.FromArgb(238, 233, 248), _
        Color.FromArgb(82, 64, 137) _
    }

    'Orange skin definition
    Private Shared ReadOnly Orange() As Color = New Color() { _
        Color.FromArgb(255, 244, 225), _
        Color.FromArgb(255, 195, 103) _
    }

    'Green skin definition
    Private Shared ReadOnly Green() As Color = New Color() { _
        Color.FromArgb(239, 249, 224), _
        Color.FromArgb(183, 238, 117) _
    }

    ' Border color to be used in this sample
    Private _borderColor As Color = Cyan(1)

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New()
        ' Call Windows Form Designer generated code.
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Windows Form Load Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub SkinUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Create template
        Dim template As Template = New SkinTemplate
        ' Create local CellStyles for Header row
        Dim headerCellStyle As NamedCellStyle = New NamedCellStyle(HeaderCellStyleName)
        ' Cells hold only the style name. Replacing the named entry later restyles every cell that
        ' uses it, without touching the cells themselves.
        Dim rowCellStyle As NamedCellStyle = New NamedCellStyle(RowCellStyleName)
        ' The row header cell shares the column header style, so it takes the same gradient on
        ' each skin change.
        template.Row("rowHeaderCell1").Style = headerCellStyle
        template.ColumnHeadersDefaultHeaderCellStyle = headerCellStyle
        template.Row.DefaultCellStyle = rowCellStyle
        ' Create a named CellStyle to be used as Header CellStyle
        Dim headerStyle As CellStyle = New CellStyle()
        ' Each skin array is light colour first, dark colour second. Index 1 is also used as the
        ' row border colour.
        headerStyle.GradientColors = Cyan
        headerStyle.GradientDirection = GradientDirection.Backward
        headerStyle.GradientStyle = GradientStyle.Vertical
        headerStyle.Border = New Border(New Line(LineStyle.Thin, Color.Silver))
        headerStyle.Font = New Font("Microsoft Sans Serif", 9.0!)
        ' Add the Named Cell Style to the Template
        template.NamedCellStyles.Add(HeaderCellStyleName, headerStyle)
        ' Create a named CellStyle to be used as Row CellStyle
        Dim rowCellStyle2 As CellStyle = New CellStyle()
        ' _borderColor starts as Cyan(1), so this border matches the cyan skin selected at the end
        ' of Load.
        rowCellStyle2.Border = New Border(New Line(LineStyle.Thin, _borderColor))
        ' Add the Named Cell Style to the Template
        template.NamedCellStyles.Add(RowCellStyleName, rowCellStyle2)

        ' Set the Template to the View
        Me.gcMultiRow1.Template = template
        ' Set the Data Source to the View
        Me.gcMultiRow1.DataSource = Me.EmployeesBindingSource
        ' Without this, an empty new-row line would show under the employee rows.
        Me.gcMultiRow1.AllowUserToAddRows = False
        Me.gcMultiRow1.ScrollBarOffice2007Style = Office2007Style.Silver
        Me.gcMultiRow1.SplitOffice2007Style = Office2007Style.Silver
        ' ClearBeforeFill is True, so a second Fill replaces the rows instead of adding
        ' duplicates.
        Me.EmployeesTableAdapter.Fill(Me.sampleDataSet.Employees)

        ' radio button check changed
        Me.cyanRadioButton.Checked = True
    End Sub

    ''' <summary>
    ''' Radio Button Check Changed Event Handler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles orangeRadioButton.CheckedChanged, greenRadioButton.CheckedChanged, cyanRadioButton.CheckedChanged, purpleRadioButton.CheckedChanged
        ' The skin is chosen from the sender's identity alone. Setting Checked in Load also raises
        ' this handler.
        If (sender Is Me.purpleRadioButton) Then
            'Skin was changed to Purple
            Me.ChangeGradientColors(Purple)
        ElseIf (sender Is Me.orangeRadioButton) Then
            'Skin was changed to Orange
            Me.ChangeGradientColors(Orange)
        ElseIf (sender Is Me.cyanRadioButton) Then
            'Skin was changed to Cyan
            Me.ChangeGradientColors(Cyan)
        ElseIf (sender Is Me.greenRadioButton) Then
            'Skin was changed to Green
            Me.ChangeGradientColors(Green)
        End If

    End Sub

    ''' <summary>
    ''' Change gradient colors
    ''' </summary>
    ''' <param name="colors">gradient colors</param>
    Private Sub ChangeGradientColors(ByVal colors As Color())
        ' Get the Template form the View.
        Dim template As Template = Me.gcMultiRow1.Template
        ' Change Gradient Colors of the CellStyle keeped in the Template.
        template.NamedCellStyles(HeaderCellStyleName).GradientColors = colors
        ' Create new Border for the Row CellStyle
        template.NamedCellStyles(RowCellStyleName).Border = New Border(New Line(LineStyle.Thin, colors(1)))
        ' Set the changed template to the View
        Me.gcMultiRow1.Template = template
    End Sub

End Class
End Namespace
