Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Data
Partial Public Class DataModeUserControl
    Inherits DemoBaseUserControl

#Region "Constructor"
    ''' <summary>
    ''' Initializes a new instance of the <c>DataModeUserControl</c> class.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region '/ Constructor

#Region "Members"

    ''' <summary>
    ''' Index of the row which is edited
    ''' </summary>
    Private _editingRowIndex As Integer = -1

    ''' <summary>
    ''' Employee data which is edited
    ''' </summary>
    Private _editingEmployee As Employee

#End Region '/ Members


#Region "DataModeUserControl_Load"
    ''' <summary>
    ''' The form Load event handler.
    ''' </summary>
    Private Sub DataModeUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Sets template and adds data for data bound GcMultiRow.
        Me.gcMultiRowDatabinding.Template = New DataBindingTemplate
        Me.gcMultiRowDatabinding.DataSource = Me.CombinationsBindingSource
        ' ClearBeforeFill is True, so filling again replaces the table's rows rather than adding
        ' to them.
        Me.CombinationsTableAdapter.Fill(Me.sampleDataSet.Combinations)

        'Sets template and adds data for un-bound GcMultiRow.
        Me.gcMultiRowUnbound.Template = New UnboundTemplate
        Me.gcMultiRowUnbound.RowCount = 10

        ' The bounds match RowCount 10 above.
        For row As Integer = 0 To 9
            For sec As Integer = 1 To Me.gcMultiRowUnbound.Template.Row.Cells.Count - 1
                ' Cell 0 is left unset. For example, row 2, cell 3 shows "(2, 3)".
                Me.gcMultiRowUnbound.SetValue(row, sec, String.Format("({0}, {1})", row, sec))
            Next
        Next

        'Sets template for virtual mode GcMultiRow.
        Me.gcMultiRowVirtual.Template = New VirtualModeTemplate()

        'Makes it possible that virtual mode
        Me.gcMultiRowVirtual.VirtualMode = True

        ' One row per entry in EmployeeDatas.Datas plus the trailing new row. The Shared list keeps
        ' adds and deletes across page instances, so the count is read from it.
        Me.gcMultiRowVirtual.RowCount = EmployeeDatas.Datas.Count + 1

    End Sub
#End Region '/ DataModeUserControl_Load


#Region "GcMultiRow_Virtual"

#Region "Events"
    ''' <summary>
    ''' gcMultiRowVirtual_CellValueNeeded is raised when it is necessary to get values of the cell.
    ''' </summary>
    Private Sub gcMultiRowVirtual_CellValueNeeded(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellValueEventArgs) Handles gcMultiRowVirtual.CellValueNeeded
        ' The trailing new row has no backing Employee, so its cells are left empty.
        If e.RowIndex = gcMultiRowVirtual.RowCount - 1 Then
            Return
        End If

        Dim employee As Employee = Nothing

        'If you change the value of a cell on the row, CellValueNeeded event is raised.
        'However, data has not been pushed, it is necessary to draw the value of the cell from the edited Employee data.
        If e.RowIndex = _editingRowIndex Then
            ' Pushed values are not in the list yet, so the edited row reads from the pending
            ' copy.
            employee = _editingEmployee
        Else
            ' Row index and list index are the same for every committed row.
            employee = EmployeeDatas.Datas(e.RowIndex)
        End If

        ' Cells with any other name leave e.Value unset.
        If e.CellName = "_firstName" Then
            e.Value = employee.FirstName
        ElseIf e.CellName = "_lastName" Then
            e.Value = employee.LastName
        ElseIf e.CellName = "_phone" Then
            e.Value = employee.Phone
        End If
    End Sub

    ''' <summary>
    ''' gcMultiRowVirtual_CellValuePushed is raised when the user changes the value of the cell.
    ''' </summary>
    Private Sub gcMultiRowVirtual_CellValuePushed(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellValueEventArgs) Handles gcMultiRowVirtual.CellValuePushed
        If e.RowIndex < EmployeeDatas.Datas.Count AndAlso _editingRowIndex <> e.RowIndex Then
            ' Copies the stored values so the list entry is only replaced when RowValidated
            ' commits; a later edit of the same row adds to that copy. Rows past the list end
            ' keep the blank Employee made in NewRowNeeded.
            _editingEmployee = New Employee(EmployeeDatas.Datas(e.RowIndex).FirstName, EmployeeDatas.Datas(e.RowIndex).LastName, EmployeeDatas.Datas(e.RowIndex).Phone)
            _editingRowIndex = e.RowIndex
        End If

        ' A value that is not a String becomes Nothing.
        Dim value As String = TryCast(e.Value, String)

        If e.CellName = "_firstName" Then
            _editingEmployee.FirstName = value
        ElseIf e.CellName = "_lastName" Then
            _editingEmployee.LastName = value
        ElseIf e.CellName = "_phone" Then
            _editingEmployee.Phone = value
        End If
    End Sub

    ''' <summary>
    ''' gcMultiRowVirtual_RowValidated is raised when focus leaves the row.
    ''' </summary>
    Private Sub gcMultiRowVirtual_RowValidated(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles gcMultiRowVirtual.RowValidated
        ' An index past the list end that is not the trailing new row is a newly added row, so it
        ' is appended. Its index then equals its list position.
        If e.RowIndex >= EmployeeDatas.Datas.Count AndAlso e.RowIndex <> gcMultiRowVirtual.RowCount - 1 Then
            'here is inserting a row
            'adds new data
            EmployeeDatas.Datas.Add(_editingEmployee)

            _editingEmployee = Nothing
            _editingRowIndex = -1
        ElseIf _editingEmployee IsNot Nothing AndAlso e.RowIndex < EmployeeDatas.Datas.Count Then
            'here is editing a row

            'updates edited data
            EmployeeDatas.Datas(e.RowIndex) = _editingEmployee

            _editingEmployee = Nothing
            _editingRowIndex = -1
        ElseIf gcMultiRowVirtual.ContainsFocus Then
            'When edit is canceled, values of the cell is redrawn, and CellValueNeeded event is raised.
            'Therefore, it is necessary to cancel the editing state by focus leaves.
            _editingEmployee = Nothing
            ' Clears the pending edit so the cancelled row redraws from the list.
            _editingRowIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' gcMultiRowVirtual_CancelRowEdit is raised when canceling an edit in a row.
    ''' </summary>
    Private Sub gcMultiRowVirtual_CancelRowEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.QuestionEventArgs) Handles gcMultiRowVirtual.CancelRowEdit
        ' With the new row last, Rows.Count - 2 is the last real row. Matching Datas.Count means
        ' that row is not yet in the list. It gets a fresh blank Employee and keeps its index, so
        ' CellValueNeeded still has an object to read.
        If _editingRowIndex = gcMultiRowVirtual.Rows.Count - 2 AndAlso _editingRowIndex = EmployeeDatas.Datas.Count Then
            'here is canceling editing the row added newly
            _editingEmployee = New Employee()
        Else
            'here is canceling editing the row already added
            _editingEmployee = Nothing
            _editingRowIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' gcMultiRowVirtual_UserDeletedRow is raised when the user deletes a row.
    ''' </summary>
    Private Sub gcMultiRowVirtual_UserDeletedRow(ByVal sender As Object, ByVal e As RowEventArgs) Handles gcMultiRowVirtual.UserDeletedRow
        ' A row past the list end was never appended, so there is nothing to remove.
        If e.Row.Index < EmployeeDatas.Datas.Count Then 'if deleting the existing rows
            EmployeeDatas.Datas.RemoveAt(e.Row.Index)
        End If

        ' Deleting the row being edited drops its pending Employee, so it is neither appended nor
        ' written back later.
        If e.Row.Index = _editingRowIndex Then
            _editingEmployee = Nothing
            _editingRowIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' gcMultiRowVirtual_NewRowNeeded is raised when the user navigates the last row.
    ''' </summary>
    Private Sub gcMultiRowVirtual_NewRowNeeded(ByVal sender As Object, ByVal e As RowEventArgs) Handles gcMultiRowVirtual.NewRowNeeded
        _editingEmployee = New Employee
        ' The row the grid is adding is the last one, which is also one past the list end.
        _editingRowIndex = gcMultiRowVirtual.Rows.Count - 1
    End Sub

#End Region '/ Events
#End Region '/ GcMultiRow_Virtual

End Class


#Region "Employee DataModel"

#Region "EmployeeDatas"
    ''' <summary>
    ''' The <c>EmployeeDatas</c> class.
    ''' </summary>
    Friend NotInheritable Class EmployeeDatas

        ''' <summary>
        ''' The employee data list.
        ''' </summary>
        Public Shared Datas As List(Of Employee)

        ''' <summary>
        ''' Prevents instances; only the shared list is used.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The <c>EmployeeDatas</c> constructor.
        ''' </summary>
        Shared Sub New()
            ' Runs once per application domain, so edits stay in the list for every instance of
            ' this control.
            Datas = New List(Of Employee)

            Datas.Add(New Employee("Marshall", "MB", "0197-639999"))
            Datas.Add(New Employee("Clement", "CH", "0985-239999"))
            Datas.Add(New Employee("Virgil", "VJ", "0311-356999"))
            Datas.Add(New Employee("Gavin", "GM", "0221-379999"))
            Datas.Add(New Employee("Julian", "Hg", "031-369999"))
            Datas.Add(New Employee("Lucien", "LC", "0224-724999"))
            Datas.Add(New Employee("Victor", "VM", "022-379999"))
            Datas.Add(New Employee("Vic", "VB", "031-379999"))
            Datas.Add(New Employee("Cash", "CB", "013-389999"))
            Datas.Add(New Employee("Egbert", "EC", "013-639999"))
        End Sub 'New
    End Class 'EmployeeDatas
#End Region '/ EmployeeDatas

#Region "Employee"
    ''' <summary>
    ''' The <c>Employee</c> class.
    ''' </summary>
    Friend Class Employee
        ''' <summary>
        ''' The <c>Employee</c> constructor.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' The <c>Employee</c> constructor.
        ''' </summary>
        Public Sub New(ByVal firstName As String, ByVal lastName As String, ByVal phone As String)
            Me._firstName = firstName
            Me._lastName = lastName
            Me._phone = phone
        End Sub

        Private _firstName As String
        ''' <summary>
        ''' The <c>FirstName</c> property.
        ''' </summary>
        Public Property FirstName() As String
            Get
                Return _firstName
            End Get
            Set(ByVal value As String)
                _firstName = value
            End Set
        End Property

        Private _lastName As String
        ''' <summary>
        ''' The <c>LastName</c> property.
        ''' </summary>
        Public Property LastName() As String
            Get
                Return _lastName
            End Get
            Set(ByVal value As String)
                _lastName = value
            End Set
        End Property

        Private _phone As String
        ''' <summary>
        ''' The <c>Phone</c> property.
        ''' </summary>
        Public Property Phone() As String
            Get
                Return _phone
            End Get
            Set(ByVal value As String)
                _phone = value
            End Set
        End Property
    End Class 'Employee
#End Region '/ Employee
#End Region '/ Employee DataModel

End Namespace
