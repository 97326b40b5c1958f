' Shows the User table in a MultiRow grid and translates a one-letter gender code between storage
' and display. CellFormatting turns "F" into the female label and any other value into the male
' label, and it tints the genderColor cell. CellParsing maps typed text back to "F" or "M".
' Committing the edit on each change sends every edited value through parsing straight away.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Binding
Public Class CellFormatingAndParsingUserControl
	Inherits DemoBaseUserControl

	''' <summary>
	''' These display labels are shared by formatting and parsing; parsing compares against female
	''' exactly.
	''' </summary>
	Private male As String = "Male"
	Private female As String = "Female"

	Public Sub New()

		' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

	''' <summary>
	''' フォームの初期化を行ないます
	''' </summary>
	Private Sub CellFormatingAndParsingUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles MyBase.Load

		'テンプレートを作成
		gcMultiRow1.Template = New Demo.Appearance.CellFormattingAndParsingTemplate

		'データソースの設定
		gcMultiRow1.DataSource = UserBindingSource

		gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
		gcMultiRow1.FreezeLines = New FreezeLines(New Line(LineStyle.Thin, Color.Transparent))

		'項目の追加動作とデータの更新を出来なくする
		gcMultiRow1.AllowUserToAddRows = False

		'データ表示
		Me.UserTableAdapter.Fill(Me.sampleDataSet.User)

    End Sub

	''' <summary>
	''' 表示文字列を整形する
	''' </summary>
	Private Sub gcMultiRow1_CellFormatting(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs) Handles gcMultiRow1.CellFormatting
		If e.Scope = GrapeCity.Win.MultiRow.CellScope.Row Then
			If e.CellName = "genderText" Then
				' Cells with no value are left to default formatting.
				If e.Value <> Nothing Then
					' Any stored value other than "F", such as "M", is shown as the male label.
					If Object.Equals(e.Value, "F") Then
						e.Value = female
					Else
						e.Value = male
					End If
					'内部処理に書式設定が行なわれたことを通知する
					e.FormattingApplied = True
				End If
			End If

			If e.CellName = "genderColor" Then
				If e.Value <> Nothing Then
					If Object.Equals(e.Value, "F") Then
						' genderColor shows no label of its own, only a background colour chosen
						' from the code.
						e.CellStyle.BackColor = Color.Yellow
					Else
						e.CellStyle.BackColor = Color.Orange
					End If
					'内部処理に書式設定が行なわれたことを通知する
					e.FormattingApplied = True
				End If
			End If
		End If


	End Sub

	''' <summary>
	''' 値の内容を変更する
	''' </summary>
	Private Sub gcMultiRow1_CellParsing(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellParsingEventArgs) Handles gcMultiRow1.CellParsing
		If e.Scope = GrapeCity.Win.MultiRow.CellScope.Row Then
			If e.Value <> Nothing Then
				If e.CellName = "genderText" Then
					'値を変更する
					If Object.Equals(e.Value, female) Then
						e.Value = "F"
					Else
						e.Value = "M"
					End If
					' Tells the grid to store e.Value as given instead of converting the typed
					' text itself.
					e.ParsingApplied = True
				End If
			End If
		End If
	End Sub

	''' <summary>
	''' 編集中の値を確定する
	''' </summary>
    Private Sub gcMultiRow1_CellEditedFormattedValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEditedFormattedValueChangedEventArgs) Handles gcMultiRow1.CellEditedFormattedValueChanged
        ' Committing on every change of the edited text runs CellParsing and pushes the value into
        ' the cell without waiting for the user to leave it.
        gcMultiRow1.CommitEdit()
    End Sub
End Class
End Namespace
