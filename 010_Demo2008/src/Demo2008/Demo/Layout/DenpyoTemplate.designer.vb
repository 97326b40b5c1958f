Namespace Demo2008.Demo.Layout
<System.ComponentModel.ToolboxItem(True)> _
Partial Public NotInheritable Class DenpyoTemplate
    Inherits GrapeCity.Win.MultiRow.Template

    '内部コンポーネント
    Private components As System.ComponentModel.IContainer

    Friend WithEvents headerCell36 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents rowHeaderCell2 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents rowHeaderCell3 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents rowHeaderCell4 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents rowHeaderCell5 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents labelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell4 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents dateTimePickerCell1 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents dateTimePickerCell2 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents labelCell5 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell6 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell7 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents dateTimePickerCell3 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents dateTimePickerCell4 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents dateTimePickerCell5 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents dateTimePickerCell6 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents textBoxCell18 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell19 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell20 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell21 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell6 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents radioGroupCell1 As GrapeCity.Win.MultiRow.RadioGroupCell
    Friend WithEvents headerCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell13 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell22 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell14 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell23 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell24 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell25 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell26 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell27 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell28 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell29 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell30 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell31 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell32 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell33 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell34 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell35 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell36 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell37 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell38 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell39 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell40 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell41 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell42 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell43 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell44 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents dateTimePickerCell7 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents textBoxCell46 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents dateTimePickerCell8 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents headerCell16 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell48 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell49 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell7 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents headerCell17 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell18 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell50 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents dateTimePickerCell9 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents textBoxCell52 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents dateTimePickerCell10 As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents headerCell20 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell54 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell55 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell57 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell58 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell60 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell59 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell61 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell62 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell8 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents headerCell21 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell66 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell22 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell23 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell24 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell25 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell26 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell27 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell28 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell29 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell30 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell67 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell68 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell69 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell70 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell71 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell72 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell73 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell74 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell75 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell76 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell31 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell32 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell33 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell77 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell78 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell79 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell80 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell81 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell82 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell34 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell35 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell83 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents headerCell37 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents textBoxCell84 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell85 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell86 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell64 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell65 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents radioGroupCell2 As GrapeCity.Win.MultiRow.RadioGroupCell
    Friend WithEvents radioGroupCell3 As GrapeCity.Win.MultiRow.RadioGroupCell
    Friend WithEvents radioGroupCell4 As GrapeCity.Win.MultiRow.RadioGroupCell
    Friend WithEvents radioGroupCell5 As GrapeCity.Win.MultiRow.RadioGroupCell
#Region " テンプレートデザイナで使用するレイアウト部品を定義します。"
    '
    'テンプレートデザイナで使用するレイアウト部品を定義します。
    '
#End Region
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents labelCell3 As GrapeCity.Win.MultiRow.LabelCell

    ''' <summary>
    ''' 使用している全てのリソースに対してクリーンアップ処理です。
    ''' </summary>
    ''' <param name="disposing">実行する処理のモードです。マネージ・アンマネージ両方に対してクリーンアップを行う場合 True、マネージのみの場合 false です。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
