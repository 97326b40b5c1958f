Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Cells
    ''' <summary>
    ''' a customized cell
    ''' </summary>
    Public Class EditedProgressBarCell
        Inherits ProgressBarCell
        Implements IEditingCell                    'Need to implement the IEditingCell interface.
        Public Sub New()
            ' Editing happens in the cell itself, so the cell is made writable here.
            Me.ReadOnly = False
        End Sub
        ''' <summary>
        ''' EditType
        ''' </summary>
        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' No editing control is used; through IEditingCell, the cell itself holds the
                ' value being edited.
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' EditingValue
        ''' </summary>
        Private _editingValue As Integer = 0
        ''' <summary>
        ''' The value must be a boxed Integer, or DirectCast throws. The setter clamps it: with
        ''' Minimum 0 and Maximum 100, setting 130 stores 100 and -5 stores 0.
        ''' </summary>
        Public Property EditingCellFormattedValue() As Object Implements IEditingCell.EditingCellFormattedValue
            Get
                Return Me._editingValue
            End Get
            Set(ByVal value As Object)
                If DirectCast(value, Integer) < Me.Minimum Then
                    value = Me.Minimum
                ElseIf DirectCast(value, Integer) > Me.Maximum Then
                    value = Me.Maximum
                End If

                ' The event fires and the cell repaints only on a real change, so dragging within
                ' one value raises nothing.
                If Me._editingValue <> DirectCast(value, Integer) Then
                    Me._editingValue = DirectCast(value, Integer)
                    Me.OnEditingCellValueChanged(EventArgs.Empty)

                    Me.Invalidate()
                End If
            End Set
        End Property
        ''' <summary>
        ''' EditingCellValueChanged Event
        ''' </summary>
        Public Event EditingCellValueChanged As EventHandler Implements IEditingCell.EditingCellValueChanged
        ''' <summary>
        ''' OnEditingCellValueChanged
        ''' </summary>
        ''' <param name="e">args</param>
        Protected Overridable Sub OnEditingCellValueChanged(ByVal e As EventArgs)
            'when editted Cell value changed then Fire a EditingCellValueChanged event
            RaiseEvent EditingCellValueChanged(Me, e)
        End Sub
        ''' <summary>
        ''' OnCellFormatting
        ''' </summary>
        ''' <param name="e">args</param>
        Protected Overrides Sub OnCellFormatting(ByVal e As CellFormattingEventArgs)
            'As EditedProgressBarCell would handle the key event and modify EditingCellValue
            'so we should set 'e.Value = EditingCellFormattedValue' in OnCellFormatting.
            If Me.GcMultiRow Is Nothing Then
                Return
            End If

            ' While this cell is being edited, the uncommitted editing value is drawn instead of
            ' the stored Value, so key and mouse changes show immediately.
            If Me.GcMultiRow.IsCurrentCellInEditMode _
            AndAlso Me.GcMultiRow.CurrentCell.RowIndex = e.RowIndex _
            AndAlso Me.GcMultiRow.CurrentCell.CellIndex = e.CellIndex Then

                e.Value = Me.EditingCellFormattedValue
            End If

            MyBase.OnCellFormatting(e)
        End Sub

        ''' <summary>
        ''' use to detected which keyEvent you want to handle
        ''' </summary>
        ''' <param name="keyData">keyData</param>
        ''' <returns>wants input key</returns>
        Public Overloads Function WantsInputKey(ByVal keyData As Keys) As Boolean Implements IEditingCell.WantsInputKey
            'only the plus and minus key is handled here
            Select Case keyData
                ' Add and Subtract are the numeric keypad plus and minus keys. Left and Right are
                ' also claimed, so they change the value instead of moving to another cell.
                Case Keys.[Add], Keys.Subtract, Keys.Left, Keys.Right
                    Return True
            End Select

            Return False
        End Function
        ''' <summary>
        ''' OnKeyDown
        ''' </summary>
        ''' <param name="e">args</param>
        Protected Overrides Sub OnKeyDown(ByVal e As CellKeyEventArgs)
            ' Only the current cell in edit mode reacts; other key presses just go to the base.
            If Me.GcMultiRow.CurrentCell.RowIndex = e.RowIndex _
            AndAlso Me.GcMultiRow.CurrentCell.CellIndex = e.CellIndex _
            AndAlso Me.GcMultiRow.IsCurrentCellInEditMode Then

                If e.KeyData = Keys.[Add] _
                OrElse e.KeyData = Keys.Right Then
                    ' Steps by one, for example 20 becomes 21; at Maximum the setter keeps the
                    ' value there.
                    Me.EditingCellFormattedValue = _editingValue + 1
                ElseIf e.KeyData = Keys.Subtract _
                OrElse e.KeyData = Keys.Left Then

                    Me.EditingCellFormattedValue = _editingValue - 1
                End If
            End If
            MyBase.OnKeyDown(e)
        End Sub
        ''' <summary>
        ''' _beginMouseDraging
        ''' </summary>
        Private _beginMouseDraging As Boolean = False
        ''' <summary>
        ''' On Mouse Down
        ''' </summary>
        ''' <param name="e">Mouse args</param>
        Protected Overrides Sub OnMouseDown(ByVal e As CellMouseEventArgs)
            'when is focused and the mouse left button is downed 
            'then we use 'GcMultiRow.BeginEdit' draging
            If e.Button = MouseButtons.Left _
            AndAlso Me.GcMultiRow.CurrentCell.RowIndex = e.RowIndex _
            AndAlso Me.GcMultiRow.CurrentCell.CellIndex = e.CellIndex Then
                ' Only a left click on the current cell starts editing; if BeginEdit fails, the
                ' value is unchanged and no drag begins.
                Dim result As Boolean = Me.GcMultiRow.BeginEdit(False)
                If result Then
                    ' The bar jumps straight to the clicked position.
                    Me.EditingCellFormattedValue = Me.GetValueFromPoint(e.Location)
                    _beginMouseDraging = True
                End If
            End If
            MyBase.OnMouseDown(e)
        End Sub
        ''' <summary>
        ''' OnMouseMove
        ''' </summary>
        ''' <param name="e"></param>
        Protected Overrides Sub OnMouseMove(ByVal e As CellMouseEventArgs)
            'when the mouse is drag in edit mode
            'then we sholud get value from it's position and change the EditingCellValue
            If _beginMouseDraging Then
                ' The drag flag is set only after a successful BeginEdit in OnMouseDown.
                Me.EditingCellFormattedValue = Me.GetValueFromPoint(e.Location)
            End If
            MyBase.OnMouseMove(e)
        End Sub
        ''' <summary>
        ''' OnMouseUp
        ''' </summary>
        ''' <param name="e"></param>
        Protected Overrides Sub OnMouseUp(ByVal e As CellMouseEventArgs)
            ' Releasing the button anywhere ends the drag.
            _beginMouseDraging = False
            MyBase.OnMouseUp(e)
        End Sub

        Public Overrides Function Clone() As Object
            Dim cell As EditedProgressBarCell = TryCast(MyBase.Clone(), EditedProgressBarCell)
            Return cell
        End Function

        Protected Overrides Sub OnEnter(ByVal e As CellEventArgs)
            Dim cell As Object = GcMultiRow.CurrentCell
            MyBase.OnEnter(e)
        End Sub

        Private Sub GcMultiRow_MouseCaptureChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Losing mouse capture also ends the drag, so later moves without a pressed button do
            ' not change the value.
            _beginMouseDraging = False
        End Sub

        Protected Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal formattedValue As Object, ByVal style As CellStyle)
            MyBase.InitializeEditingControl(rowIndex, formattedValue, style)
            ' The edit starts from the cell's formatted value, clamped by the setter.
            Me.EditingCellFormattedValue = formattedValue
            ' Subscribed for the length of an edit. The RemoveHandler in TerminateEditingControl
            ' must stay paired with it, or the grid keeps a handler on this cell.
            AddHandler GcMultiRow.MouseCaptureChanged, AddressOf GcMultiRow_MouseCaptureChanged
        End Sub

        Protected Overrides Sub TerminateEditingControl(ByVal rowIndex As Integer)
            MyBase.TerminateEditingControl(rowIndex)
            RemoveHandler GcMultiRow.MouseCaptureChanged, AddressOf GcMultiRow_MouseCaptureChanged
        End Sub

        ''' <summary>
        ''' GetValueFromPoint
        ''' </summary>
        ''' <param name="point">point</param>
        ''' <returns>value</returns>
        Private Function GetValueFromPoint(ByVal point As Point) As Integer
            'get the value by the mouse's position
            Dim value As Double = (Maximum - Minimum) * (point.X / Me.Width) + Minimum
            ' This is a linear map of X across the cell's Width. With Minimum 0, Maximum 100,
            ' Width 153 and X 76, it gives 49.67, which CInt rounds to 50. Points outside the cell
            ' give values out of range, which the setter clamps.
            Return CInt(value)
        End Function
        ''' <summary>
        ''' PrepareEditingCellForEdit
        ''' </summary>
        ''' <param name="selectAll">Is select all</param>
        Public Sub PrepareEditingCellForEdit(ByVal selectAll As Boolean) _
        Implements IEditingCell.PrepareEditingCellForEdit

        End Sub
    End Class
End Namespace
