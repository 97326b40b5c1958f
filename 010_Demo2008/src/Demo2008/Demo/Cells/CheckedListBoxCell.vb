' Stores a cell value as one string of item texts separated by CRLF and edits it with a
' CheckedListBoxEditingControl. When editing starts, the grid creates the control type named by
' EditType. InitializeEditingControl then fills the control's list from Items and hands it the
' cell's formatted string, which checks the matching entries. The control reports its value back
' by joining its checked items through JoinCheckItemsToString, so the same separator is used in
' both directions.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Cells
    ''' <summary>
    ''' a customized CheckedListBoxCell
    ''' </summary>
    Public Class CheckedListBoxCell
        Inherits Cell
        ''' <summary>
        ''' constructor
        ''' </summary>
        Public Sub New()
            ' Multiline display is needed because the value holds one item per CRLF-separated
            ' line, e.g. Item1 on one line and Item2 on the next.
            Style.Multiline = MultiRowTriState.True
        End Sub
        ''' <summary>
        ''' item collection of this cell
        ''' </summary>
        Private _items As ArrayList
        ''' <summary>
        ''' item collection of this cell
        ''' </summary>
        <Editor("System.Windows.Forms.Design.ListControlStringCollectionEditor, System.Design, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", GetType(System.Drawing.Design.UITypeEditor))> _
        Public Property Items() As ArrayList
            Get
                ' Created on first read, so callers never get Nothing, even after the setter was
                ' given Nothing.
                If (_items Is Nothing) Then
                    _items = New ArrayList
                End If
                Return _items
            End Get
            Set(ByVal value As ArrayList)
                ' Replaces the whole list; the template assigns a list loaded from its resources
                ' here.
                _items = value
            End Set
        End Property
        ''' <summary>
        ''' checkedIndices
        ''' </summary>
        Private _checkedIndices As ArrayList
        ''' <summary>
        ''' checkedIndices
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property CheckedIndices() As ArrayList
            Get
                ' Same lazy creation as Items; with no setter, the instance stays the one created
                ' here.
                If (_checkedIndices Is Nothing) Then
                    _checkedIndices = New ArrayList()
                End If
                Return _checkedIndices
            End Get
        End Property
        ''' <summary>
        ''' checkedItems
        ''' </summary>
        Private _checkedItems As ArrayList
        ''' <summary>
        ''' checkedItems
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property CheckedItems() As ArrayList
            Get
                If (_checkedItems Is Nothing) Then
                    _checkedItems = New ArrayList()
                End If
                Return _checkedItems
            End Get
        End Property
        ''' <summary>
        ''' formattedValueType
        ''' </summary>
        Public Overrides ReadOnly Property FormattedValueType() As Type
            Get
                ' The value is handled as a String so the editing control's FormattedValue setter
                ' can split it on CRLF.
                Return GetType(String)
            End Get
        End Property
        ''' <summary>
        ''' editType
        ''' </summary>
        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' Tells the grid which control type to create and pass to
                ' InitializeEditingControl.
                Return GetType(CheckedListBoxEditingControl)
            End Get
        End Property
        ''' <summary>
        ''' Clone Method
        ''' </summary>
        ''' <returns>Clone</returns>
        Public Overrides Function Clone() As Object
            Dim CheckedListBoxCellTmp As CheckedListBoxCell = TryCast(MyBase.Clone(), CheckedListBoxCell)
            ' The clone's three lists are emptied and refilled in the same order, ending with this
            ' cell's elements; the elements are added by reference, not copied.
            CheckedListBoxCellTmp.Items.Clear()
            CheckedListBoxCellTmp.CheckedIndices.Clear()
            CheckedListBoxCellTmp.CheckedItems.Clear()

            For Each tmpObj As Object In Items
                CheckedListBoxCellTmp.Items.Add(tmpObj)
            Next tmpObj

            For Each checkIndex As Integer In CheckedIndices
                CheckedListBoxCellTmp.CheckedIndices.Add(checkIndex)
            Next checkIndex

            For Each checkedItem As Object In CheckedItems
                CheckedListBoxCellTmp.CheckedItems.Add(checkedItem)
            Next checkedItem
            Return CheckedListBoxCellTmp
        End Function
        ''' <summary>
        ''' InitializeEditingControl
        ''' </summary>
        ''' <param name="rowIndex">row index</param>
        ''' <param name="formattedValue">displayed value</param>
        ''' <param name="style">style</param>
        Protected Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal formattedValue As Object, ByVal style As CellStyle)
            MyBase.InitializeEditingControl(rowIndex, formattedValue, style)
            ' Without a grid, or when its editing control is another type, nothing is set.
            If GcMultiRow Is Nothing Then
                Return
            End If

            Dim ctl As CheckedListBoxEditingControl = TryCast(GcMultiRow.EditingControl, CheckedListBoxEditingControl)

            If ctl Is Nothing Then
                Return
            Else
                ' The control's list is rebuilt from Items on each edit; removing the old entries
                ' also drops check marks left from an earlier edit.
                ctl.Items.Clear()
                Dim item As Object

                For Each item In Items
                    ctl.Items.Add(item)
                Next item
            End If

            ctl.ClearSelected()
            ' Must come after the list is filled, because the setter checks entries by matching
            ' their text against the control's current Items.
            ctl.FormattedValue = formattedValue
        End Sub
        ''' <summary>
        ''' JoinCheckItemsToString
        ''' </summary>
        ''' <param name="collection">values</param>
        ''' <returns>string values</returns>
        Friend Shared Function JoinCheckItemsToString(ByVal collection As IEnumerable) As String
            Dim tempStr As ArrayList = New ArrayList()
            Dim obj As Object

            ' Each element's text is collected first so the array can be sized from the count.
            For Each obj In collection
                tempStr.Add(obj.ToString())
            Next obj

            ' No checked items gives Nothing instead of a joined string.
            If tempStr.Count = 0 Then
                Return Nothing
            End If

            Dim str() As String = New String(tempStr.Count - 1) {}
            Dim index As Integer

            For index = 0 To tempStr.Count - 1
                str(index) = tempStr(index).ToString()
            Next index

            ' Joins with CRLF, e.g. Item1 and Item2 give Item1, CR, LF, Item2, the same separator
            ' the editing control splits on.
            Return String.Join("" & ControlChars.Cr & ControlChars.Lf & "", str)
        End Function
        ''' <summary>
        ''' terminate editing control
        ''' </summary>
        ''' <param name="rowIndex">rowIndex that want to terminate editing</param>
        Protected Overrides Sub TerminateEditingControl(ByVal rowIndex As Integer)
            MyBase.TerminateEditingControl(rowIndex)
        End Sub
    End Class
End Namespace
