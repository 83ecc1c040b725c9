' Dialog that keeps the building application entity it is constructed with, holds a
' two-placeholder message template, and reports through VisibleStatus whether any of its field
' panels is visible.
Partial Public Class 申プロデータ読込ダイアログ
    Inherits CALMETRO.MasterDialog

    Public Property 申請書_確認申請書_建築物 As CALMETRO.Entity.申請書_確認申請書_建築物
    ''' <summary>
    ''' Composite format template: {0} takes the count of blank yellow fields, {1} the count of
    ''' over-length red fields.
    ''' </summary>
    Private 説明 As String = "「確認申請プログラム（申プロ）」のデータを読込ましたが、入力方法の違いにより反映できない項目がありました。" + Environment.NewLine +
        "以下の点をご確認いただき、「適用」ボタンをクリックして下さい。" + Environment.NewLine +
        "1. 黄色部分の空欄（{0}か所）に文字が入るように分割してください。（※データ読込後に変更することもできます。）" + Environment.NewLine +
        "2. 入力できる文字数をオーバーしているため、項目を確認し、入力された文字を分割してください。（赤色部分）：{1}か所"
    Public ReadOnly Property VisibleStatus As Boolean
        Get
            ' OrElse short-circuits, so the result is True once any of the fifteen panels is
            ' visible, and False only when all are hidden.
            Return _
                Panel_第一面_申請者.Visible OrElse Panel_第一面_設計者.Visible OrElse
                Panel_第二面_建築主_氏名フリガナ.Visible OrElse Panel_第二面_建築主_氏名.Visible OrElse Panel_第二面_建築主_住所.Visible OrElse
                Panel_第二面_代理者_所在地.Visible OrElse Panel_第二面_設計者_所在地.Visible OrElse Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Visible OrElse
                Panel_第二面_工事監理者_所在地.Visible OrElse Panel_第二面_工事施工者_所在地.Visible OrElse
                Panel_第三面_地名地番.Visible OrElse Panel_第三面_住居表示.Visible OrElse
                Panel_第三面_建築物の構造.Visible OrElse Panel_第四面_建築物の構造.Visible OrElse Panel_第六面_建築物の構造.Visible
        End Get
    End Property
    ''' <summary>
    ''' Writes the auto-property's backing field directly, storing the argument unchecked, even if
    ''' it is Nothing.
    ''' </summary>
    Public Sub New(申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物)
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_確認申請書_建築物 = 申請書_確認申請書_建築物
    End Sub

End Class
