' Hosts a GcMultiRow grid for trying out shortcut keys. On load it gets a template, a frozen left
' column and 100 rows. The radio buttons rebind the Enter key to a move action. The button opens
' the grid's own design-time editor for ShortcutKeyManager at run time, through a service provider
' that supplies no services, and stores the result.
Imports GrapeCity.Win.MultiRow

Namespace Demo2008.Demo.Behavior
Partial Public Class ShortcutKeysUserControl
    Inherits DemoBaseUserControl

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub ShortcutKeysUserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        gcMultiRow1.Template = New ShortcutKeysTemplate()
        gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1"
        gcMultiRow1.FreezeLines = New FreezeLines( _
            New Line(CType(6, LineStyle), System.Drawing.Color.Transparent))

        ' RowCount is set after the template is assigned, and all 100 rows are laid out from it.
        gcMultiRow1.RowCount = 100
    End Sub

    ''' <summary>
    ''' Each switch raises CheckedChanged on both the button being cleared and the one being
    ''' checked. The handler reads only the current Checked states, so both runs give the same
    ''' binding. When defaultButton1 is the checked one, no branch matches, and Enter stays
    ''' unregistered.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles defaultButton1.CheckedChanged, downRadioButton.CheckedChanged, leftRadioButton.CheckedChanged, rightRadioButton.CheckedChanged, upRadioButton.CheckedChanged

        'Enter のオペレーションを一旦登録解除する
        gcMultiRow1.ShortcutKeyManager.Unregister(Keys.Return)

        If downRadioButton.Checked Then
            gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveDown, Keys.Return)
        ElseIf upRadioButton.Checked Then
            gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveUp, Keys.Return)
        ElseIf leftRadioButton.Checked Then
            gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveLeft, Keys.Return)
        ElseIf rightRadioButton.Checked Then
            gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveRight, Keys.Return)
        End If

        ' Focus goes back to the grid so the new Enter binding can be tried at once, without
        ' clicking the grid first.
        gcMultiRow1.Focus()
    End Sub

    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        ' 注意:
        ' アプリケーションの一般的な使い方ではありませんが、
        ' フレームワークのデフォルトエディタを呼び出すためのサンプルとして以下の実装を行います。

        ' 以下の実装を行わない場合は、コントロールプロパティ[ShortCutKeyManager]は読み取り専用であるため
        ' 実行時に設定を行うことは出来ません。

        ' デフォルトのエディタを呼び出す際に、エディタ内で参照するサービスがないことを表すため
        ' GetService() メソッドで常にNothingを返すサービスを定義します。

        Dim manager As GrapeCity.Win.MultiRow.ShortcutKeyManager = TryCast(TryCast(System.ComponentModel.TypeDescriptor.GetProperties(GetType(GcMultiRow)).Item("ShortcutKeyManager").GetEditor(GetType(System.Drawing.Design.UITypeEditor)), System.Drawing.Design.UITypeEditor) _
            .EditValue(New NothingServiceProvider(), gcMultiRow1.ShortcutKeyManager), _
            GrapeCity.Win.MultiRow.ShortcutKeyManager)
        ' EditValue returns the edited object. The property is reassigned only when the editor
        ' hands back a different instance than the one passed in.
        If Not manager Is gcMultiRow1.ShortcutKeyManager Then
            gcMultiRow1.ShortcutKeyManager = manager
        End If
        gcMultiRow1.Focus()
    End Sub

    ''' <summary>
    ''' Given to EditValue so the editor sees a service provider that offers nothing.
    ''' </summary>
    Private Class NothingServiceProvider
        Implements IServiceProvider

#Region " コンストラクタ "

        ' ==========================================================================================
        ' 機能　：新しいインスタンスを初期化します。
        ' ==========================================================================================
        Public Sub New()
        End Sub

#End Region

#Region " パブリック/オーバーライドメソッド "

        ' ==========================================================================================
        ' 機能　：指定したサービスオブジェクトの取得を試みます。
        '
        ' 引数　：serviceType	- 取得するサービスオブジェクトを定義するオブジェクト型
        '
        ' 戻り値：指定されたサービスを提供するオブジェクト。 指定されたタイプのサービスがない場合はNothing。
        ' ==========================================================================================
        Public Function GetService(ByVal serviceType As System.Type) As Object _
        Implements System.IServiceProvider.GetService

            ' Returns Nothing for every requested type, so every service lookup the editor makes
            ' comes back empty.
            Return Nothing
        End Function

#End Region

    End Class
End Class
End Namespace
