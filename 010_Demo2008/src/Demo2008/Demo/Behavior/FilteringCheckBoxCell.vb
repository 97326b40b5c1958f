' A three-state check-box cell that filters on another cell, given by FilteringCellIndex, and
' decides for each row whether that row's Boolean value fails the filter. Filtering returns True
' when the row should be filtered out, and False when the row passes or the filter is off.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
	Friend Class FilteringCheckBoxCell
		Inherits CheckBoxCell
		Implements IFilteringCell


		Public Sub New()
			' Three states let Indeterminate mean "no filter", which Filtering treats as letting
			' every row pass.
			ThreeState = True
		End Sub

		Public Overrides Function Clone() As Object
			Dim cell As FilteringCheckBoxCell = TryCast(MyBase.Clone(), FilteringCheckBoxCell)
			' Copies the target index onto the clone, so a copied cell filters the same cell.
			cell.FilteringCellIndex = Me.FilteringCellIndex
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
			If Not ThreeState Then
				Return False
			End If
			If editorFormattedValue Is Nothing Then
				Return False
			End If
			If Not (TypeOf editorFormattedValue Is CheckState) Then
				Return False
			End If

			' Checked filters out rows whose target is False, and Unchecked filters out rows whose
			' target is True. For example, Checked with a target of True returns False, so the row
			' stays.
			Dim myValue As CheckState = CType(CInt(editorFormattedValue), CheckState)
			If myValue = CheckState.Indeterminate Then
				Return False
			End If

			If TypeOf targetValue Is Boolean Then
				Dim targetBoolValue As Boolean = CBool(targetValue)
				If myValue = CheckState.Checked Then
					If targetBoolValue Then
						Return False
					End If
				End If

				If myValue = CheckState.Unchecked Then
					If Not targetBoolValue Then
						Return False
					End If
				End If
			End If
			' Also reached when the target is not a Boolean, such as a null database value, so
			' those rows are filtered out under Checked or Unchecked.
			Return True
		End Function

#End Region

	End Class
End Namespace
