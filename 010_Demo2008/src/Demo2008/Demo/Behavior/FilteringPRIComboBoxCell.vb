' A combo-box filter cell that keeps rows whose target value's text exactly equals the selected
' option. ShowAll or an empty selection turns the filter off, and Filtering returns True to filter
' a row out.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
	Friend Class FilteringPRIComboBoxCell
		Inherits ComboBoxCell
		Implements IFilteringCell

		Public Overrides Function Clone() As Object
			Dim cell As FilteringPRIComboBoxCell = TryCast(MyBase.Clone(), FilteringPRIComboBoxCell)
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
			Dim text As String = editorFormattedValue.ToString()
			If text.Equals("ShowAll", StringComparison.InvariantCulture) Then
				Return False
			End If
			Dim value As String = String.Empty
			If targetValue IsNot Nothing Then
				value = targetValue.ToString()
			End If
			' The comparison uses invariant-culture rules and is case-sensitive. An option of High
			' keeps a target of High and filters out high or Low, and a null target becomes the
			' empty string, so it matches no non-empty option.
			If String.Equals(text, value, StringComparison.InvariantCulture) Then
				Return False
			End If
			Return True
		End Function

#End Region

	End Class
End Namespace
