' Builds the third-sheet input panel for a building confirmation application around one
' 申請書_確認申請書_建築物 entity, either the one passed in or a new one. The constructor fills the
' prefecture, zoning and structure combo boxes from named lists. It links each address-search
' button to its postal code, prefecture and two city text boxes. It then loads the entity's values
' into the controls through SetValues and hooks handlers for the permit and specific-process
' sub-forms. Change-summary fields show only for plan-change applications, and on load focus moves
' to the first postal code box.
Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

#Region "プロパティ"
    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

#End Region

#Region "Constractor"
    Public Sub New()
        Me.New(New Entity.申請書_確認申請書_建築物)
    End Sub

    Public Sub New(entity As Entity.申請書_確認申請書_建築物)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        '初期値設定
        申請書_確認申請書_建築物 = entity

        ComboBox_地名地番_都道府県.SetListItems("都道府県")
        Button_地名地番_住所検索.LinkPostTextBox = TextBox_地名地番_郵便番号
        Button_地名地番_住所検索.LinkComboBox = ComboBox_地名地番_都道府県
        Button_地名地番_住所検索.LinkTextBox2 = TextBox_地名地番_市区郡
        Button_地名地番_住所検索.LinkTextBox3 = TextBox_地名地番_区町村

        ComboBox_住居表示_都道府県.SetListItems("都道府県")
        Button_住居表示_住所検索.LinkPostTextBox = TextBox_住居表示_郵便番号
        Button_住居表示_住所検索.LinkComboBox = ComboBox_住居表示_都道府県
        Button_住居表示_住所検索.LinkTextBox2 = TextBox_住居表示_市区郡
        Button_住居表示_住所検索.LinkTextBox3 = TextBox_住居表示_区町村

        ComboBox_敷地面積_用途地域等_1.SetListItems("建築物_用途地域")
        ComboBox_敷地面積_用途地域等_2.SetListItems("建築物_用途地域")
        ComboBox_敷地面積_用途地域等_3.SetListItems("建築物_用途地域")
        ComboBox_敷地面積_用途地域等_4.SetListItems("建築物_用途地域")

        ComboBox_建築物の高さ等_構造.SetListItems("建築物_構造")
        ComboBox_建築物の高さ等_構造_一部.SetListItems("建築物_構造")

        Me.SetValues(申請書_確認申請書_建築物.確認申請書_建築物)

        '他の許可等入力
        Me.入力フォーム_許可_認定等.Event_他の許可_認定等入力 = AddressOf Me.Event_他の許可_認定等入力

        '他の特定工程入力
        Me.入力フォーム_特定工程終了予定年月日.Label_特定工程工事終了予定年月日.Text = "　17．特定工程工事終了予定年月日"
        Me.入力フォーム_特定工程終了予定年月日.Event_他の特定工程を入力 = AddressOf Me.Event_他の特定工程入力
        Me.入力フォーム_特定工程終了予定年月日.OtherControl = Me.入力フォーム_他の特定工程
        Me.入力フォーム_特定工程終了予定年月日.Event_特定工程有無チェック_CheckChanged = AddressOf Me.Event_特定工程有無変更

        ' 変更申請の場合
        If 申請書_確認申請書_建築物.基本情報.申請書種別.Value = GlobalConst.申請書種別.計画変更確認申請書 Then
            Me.Label_変更概要.Visible = True
            Me.TextBox_変更概要.Visible = True
            ' The wider bottom margin on the remarks box is set only when the change summary
            ' appears; otherwise the designer margin stays.
            Me.TextBox_備考.Margin = New Padding(6, 0, 3, 10)
        Else
            Me.Label_変更概要.Visible = False
            Me.TextBox_変更概要.Visible = False
        End If

    End Sub
#End Region

    Private Sub 申請書作成画面_確認申請書_建築物_第三面_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.ActiveControl = Me.TextBox_地名地番_郵便番号
        Catch ex As Exception
            ' A failure to set focus goes to OnError instead of escaping the Load event.
            OnError(ex, True)
        End Try
    End Sub
End Class
