''' <summary>
''' Builds a child input control for each indexed entry of other persons consulted on building
''' equipment design. Each child takes its screen type and category from this parent and gets the
''' parent's copy delegate. Buttons and labels are set for a secondary entry.
''' </summary>
Public Class 入力フォーム_その他の建築設備の設計に関し意見を聴いた者
    Inherits 入力フォーム_その他の建築設備の設計に関し意見を聴いた者_Base
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    Public Property 画面種別 As 入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別

    Public Property 区分 As GlobalConst.区分

    Public Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー As Func(Of Entity.建築設備の設計に関し意見を聴いた者)

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.建築設備の設計に関し意見を聴いた者)
        Dim ctrl As New 入力フォーム_建築設備の設計に関し意見を聴いた者
        ctrl.画面種別 = Me.画面種別
        ' When the category is 0, the child keeps its own default category.
        If Me.区分 <> 0 Then
            ctrl.区分 = Me.区分
        End If
        ctrl.番号 = indexNumber
        ' For example, index 2 on the application screen gives the label
        ' "(その他の建築設備の設計に関し意見を聴いた者2)". Any other screen type leaves the label as it is.
        Select Case Me.画面種別
            Case 入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別.確認申請書作成画面
                ctrl.Label_建築設備の設計に関し意見を聴いた者.Text = "　(その他の建築設備の設計に関し意見を聴いた者" & CType(indexNumber, String) & ")"
            Case 入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別.中間検査_完了検査申請書作成画面
                ctrl.Label_建築設備の設計に関し意見を聴いた者.Text = "　(その他の建築設備の工事監理に関し意見を聴いた者" & CType(indexNumber, String) & ")"
        End Select

        ctrl.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Visible = True
        ' Each child shares the parent's delegate, so every copy button fetches the same
        ' representative entity.
        ctrl.Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー = Me.Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー
        ctrl.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Visible = False
        ' The reference and register buttons stay visible only for the 建築物 category.
        If Me.区分 <> GlobalConst.区分.建築物 Then
            ctrl.Button_参照.Visible = False
            ctrl.Button_登録.Visible = False
        End If
        Return ctrl
    End Function

End Class
Public Class 入力フォーム_その他の建築設備の設計に関し意見を聴いた者_Base
    Inherits RequestInputIndexControl(Of Entity.建築設備の設計に関し意見を聴いた者)
End Class
