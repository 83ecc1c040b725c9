' Builds the second page of the 仮使用認定申請書 application screen on MasterControl. The constructor
' keeps the entity's 仮使用認定申請書 part and passes its 第二面 sections, plus the 区分 from 基本情報, to three
' 入力フォーム sub-forms. It then fills the prefecture combo boxes and links each address search button
' to its section's controls. When CapsNet is enabled it hides the confirmation-agency controls,
' and last it calls SetValues with the whole entity.
Imports CALMETRO.Util
Imports CALMETRO.Extensions

Partial Public Class 申請書作成画面_仮使用認定申請書_第二面
    Inherits MasterControl

    ''' <summary>
    ''' Declared Friend WithEvents, so handlers in this class can attach to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents Label_敷地の位置_地名地番 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Panel_敷地の位置_住居表示 As System.Windows.Forms.Panel
    Friend WithEvents Button_地名地番の内容を住居表示にコピー As CALMETRO.NormalButton
    Friend WithEvents TextBox_敷地の位置_住居表示_番地 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_敷地の位置_住居表示_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_敷地の位置_住居表示_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents Label_敷地の位置_住居表示_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_敷地の位置_住居表示_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents ComboBox_敷地の位置_住居表示_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_敷地の位置_住居表示_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_住居表示_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Button_敷地の位置_住居表示_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Label_敷地の位置_住居表示 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_住居表示_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_住居表示_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置 As CALMETRO.NormalLabel
    Friend WithEvents Label_仮使用期間 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_仮使用期間 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_仮使用期間_Span As CALMETRO.NormalLabel
    Friend WithEvents Panel_仮使用期間 As System.Windows.Forms.Panel
    Friend WithEvents Label_仮使用期間_To As CALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_仮使用期間_From As CALMETRO.JapaneseCalendarControl
    Friend WithEvents JapaneseCalendarControl_仮使用期間_To As CALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_仮使用期間_From As CALMETRO.NormalLabel
    Friend WithEvents Label_仮使用の用途 As CALMETRO.NormalLabel
    Friend WithEvents Button_仮使用の用途選択 As CALMETRO.NormalButton
    Friend WithEvents TextBox_仮使用の用途 As CALMETRO.NormalTextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_工事予定期間 As System.Windows.Forms.Panel
    Friend WithEvents JapaneseCalendarControl_工事完了予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_工事完了予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents Panel_建築確認_検査機関 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel_交付者について As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_申請の理由_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_備考_説明 As System.Windows.Forms.Label

    ''' <summary>
    ''' Backing field for 仮使用認定申請書. The property adds no checks, and the constructor reads 第二面
    ''' through it straight away, so a Nothing value fails before any sub-form is filled.
    ''' </summary>
    Private _仮使用認定申請書 As Entity.仮使用認定申請書

    Public Property 仮使用認定申請書 As Entity.仮使用認定申請書
        Get
            Return _仮使用認定申請書
        End Get
        Set(value As Entity.仮使用認定申請書)
            _仮使用認定申請書 = value
        End Set
    End Property

    ''' <summary>
    ''' Passes a freshly created entity to the main constructor, so a screen made without arguments
    ''' runs the same setup on empty data.
    ''' </summary>
    Public Sub New()
        Me.New(New Entity.申請書_仮使用認定申請書)
    End Sub

    ''' <summary>
    ''' Expects entityValue, its 仮使用認定申請書 and its 基本情報 to be non-Nothing, because each is
    ''' dereferenced below without a check.
    ''' </summary>
    Public Sub New(ByVal entityValue As Entity.申請書_仮使用認定申請書)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        仮使用認定申請書 = entityValue.仮使用認定申請書


        '建築主_設置者又は築造主と他の建築主_設置者又は築造主の区分
        入力フォーム_建築主.Event_他の建築主を入力 = AddressOf Event_他の建築主を入力
        入力フォーム_建築主.SetValues(仮使用認定申請書.第二面.建築主_設置者又は築造主)
        入力フォーム_建築主.区分 = entityValue.基本情報.区分

        '代理者_設計者_工事監理者と他の建築主_設置者又は築造主の区分
        入力フォーム_代理者.SetValues(仮使用認定申請書.第二面.代理者)
        入力フォーム_代理者.区分 = entityValue.基本情報.区分

        '他の建築主_設置者又は築造主と建築主_設置者又は築造主の区分と代理者
        入力フォーム_他の建築主.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる建築主の内容をコピー
        入力フォーム_他の建築主.SetValues(仮使用認定申請書.第二面.その他の建築主_設置者又は築造主)
        入力フォーム_他の建築主.区分 = entityValue.基本情報.区分


        ' All three prefecture combo boxes get the same "都道府県" list key. This runs before the
        ' final SetValues, so the lists exist when values are loaded.
        ComboBox_敷地の位置_地名地番_都道府県.SetListItems("都道府県")
        ComboBox_敷地の位置_住居表示_都道府県.SetListItems("都道府県")
        ComboBox_設置する建築物又は工作物_所在地_都道府県.SetListItems("都道府県")

        'Button_敷地の位置_地名地番_住所検索
        Button_敷地の位置_地名地番_住所検索.LinkPostTextBox = TextBox_敷地の位置_地名地番_郵便番号
        ' Each search button is linked to one section's postal-code box, prefecture combo and two
        ' address text boxes. The three blocks differ only in which section they use, so a new
        ' address section needs the same four links.
        Button_敷地の位置_地名地番_住所検索.LinkComboBox = ComboBox_敷地の位置_地名地番_都道府県
        Button_敷地の位置_地名地番_住所検索.LinkTextBox2 = TextBox_敷地の位置_地名地番_市区郡
        Button_敷地の位置_地名地番_住所検索.LinkTextBox3 = TextBox_敷地の位置_地名地番_区町村

        Button_敷地の位置_住居表示_住所検索.LinkPostTextBox = TextBox_敷地の位置_住居表示_郵便番号
        Button_敷地の位置_住居表示_住所検索.LinkComboBox = ComboBox_敷地の位置_住居表示_都道府県
        Button_敷地の位置_住居表示_住所検索.LinkTextBox2 = TextBox_敷地の位置_住居表示_市区郡
        Button_敷地の位置_住居表示_住所検索.LinkTextBox3 = TextBox_敷地の位置_住居表示_区町村

        Button_設置する建築物又は工作物_住所検索.LinkPostTextBox = TextBox_設置する建築物又は工作物_郵便番号
        Button_設置する建築物又は工作物_住所検索.LinkComboBox = ComboBox_設置する建築物又は工作物_所在地_都道府県
        Button_設置する建築物又は工作物_住所検索.LinkTextBox2 = TextBox_設置する建築物又は工作物_所在地_市区郡
        Button_設置する建築物又は工作物_住所検索.LinkTextBox3 = TextBox_設置する建築物又は工作物_所在地_区町村

        ' When GetCapsNetEnabled returns True, this hides the inspection-agency panel, both
        ' certificate-number labels and the issuer link. Otherwise they keep whatever visibility
        ' InitializeComponent gave them.
        If AppSettings.GetCapsNetEnabled() Then
            Me.Panel_建築確認_検査機関.Visible = False
            Me.Label_建築確認_確認済証番号1.Visible = False
            Me.Label_建築確認_確認済証番号2.Visible = False
            Me.LinkLabel_交付者について.Visible = False

        End If

        ' Loads the entity into the screen last, after the sub-forms, lists and search-button
        ' links are ready.
        Call SetValues(entityValue)

    End Sub

End Class
