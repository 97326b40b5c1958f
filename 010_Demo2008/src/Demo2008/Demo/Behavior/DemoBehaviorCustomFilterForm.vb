' Two MultiRow drop-down filter items keep a row only when its value is a DateTime inside a date
' range, with both ends inclusive. DialogDateFilterItem keeps its range in min and max. These are
' replaced only when the user confirms CustomFilterFormForDate with OK. RangeDateFilterItem
' derives a fixed five-year range from the date given to its constructor. Values that aren't
' DateTime fail both filters.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior

    Public Class DialogDateFilterItem
        Inherits DropDownCustomFilterItem

        ''' <summary>
        ''' Until a range is confirmed, these widest bounds let every DateTime through.
        ''' </summary>
        Private max As DateTime = DateTime.MaxValue
        Private min As DateTime = DateTime.MinValue

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overrides Property Text() As String
            Get
                Return "(Custom...)"
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Protected Overrides Function Check(ByVal value As Object) As Boolean
            If TypeOf value Is DateTime Then
                Dim dateValue As DateTime = CDate(value)

                If dateValue < min OrElse dateValue > max Then
                    Return False
                End If

                Return True
            End If

            Return False
        End Function

        Protected Overrides Sub OnClick(ByVal e As EventArgs)

            Dim dialog As New CustomFilterFormForDate()

            ' A MinValue min means no range has been chosen yet, so the pickers get default dates
            ' instead.
            If min = DateTime.MinValue Then
                dialog.fromDateTimePicker.Value = New DateTime(1991, 1, 1)
                dialog.toDateTimePicker.Value = New DateTime(2001, 1, 1)

            Else
                dialog.fromDateTimePicker.Value = min
                dialog.toDateTimePicker.Value = max
            End If

            Dim result As DialogResult = dialog.ShowDialog()

            If result = DialogResult.OK Then
                min = dialog.fromDateTimePicker.Value
                max = dialog.toDateTimePicker.Value

                ' Only OK runs the base click, so cancelling keeps the previous range.
                MyBase.OnClick(e)
            End If

            dialog.Dispose()
        End Sub
    End Class


    Friend Class RangeDateFilterItem
        Inherits DropDownCustomFilterItem
        Public Sub New(ByVal filterValue As DateTime)
            MyBase.New(filterValue)
        End Sub

        Public Overrides Property Text() As String
            Get
                Return CDate(FilterValue).ToString("d") & "～" & CDate(FilterValue).AddYears(5).ToString("d")
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Protected Overrides Function Check(ByVal value As Object) As Boolean
            If TypeOf value Is DateTime Then
                Dim dateValue As DateTime = CDate(value)

                ' Example: FilterValue 2000-01-01 accepts 2000-01-01 through 2005-01-01.
                If dateValue < CDate(FilterValue) OrElse dateValue > CDate(FilterValue).AddYears(5) Then
                    Return False
                End If

                Return True
            End If

            Return False
        End Function

    End Class


End Namespace
