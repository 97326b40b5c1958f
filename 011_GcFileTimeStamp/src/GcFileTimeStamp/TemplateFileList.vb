' Defines a MultiRow row template that shows one file per row: an icon, name, extension, size,
' path, three timestamps, an Apply button and a Select checkbox. Each cell binds by its DataField
' string to a matching column of the data source. The 60-pixel header is split into stacked bands
' that line up with the cells of the 63-pixel row. The DateUpdated and DateAccessed cells carry
' comparison validators that show an icon when their date is earlier than DateCreated.
Namespace GcFileTimeStamp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Public Class TemplateFileList
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Cell fields stay Nothing until InitializeComponent runs, so any setup code must come after
    ''' this call.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、コンポーネント デザイナーで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose. During finalization only the
        ' base cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナーで必要です。
    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CompareCellValidator1 As GrapeCity.Win.MultiRow.CompareCellValidator = New GrapeCity.Win.MultiRow.CompareCellValidator()
        Dim CompareCellValidator2 As GrapeCity.Win.MultiRow.CompareCellValidator = New GrapeCity.Win.MultiRow.CompareCellValidator()
        Dim IconNotify1 As GrapeCity.Win.MultiRow.IconNotify = New GrapeCity.Win.MultiRow.IconNotify()
        Dim IconNotify2 As GrapeCity.Win.MultiRow.IconNotify = New GrapeCity.Win.MultiRow.IconNotify()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.CowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.TextBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.DateCreated = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.DateUpdated = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.DateAccessed = New GrapeCity.Win.MultiRow.DateTimePickerCell()
        Me.ButtonCell1 = New GrapeCity.Win.MultiRow.ButtonCell()
        Me.CheckBoxCell1 = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.ImageCell1 = New GrapeCity.Win.MultiRow.ImageCell()
        Me.Row.Cells.Add(Me.CowHeaderCell1)
        Me.Row.Cells.Add(Me.ImageCell1)
        Me.Row.Cells.Add(Me.TextBoxCell1)
        Me.Row.Cells.Add(Me.TextBoxCell2)
        Me.Row.Cells.Add(Me.TextBoxCell3)
        Me.Row.Cells.Add(Me.TextBoxCell4)
        Me.Row.Cells.Add(Me.DateCreated)
        Me.Row.Cells.Add(Me.DateUpdated)
        Me.Row.Cells.Add(Me.DateAccessed)
        Me.Row.Cells.Add(Me.ButtonCell1)
        Me.Row.Cells.Add(Me.CheckBoxCell1)
        Me.Row.Height = 63
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell2)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell3)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell5)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell6)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell7)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell8)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell9)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell10)
        Me.ColumnHeaderSection1.Height = 60
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.ColumnHeaderCell1.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellRange
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(43, 60)
        Me.ColumnHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(43, 0)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(218, 40)
        Me.ColumnHeaderCell2.TabIndex = 1
        Me.ColumnHeaderCell2.Value = "File Name"
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(261, 0)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.TabIndex = 2
        Me.ColumnHeaderCell3.Value = "File Extension"
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(261, 20)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.TabIndex = 3
        Me.ColumnHeaderCell4.Value = "File Size"
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(43, 40)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.Size = New System.Drawing.Size(298, 20)
        Me.ColumnHeaderCell5.TabIndex = 4
        Me.ColumnHeaderCell5.Value = "Path"
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(341, 0)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.Size = New System.Drawing.Size(164, 20)
        Me.ColumnHeaderCell6.TabIndex = 5
        Me.ColumnHeaderCell6.Value = "Date Created"
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(341, 20)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(164, 20)
        Me.ColumnHeaderCell7.TabIndex = 6
        Me.ColumnHeaderCell7.Value = "Date Updated"
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(341, 40)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.Size = New System.Drawing.Size(164, 20)
        Me.ColumnHeaderCell8.TabIndex = 7
        Me.ColumnHeaderCell8.Value = "Date Accessed"
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(505, 0)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.Size = New System.Drawing.Size(80, 60)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell9.Style = CellStyle1
        Me.ColumnHeaderCell9.TabIndex = 8
        Me.ColumnHeaderCell9.Value = "Action"
        Me.ColumnHeaderCell10.Location = New System.Drawing.Point(585, 0)
        Me.ColumnHeaderCell10.Name = "ColumnHeaderCell10"
        Me.ColumnHeaderCell10.Size = New System.Drawing.Size(80, 60)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell10.Style = CellStyle2
        Me.ColumnHeaderCell10.TabIndex = 9
        Me.ColumnHeaderCell10.Value = "Select"
        Me.CowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.CowHeaderCell1.Name = "CowHeaderCell1"
        Me.CowHeaderCell1.Size = New System.Drawing.Size(43, 63)
        Me.CowHeaderCell1.TabIndex = 0
        Me.CowHeaderCell1.ValueFormat = "%1%"
        Me.TextBoxCell1.DataField = "File Name"
        Me.TextBoxCell1.Location = New System.Drawing.Point(108, 0)
        Me.TextBoxCell1.Name = "TextBoxCell1"
        Me.TextBoxCell1.ReadOnly = True
        Me.TextBoxCell1.Size = New System.Drawing.Size(153, 42)
        CellStyle3.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TextBoxCell1.Style = CellStyle3
        Me.TextBoxCell1.TabIndex = 2
        Me.TextBoxCell2.DataField = "Path"
        Me.TextBoxCell2.Location = New System.Drawing.Point(108, 42)
        Me.TextBoxCell2.Name = "TextBoxCell2"
        Me.TextBoxCell2.ReadOnly = True
        Me.TextBoxCell2.Size = New System.Drawing.Size(233, 21)
        Me.TextBoxCell2.TabIndex = 5
        Me.TextBoxCell3.DataField = "FileExtension"
        Me.TextBoxCell3.Location = New System.Drawing.Point(261, 0)
        Me.TextBoxCell3.Name = "TextBoxCell3"
        Me.TextBoxCell3.ReadOnly = True
        Me.TextBoxCell3.TabIndex = 3
        Me.TextBoxCell4.DataField = "File Size"
        Me.TextBoxCell4.Location = New System.Drawing.Point(261, 21)
        Me.TextBoxCell4.Name = "TextBoxCell4"
        Me.TextBoxCell4.ReadOnly = True
        CellStyle4.Format = "###,##0"
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.TextBoxCell4.Style = CellStyle4
        Me.TextBoxCell4.TabIndex = 4
        Me.DateCreated.CustomFormat = "yyyy/MM/dd HH:mm:ss"
        Me.DateCreated.DataField = "Date Created"
        Me.DateCreated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateCreated.Location = New System.Drawing.Point(341, 0)
        Me.DateCreated.Name = "DateCreated"
        Me.DateCreated.Size = New System.Drawing.Size(164, 21)
        Me.DateCreated.TabIndex = 6
        IconNotify1.IconTip = "Date earlier than Date Created is not recommended."
        CompareCellValidator1.Actions.Add(IconNotify1)
        CompareCellValidator1.ComparedCellName = "DateCreated"
        CompareCellValidator1.ComparedOperator = GrapeCity.Win.MultiRow.ValidateComparisonOperator.GreaterThanOrEqual
        CompareCellValidator1.RequiredType = GetType(Date)
        Me.DateUpdated.Validators.Add(CompareCellValidator1)
        Me.DateUpdated.CustomFormat = "yyyy/MM/dd HH:mm:ss"
        Me.DateUpdated.DataField = "Date Updated"
        Me.DateUpdated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateUpdated.Location = New System.Drawing.Point(341, 21)
        Me.DateUpdated.Name = "DateUpdated"
        Me.DateUpdated.Size = New System.Drawing.Size(164, 21)
        Me.DateUpdated.TabIndex = 7
        IconNotify2.IconTip = "Date earlier than Date Created is not recommended."
        CompareCellValidator2.Actions.Add(IconNotify2)
        CompareCellValidator2.ComparedCellName = "DateCreated"
        CompareCellValidator2.ComparedOperator = GrapeCity.Win.MultiRow.ValidateComparisonOperator.GreaterThanOrEqual
        CompareCellValidator2.RequiredType = GetType(Date)
        Me.DateAccessed.Validators.Add(CompareCellValidator2)
        Me.DateAccessed.CustomFormat = "yyyy/MM/dd HH:mm:ss"
        Me.DateAccessed.DataField = "Date Accessed"
        Me.DateAccessed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateAccessed.Location = New System.Drawing.Point(341, 42)
        Me.DateAccessed.Name = "DateAccessed"
        Me.DateAccessed.Size = New System.Drawing.Size(164, 21)
        Me.DateAccessed.TabIndex = 8
        Me.ButtonCell1.Location = New System.Drawing.Point(505, 0)
        Me.ButtonCell1.Name = "ButtonCell1"
        Me.ButtonCell1.Size = New System.Drawing.Size(80, 63)
        Me.ButtonCell1.TabIndex = 9
        Me.ButtonCell1.Value = "Apply"
        Me.CheckBoxCell1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxCell1.DataField = "Select"
        Me.CheckBoxCell1.Location = New System.Drawing.Point(585, 0)
        Me.CheckBoxCell1.Name = "CheckBoxCell1"
        Me.CheckBoxCell1.Size = New System.Drawing.Size(80, 63)
        Me.CheckBoxCell1.TabIndex = 10
        Me.ImageCell1.DataField = "Associated Icon"
        Me.ImageCell1.Location = New System.Drawing.Point(43, 0)
        Me.ImageCell1.Name = "ImageCell1"
        Me.ImageCell1.Size = New System.Drawing.Size(65, 63)
        Me.ImageCell1.TabIndex = 1
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 665

    End Sub
    Friend WithEvents CowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents ImageCell1 As GrapeCity.Win.MultiRow.ImageCell
    Friend WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    ''' <summary>
    ''' The Name "DateCreated" set on this cell is what both validators look up through
    ''' ComparedCellName, so renaming it breaks those date comparisons.
    ''' </summary>
    Friend WithEvents DateCreated As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents DateUpdated As GrapeCity.Win.MultiRow.DateTimePickerCell
    Friend WithEvents DateAccessed As GrapeCity.Win.MultiRow.DateTimePickerCell
    ''' <summary>
    ''' WithEvents lets form code attach a Handles clause to this Apply button's events.
    ''' </summary>
    Friend WithEvents ButtonCell1 As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents CheckBoxCell1 As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
End Class
End Namespace
