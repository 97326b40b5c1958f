' Edits a CheckedListBoxCell value as a check list inside the grid. The FormattedValue setter
' splits the incoming CRLF-separated string and checks each entry whose text matches a line. The
' getter joins the checked items back through CheckedListBoxCell.JoinCheckItemsToString. Each
' check change and each value assignment raises DirtyStateChanged, so the grid can be told the
' cell was edited. The GcMultiRow, RowIndex and ZoomFactor properties simply store and return what
' is assigned to them.
Imports System.Windows.Forms
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Cells
    ''' <summary>
    ''' define editingControl class
    ''' </summary>
    Public Class CheckedListBoxEditingControl
        Inherits CheckedListBox
        Implements IEditingControl
        ''' <summary>
        ''' constructor
        ''' </summary>
        Public Sub New()
            ' IntegralHeight off lets the list take the exact cell height instead of shrinking to
            ' whole items; CheckOnClick toggles a check with one click instead of
            ' select-then-click.
            Me.IntegralHeight = False
            Me.CheckOnClick = True
            Me.BorderStyle = BorderStyle.None
        End Sub
        ''' <summary>
        ''' ApplyCellStyleToEditingControl
        ''' </summary>
        ''' <param name="cellStyle">cell style</param>
        Public Sub ApplyCellStyleToEditingControl(ByVal cellStyle As CellStyle) Implements IEditingControl.ApplyCellStyleToEditingControl
            ' The cell style is not copied to the list, so it keeps its own font and colors.
            Return
        End Sub
        ''' <summary>
        ''' Dirty state changed event 
        ''' </summary>
        Public Event DirtyStateChanged As EventHandler Implements IEditingControl.DirtyStateChanged
        ''' <summary>
        ''' OnDirtyStateChanged
        ''' </summary>
        ''' <param name="sender">event sender</param>
        ''' <param name="e">args</param>
        Protected Sub OnDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Raises with the sender passed in; both callers here pass Me.
            RaiseEvent DirtyStateChanged(sender, e)
        End Sub
        ''' <summary>
        '''  EditingPanelCursor
        ''' </summary>
        Public ReadOnly Property EditingPanelCursor() As System.Windows.Forms.Cursor _
        Implements IEditingControl.EditingPanelCursor

            Get
                Return Cursors.Default
            End Get
        End Property
        ''' <summary>
        '''  FormattedValue
        ''' </summary>
        Public Overridable Property FormattedValue() As Object _
        Implements IEditingControl.FormattedValue

            Get
                ' No checked items gives Nothing; checked Item1 and Item2 give Item1, CR, LF,
                ' Item2, in the list's order.
                Return CheckedListBoxCell.JoinCheckItemsToString(CheckedItems)
            End Get
            Set(ByVal newValue As Object)
                Dim value As String = TryCast(newValue, String)
                ' A value that is not a String, or is Nothing, leaves the check marks as they are
                ' and raises no dirty event.
                If value = Nothing Then
                    Return
                End If

                ClearSelected()
                ' Splits on the CRLF pair only, so Item1, CR, LF, Item2 yields two lines; a lone
                ' CR or LF stays part of a line.
                Dim values As String() = value.Split(New String() {"" & ControlChars.Cr & ControlChars.Lf & ""}, StringSplitOptions.None)
                Dim val As String
                For Each val In values
                    Dim i As Integer
                    For i = 0 To Items.Count - 1
                        ' Exact, case-sensitive text comparison; every entry with matching text is
                        ' checked, so duplicate entries are all checked, and a line matching no
                        ' entry is ignored.
                        If ([String].Equals(Me.Items(i).ToString(), val)) Then
                            Me.SetItemCheckState(i, CheckState.Checked)
                        End If
                    Next i
                Next val

                ' Raised once after all lines are matched, even when no entry changed.
                OnDirtyStateChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' GcMultiRow
        ''' </summary>
        Private _gcMultiRow As GrapeCity.Win.MultiRow.GcMultiRow
        ''' <summary>
        ''' GcMultiRow
        ''' </summary>
        Public Property GcMultiRow() As GrapeCity.Win.MultiRow.GcMultiRow _
        Implements IEditingControl.GcMultiRow
            Get
                Return Me._gcMultiRow
            End Get
            Set(ByVal value As GrapeCity.Win.MultiRow.GcMultiRow)
                Me._gcMultiRow = value
            End Set
        End Property
        ''' <summary>
        '''  PrepareEditingControlForEdit
        ''' </summary>
        ''' <param name="selectAll">Is select all</param>
        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) _
        Implements IEditingControl.PrepareEditingControlForEdit

        End Sub
        ''' <summary>
        ''' row index
        ''' </summary>
        Private _rowIndex As Integer

        ''' <summary>
        ''' EditingRowIndex
        ''' </summary>
        Public Property RowIndex() As Integer _
        Implements IEditingControl.RowIndex
            Get
                Return _rowIndex
            End Get
            Set(ByVal value As Integer)
                Me._rowIndex = value
            End Set
        End Property
        ''' <summary>
        '''  WantsInputKey
        ''' </summary>
        ''' <param name="keyData">Is want to deal with key Down and Up</param>
        ''' <returns>is input key</returns>
        Public Function WantsInputKey(ByVal keyData As Keys) As Boolean Implements IEditingControl.WantsInputKey
            'any key which you wan to deal with'
            Select Case keyData
                ' Up and Down stay with the list to move between entries rather than letting the
                ' grid move to another cell; all other keys go to the grid.
                Case Keys.Down, Keys.Up
                    Return True

                Case Else
                    Return False
            End Select
        End Function
        ''' <summary>
        ''' Factor
        ''' </summary>
        Private _factor As Single
        ''' <summary>
        ''' Zooming Property
        ''' </summary>
        Public Property ZoomFactor() As Single _
        Implements IEditingControl.ZoomFactor
            Get
                Return Me._factor
            End Get
            Set(ByVal value As Single)
                Me._factor = value

            End Set
        End Property
        ''' <summary>
        ''' OnItemCheck
        ''' </summary>
        ''' <param name="ice">args</param>
        Protected Overrides Sub OnItemCheck(ByVal ice As ItemCheckEventArgs)
            ' WinForms raises ItemCheck before the new check state is applied, so at this point
            ' CheckedItems still reflects the old state.
            OnDirtyStateChanged(Me, EventArgs.Empty)
            MyBase.OnItemCheck(ice)
        End Sub
    End Class
End Namespace
