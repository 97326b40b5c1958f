' A combo-box filter cell over a date column, where each option text selects a date range and
' Filtering returns True for rows whose target falls outside it. Every option measures against the
' two shared read-only bounds, both at midnight.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
	Friend Class FilteringDateTimeComboBoxCell
		Inherits ComboBoxCell
		Implements IFilteringCell

		Public Overrides Function Clone() As Object
			Dim cell As FilteringDateTimeComboBoxCell = TryCast(MyBase.Clone(), FilteringDateTimeComboBoxCell)
			cell._filteringCellIndex = Me._filteringCellIndex
			Return cell
		End Function

#Region "IFilteringCell Interface"

		#Region "フィルタリングするセル"
		Private _filteringCellIndex As Integer = -1
		''' <summary>
		''' フィルタリング対象のセル
		''' </summary>
		Public Property FilteringCellIndex() As Integer Implements IFilteringCell.FilteringCellIndex
			Get
				Return _filteringCellIndex
			End Get
			Set
				_filteringCellIndex = Value
			End Set
		End Property
		#End Region


		''' <summary>
		''' フィルタリングを行うかどうかを返します。
		''' </summary>
		''' <param name="editorFormattedValue">対象のセルの書式を適用した後の値</param>
		''' <param name="targetValue">フィルタリング対象のセルの値</param>
		''' <returns>フィルタリングを行うかどうか</returns>
		Public Function Filtering(ByVal editorFormattedValue As Object, ByVal targetValue As Object, ByVal targetRowIndex As Integer) As Boolean Implements IFilteringCell.Filtering
			If editorFormattedValue Is Nothing Then
				Return False
			End If

			Dim targetDateTime As DateTime
			Dim targetValueStr As String = String.Empty
			If targetValue IsNot Nothing Then
				targetValueStr = targetValue.ToString()
			End If
			' The target is parsed from its string form. A null or unparsable value returns True
			' before the option text is checked, even when ShowAll is selected.
			If Not DateTime.TryParse(targetValueStr, targetDateTime) Then
				Return True
			End If
			Dim myText As String = editorFormattedValue.ToString()
			If String.Equals(myText, "ShowAll", StringComparison.InvariantCulture) Then
				Return False
			ElseIf myText.Equals("Before 2002-6-5", StringComparison.InvariantCulture) Then
				' The bound is inclusive at midnight: 2002-06-05 00:00 passes, while 2002-06-05
				' 09:00 is filtered out.
				If DateTime.Compare(targetDateTime, BeforeTime) <= 0 Then
					Return False
				End If
			ElseIf myText.Equals("After 2002-6-15", StringComparison.InvariantCulture) Then
				' The value must be strictly after midnight of the bound, so 2002-06-15 09:00
				' passes and 2002-06-15 00:00 does not.
				If DateTime.Compare(targetDateTime, AfterTime) > 0 Then
					Return False
				End If
			Else
				' Any other option text means the open range between the bounds. For example,
				' 2002-06-10 passes, while either bound date at exactly midnight is filtered out.
				If DateTime.Compare(targetDateTime, BeforeTime) > 0 AndAlso DateTime.Compare(targetDateTime, AfterTime) < 0 Then
					Return False
				End If
			End If

			Return True
		End Function

#End Region

		Private Shared ReadOnly BeforeTime As DateTime = New DateTime(2002, 6, 5)
		Private Shared ReadOnly AfterTime As DateTime = New DateTime(2002, 6, 15)

	End Class
End Namespace
