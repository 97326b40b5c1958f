' Lets a user pick two gradient colours, a gradient direction and style, and a hatch colour and
' style, then writes them onto the grid's currently selected cells. Load fills the three combos
' from their enum types, sets starting selections, builds a 100-row grid and gives alternating
' rows a default gradient and pattern. The colour buttons store each chosen colour in a panel's
' BackColor, which is the shared state both apply methods read. Each colour or combo change calls
' ApplyGradient or ApplyPattern, so an edit affects only the cells selected at that moment.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Appearance
Partial Public Class GradientAndPatternUserControl
    Inherits DemoBaseUserControl

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub GradientAndPatternUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FillComboBox(Me.gradientDirectionCombo, GetType(GradientDirection), CType(0, GradientDirection))
        Me.FillComboBox(Me.gradientStyleCombo, GetType(GradientStyle), CType(0, GradientStyle))
        Me.FillComboBox(Me.patternStyleCombo, GetType(MultiRowHatchStyle), CType(-2, MultiRowHatchStyle))
        ' Setting SelectedItem raises SelectedIndexChanged, so ApplyGradient runs here while the
        ' style combo may still be empty, and its guards exist for that case.
        Me.gradientDirectionCombo.SelectedItem = CType(1, GradientDirection)
        Me.gradientStyleCombo.SelectedItem = CType(2, GradientStyle)
        Me.patternStyleCombo.SelectedItem = CType(35, MultiRowHatchStyle)
        Me.gcMultiRow1.Template = New GradientAndPatternTemplate
        Me.gcMultiRow1.RowCount = 100
        Me.gcMultiRow1.AllowUserToResize = True
        ' The alternating-row default reads the panels' colours at load, so the starting swatches
        ' and the grid agree.
        Me.gcMultiRow1.AlternatingRowsDefaultCellStyle.GradientColors = New Color() {Me.firstColorPanel.BackColor, Me.secondColorPanel.BackColor}
        Me.gcMultiRow1.AlternatingRowsDefaultCellStyle.GradientDirection = CType(2, GradientDirection)
        Me.gcMultiRow1.AlternatingRowsDefaultCellStyle.GradientStyle = CType(2, GradientStyle)
        Me.gcMultiRow1.AlternatingRowsDefaultCellStyle.PatternColor = Me.pattenColorPanel.BackColor
        Me.gcMultiRow1.AlternatingRowsDefaultCellStyle.PatternStyle = CType(1, MultiRowHatchStyle)
    End Sub

    ''' <summary>
    ''' Adds each value of enumType in the order Enum.GetValues returns it, skipping any value equal
    ''' to an entry of removeItems. With no removeItems, every value is added.
    ''' </summary>
    Private Sub FillComboBox(ByVal target As ComboBox, ByVal enumType As Type, ByVal ParamArray removeItems() As Object)
        Dim values As Array = System.Enum.GetValues(enumType)
        For Each value As Object In values
            Dim isRemoved As Boolean = False
            For Each removeItem As Object In removeItems
                ' Object.Equals on boxed enums compares both type and value, so a removal entry
                ' matches only when it is cast to the same enum type, as the Load calls do.
                If System.Object.Equals(value, removeItem) Then
                    isRemoved = True
                End If
            Next
            If Not isRemoved Then
                target.Items.Add(value)
            End If
        Next value
    End Sub

    Private Sub firstColorButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles firstColorButton.Click
        ' Cancelling the dialog leaves both the panel colour and the cells unchanged.
        If Me.colorDialog1.ShowDialog = DialogResult.OK Then
            Me.firstColorPanel.BackColor = colorDialog1.Color
            Me.ApplyGradient()
        End If
    End Sub

    Private Sub secondColorButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles secondColorButton.Click
        If Me.colorDialog1.ShowDialog = DialogResult.OK Then
            Me.secondColorPanel.BackColor = Me.colorDialog1.Color
            Me.ApplyGradient()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both gradient combos because either change needs the whole gradient
    ''' rewritten from all three inputs.
    ''' </summary>
    Private Sub gradientCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gradientStyleCombo.SelectedIndexChanged, gradientDirectionCombo.SelectedIndexChanged
        Me.ApplyGradient()
    End Sub

    Private Sub patternColorButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles patternColorButton.Click
        If Me.colorDialog1.ShowDialog = DialogResult.OK Then
            Me.pattenColorPanel.BackColor = Me.colorDialog1.Color
            Me.ApplyPattern()
        End If
    End Sub

    Private Sub patternStyleCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles patternStyleCombo.SelectedIndexChanged
        Me.ApplyPattern()
    End Sub

    Private Sub buttonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonReset.Click
        ' Reassigning the template the grid already holds is the entire reset. It depends on the
        ' grid acting on the assignment even though the value is the same.
        Me.gcMultiRow1.Template = Me.gcMultiRow1.Template
    End Sub

    Private Sub ApplyGradient()
        If Me.gradientDirectionCombo.SelectedItem = Nothing Then
            Return
        End If

        If Me.gradientStyleCombo.SelectedItem = Nothing Then
            Return
        End If

        ' A fresh two-colour array is built for each cell from the panels. With no cells selected,
        ' nothing changes.
        For Each targetCell As Cell In gcMultiRow1.SelectedCells
            targetCell.Style.GradientColors = New Color() {Me.firstColorPanel.BackColor, Me.secondColorPanel.BackColor}
            targetCell.Style.GradientDirection = DirectCast(Me.gradientDirectionCombo.SelectedItem, GradientDirection)
            targetCell.Style.GradientStyle = DirectCast(Me.gradientStyleCombo.SelectedItem, GradientStyle)
        Next
    End Sub

    Private Sub ApplyPattern()
        If Me.patternStyleCombo.SelectedItem Is Nothing Then
            Return
        End If

        ' The pattern is written separately from the gradient, so a cell can carry both.
        For Each targetCell As Cell In gcMultiRow1.SelectedCells
            targetCell.Style.PatternColor = Me.pattenColorPanel.BackColor
            targetCell.Style.PatternStyle = DirectCast(Me.patternStyleCombo.SelectedItem, MultiRowHatchStyle)
        Next
    End Sub
End Class
End Namespace
