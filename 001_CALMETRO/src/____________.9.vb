''' <summary>
''' DataObject(True) lets design-time data source tools list this type as a bindable data object.
''' </summary>
<System.ComponentModel.DataObject(True)> _
Public Class 入力フォーム_工事施工者
#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

End Class
