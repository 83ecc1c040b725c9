''' <summary>
''' 物件名が同じ物件（物件IDが異なるもの）を一覧表示するダイアログ。モードレスで表示される。
''' </summary>
Public Class 同一物件リストダイアログ

    ''' <summary>
    ''' 一覧に表示した物件の数。0 の場合、呼び出し元はダイアログを表示しない。
    ''' </summary>
    Public ReadOnly Property 同一物件数 As Integer
        Get
            Return SameDataGridView.Rows.Count
        End Get
    End Property

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' The list is built here, because callers read 同一物件数 before showing the dialog.
        Dim path As String = AppSettings.GetFilePath_物件インデックス()
        If Not IO.File.Exists(path) Then Return
        ' The index holds one 物件 element per application, so an 物件ID can appear more than once.
        Dim properties = XDocument.Load(path).Root.Elements("物件").GroupBy(Function(x) x.<物件ID>.Value).Select(Function(g) g.First())
        For Each sameName In properties.GroupBy(Function(x) x.<物件名>.Value).Where(Function(g) g.Count() > 1).OrderBy(Function(g) g.Key)
            For Each element In sameName
                SameDataGridView.Rows.Add(element.<物件名>.Value, element.<代表者名>.Value,
                                          element.<住所_都道府県>.Value & element.<住所_市区郡>.Value & element.<住所_区町村>.Value & element.<住所_番地>.Value)
            Next
        Next

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
