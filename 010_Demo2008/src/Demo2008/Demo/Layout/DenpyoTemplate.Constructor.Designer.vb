Namespace Demo2008.Demo.Layout
Partial Public NotInheritable Class DenpyoTemplate
    Inherits GrapeCity.Win.MultiRow.Template

#Region " コンポーネント デザイナで生成されたコード "

    'Template は、コンポーネント クラスからの派生をサポートしています。
    'インスタンスが、クラスまたは派生物となっているインスタンスの一覧の破棄をクリーンアップするために
    'コード内で Dispose を呼び出し残しておく必要があります。

    'メモ: 以下のプロシージャは、コンポーネント デザイナで必要とされます。
    'Windows フォーム デザイナを使用して変更します。
    'コード エディタを使用して変更しないでください。

    Public Sub New()
        MyBase.New()

        'この呼び出しはコンポーネント デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

End Class
End Namespace
