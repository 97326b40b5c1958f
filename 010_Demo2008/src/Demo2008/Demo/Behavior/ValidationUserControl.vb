' Sets up a one-row GcMultiRow grid and attaches validators to its text cells. On load the grid
' gets a ValidationTemplate with a single fixed row. Clicking button1 gives each TextBoxCell in
' that row a new validator chosen by the cell's name. Each validator gets notification actions
' picked from one set of checkboxes, and each action's trigger reasons come from a second set.
' Validators and actions are built at click time, so checkbox changes take effect only on the next
' click, which replaces each cell's earlier validator.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
Public Partial Class ValidationUserControl
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ValidationUserControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The template supplies the cells whose names CreateCellValidator matches on.
        gcMultiRow1.Template = New ValidationTemplate()
        gcMultiRow1.ScrollBars = ScrollBars.None
        gcMultiRow1.AllowUserToAddRows = False
        ' button1_Click reads Rows(0), so this single row must exist before the button is used.
        gcMultiRow1.RowCount = 1
    End Sub

    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        ' Only the first row is visited; cells that are not TextBoxCell keep their validators.
        For Each cell In gcMultiRow1.Rows(0).Cells
            If TypeOf cell Is TextBoxCell Then
                AddValidator(cell)
            End If
        Next cell
    End Sub

    ''' <summary>
    ''' Maps a cell name to a configured validator; a name matching no case falls through and yields
    ''' Nothing.
    ''' </summary>
    Private Function CreateCellValidator(cell As Cell) As CellValidator
        Select Case cell.Name
            Case "_range"
                Dim rangeValidator As New RangeValidator()
                ' Input must convert to Decimal and lie in the range 1 to 1000.
                rangeValidator.RequiredType = GetType(Decimal)
                rangeValidator.MaxValue = CType(1000, Decimal)
                rangeValidator.MinValue = Decimal.One

                Return rangeValidator
            Case "_includeList"
                Dim includeListValidator As New IncludeListValidator()
                ' The same ten words appear in the exclude list below, so a value that passes one
                ' of these two cells fails the other.
                includeListValidator.Candidates = New String() {"One", "Two", "Three", "Four", "Five", "Six", _
                        "Seven", "Eight", "Nine", "Ten"}

                Return includeListValidator
            Case "_requiredType"
                Dim requireTypedValidator As New RequiredTypeValidator()
                requireTypedValidator.RequiredType = GetType(Decimal)

                Return requireTypedValidator
            Case "_requiredField"
                Return New RequiredFieldValidator()
            Case "_excludeList"
                Dim excludeListValidator As New ExcludeListValidator()
                excludeListValidator.Candidates = New String() {"One", "Two", "Three", "Four", "Five", "Six", _
                        "Seven", "Eight", "Nine", "Ten"}

                Return excludeListValidator
            Case "_compareValue"
                Dim compareValueValidator As New CompareValueValidator()
                ' Checks the cell value against the fixed number 10 with GreaterThan.
                compareValueValidator.ComparedOperator = ValidateComparisonOperator.GreaterThan
                compareValueValidator.ComparedValue = 10

                Return compareValueValidator
            Case "_compareCell"
                Dim compareCellValidator As New CompareCellValidator()
                compareCellValidator.ComparedOperator = ValidateComparisonOperator.GreaterThan
                ' Compares against the "_range" cell, so that name must stay in the same template
                ' for this check to have a target.
                compareCellValidator.ComparedCellName = "_range"

                Return compareCellValidator
            Case "_pairChar"
                Dim pairCharValidator As New PairCharValidator()
                ' Clearing first drops any pairs already in the collection, leaving parentheses as
                ' the only pair checked.
                pairCharValidator.PairChars.Clear()
                pairCharValidator.PairChars.Add(New PairChar("("c, ")"c))

                Return pairCharValidator
            Case "_surrogateChar"
                Return New SurrogateCharValidator()
            Case "_regularExpression"
                Dim regularExpressionValidator As New RegularExpressionValidator()
                ' The pattern covers http and https addresses, with an optional path made of word
                ' characters and the listed symbols.
                regularExpressionValidator.Expression = "http(s)?://([\w-]+\.)+[\w-]+(/[\w- ./?%&=]*)?"

                Return regularExpressionValidator
        End Select


        Return Nothing
    End Function

    Private Sub AddValidator(cell As Cell)
        Dim validator = CreateCellValidator(cell)
        ' Actions are attached before the validator goes onto the cell, so every notification
        ' reflects the checkbox state at the time of the click.
        AddActions(validator.Actions)
        ' Clearing first stops repeated clicks from stacking validators on the same cell.
        cell.Validators.Clear()
        cell.Validators.Add(validator)
    End Sub

    Private Sub AddActions(actions As ValidateActionCollection)
        ' Each checked box adds one action; the actions are added in the order the boxes are
        ' tested here.
        If lineNotify.Checked Then
            actions.Add(CreateLineNotify())
        End If

        If cellStyleNotify.Checked Then
            actions.Add(CreateCellStyleNotify())
        End If

        If iconNotify.Checked Then
            actions.Add(CreateIconNotify())
        End If

        If soundNotify.Checked Then
            actions.Add(CreateSoundNotify())
        End If

        If tipNotify.Checked Then
            actions.Add(CreateTipNotfy())
        End If

        If focusProcess.Checked Then
            actions.Add(CreateFocusProcess())
        End If
    End Sub

    Private Function CreateLineNotify() As LineNotify
        Dim action = New LineNotify
        ' A result of 0 means no reason box is checked, and DoActionReason then keeps its default.
        ' The method runs twice because it rebuilds the flags on every call.
        If GetValidateReasons() <> 0 Then
            action.DoActionReason = GetValidateReasons()
        End If

        Return action
    End Function

    Private Function CreateCellStyleNotify() As CellStyleNotify
        Dim action = New CellStyleNotify
        If GetValidateReasons() <> 0 Then
            action.DoActionReason = GetValidateReasons()
        End If

        ' Ensures a style object exists before BackColor is set on it.
        If action.InvalidCellStyle Is Nothing Then
            action.InvalidCellStyle = New CellStyle()
        End If

        action.InvalidCellStyle.BackColor = Color.Red

        Return action
    End Function

    Private Function CreateIconNotify() As IconNotify
        Dim action = New IconNotify
        If GetValidateReasons() <> 0 Then
            action.DoActionReason = GetValidateReasons()
        End If

        ' This text is what the IconNotify action shows as its IconTip.
        action.IconTip = "Invalid value."
        Return action
    End Function

    Private Function CreateSoundNotify() As SoundNotify
        Dim action = New SoundNotify
        If GetValidateReasons() <> 0 Then
            action.DoActionReason = GetValidateReasons()
        End If

        Return action
    End Function

    Private Function CreateTipNotfy() As TipNotify
        Dim action = New TipNotify
        If GetValidateReasons() <> 0 Then
            action.DoActionReason = GetValidateReasons()
        End If
        ' This text is what the TipNotify action shows as its ToolTipText.
        action.ToolTipText = "Invalid value."

        Return action
    End Function

    Private Function CreateFocusProcess() As FocusProcess
        Dim action = New FocusProcess()

        If GetValidateReasons() <> 0 Then
            action.DoActionReason = GetValidateReasons()
        End If

        ' Keeps focus in the cell while its value is invalid.
        action.PreventFocusLeave = True

        Return action
    End Function

    Private Function GetValidateReasons() As ValidateReasons
        ' The result starts empty and each checked box ORs in one flag. For example, if
        ' cellValidating and endEdit are checked, the result is CellValidating Or EndEdit.
        Dim reasons As ValidateReasons = 0

        If cellValidating.Checked Then
            reasons = reasons Or ValidateReasons.CellValidating
        End If

        If cancelRow.Checked Then
            reasons = reasons Or ValidateReasons.CancelRow
        End If

        If rowValidating.Checked Then
            reasons = reasons Or ValidateReasons.RowValidating
        End If

        If endEdit.Checked Then
            reasons = reasons Or ValidateReasons.EndEdit
        End If

        If cancelEdit.Checked Then
            reasons = reasons Or ValidateReasons.CancelEdit
        End If

        If editedFormattedValueChanged.Checked Then
            reasons = reasons Or ValidateReasons.EditedFormattedValueChanged
        End If

        Return reasons
    End Function
End Class
End Namespace
