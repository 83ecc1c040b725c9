''' <summary>
''' Edits one person record (agent, designer, construction supervisor, or the master entry for
''' these) as a Windows Forms panel whose visible controls depend on role, application type and
''' category. The 種別 and 申請書種別 setters both run SetControlLayout, which also reads 区分; 区分 itself
''' refreshes nothing, so it must be assigned before either setter for the layout to reflect it.
''' SetValues pushes an entity into the controls and GetValues reads them back into a new entity. In
''' the designer, 確認申請書, 建築物 case both also sync four clause lists inside 構造設備設計一級建築士である旨の表示をした者,
''' keyed by 番号. Buttons invoke delegate fields so the host can supply a record to copy, and master
''' dialogs load or register entries.
''' </summary>
Public Class 入力フォーム_代理者_設計者_工事監理者
    Inherits 入力フォーム_代理者_設計者_工事監理者_Base

    ''' <summary>
    ''' Chooses which role the panel edits; the master value hides the header, copy buttons and
    ''' extra-input flow and shows the qualification-number panel instead.
    ''' </summary>
    Public Enum Enum_種別
        代理者
        設計者
        工事監理者
        マスタ_代理者_設計者_工事監理者
    End Enum

    ''' <summary>
    ''' Together with 区分, this decides the labels and which optional controls SetControlLayout
    ''' shows.
    ''' </summary>
    Public Enum Enum_申請書種別
        確認申請書
        中間_完了検査申請書
    End Enum

#Region "プロパティ"
    ''' <summary>
    ''' Position of this person among several of the same role. Nothing counts as 1 when looking up
    ''' or adding entries in the clause lists, and this value overwrites the 番号 of entities loaded
    ''' by the copy buttons.
    ''' </summary>
    Public Property 番号 As Integer?
    Public Property 区分 As GlobalConst.区分
    ''' <summary>
    ''' The methods below read this through the auto-property's hidden backing field
    ''' _構造設備設計一級建築士である旨の表示をした者; when it is Nothing, all clause-list syncing is skipped.
    ''' </summary>
    Public Property 構造設備設計一級建築士である旨の表示をした者 As Entity.構造設備設計一級建築士である旨の表示をした者
#End Region

    ''' <summary>
    ''' Category flags taken from the last entity given to SetValues and written back unchanged by
    ''' GetValues, so they survive a round trip without any control of their own.
    ''' </summary>
    Private _区分_建築物 As Boolean?
    Private _区分_昇降機 As Boolean?
    Private _区分_工作物 As Boolean?
    Private _種別 As Enum_種別
#Region " 種別 "
    ''' <summary>
    ''' Assigning a role reshapes the form for that role: it hides controls, retitles the header and
    ''' shrinks TableLayoutPanel_代理者.
    ''' </summary>
    Public Property 種別 As Enum_種別
        Get
            Return _種別
        End Get
        Set(ByVal value As Enum_種別)
            _種別 = value
            Select Case _種別
                Case Enum_種別.マスタ_代理者_設計者_工事監理者
                    Label_代理者_設計者_工事監理者.Visible = False
                    Me.CopyAndNoExactTableLayoutPanel.Visible = False
                    Me.OtherInputFlowLayoutPanel.Visible = False
                    Me.Panel_資格番号.Visible = True
                Case Enum_種別.代理者
                    Me.Label_代理者_設計者_工事監理者.Text = "　2．代理者"
                    Me.Button_代理者の内容を設計者にコピー.Visible = False
                    Me.Button_代理者の内容を工事監理者にコピー.Visible = False
                    Me.Button_代表となる設計者_工事監理者の内容をコピー.Visible = False
                    Me.Button_設計者の内容を工事監理者にコピー.Visible = False
                    Me.OtherInputFlowLayoutPanel.Visible = False
                    Me.Panel_作成又は確認した設計図書.Visible = False
                    Me.Panel_工事と照合する設計図書.Visible = False
                    ' Drops two rows to match the two design-document panels hidden above; the
                    ' decrement is applied on every assignment of this value.
                    Me.TableLayoutPanel_代理者.RowCount -= 2
                Case Enum_種別.設計者
                    Me.Label_代理者_設計者_工事監理者.Text = "　3．設計者"
                    Me.Button_設計者の内容を工事監理者にコピー.Visible = False
                    Me.Button_代理者の内容を工事監理者にコピー.Visible = False
                    ' One button serves both the designer and supervisor copy; only its caption
                    ' differs, and its click handler branches on _種別 to decide which
                    ' design-document field to keep.
                    Me.Button_代表となる設計者_工事監理者の内容をコピー.Text = "「代表となる設計者」の内容をコピー"
                    Me.Button_代表となる設計者_工事監理者の内容をコピー.Visible = False
                    Me.Button_その他の工事監理者を入力.Visible = False
                    Me.Label_ファックス番号.Visible = False
                    Me.TextBox_ファックス番号.Visible = False
                    Me.Panel_工事と照合する設計図書.Visible = False
                    Me.TableLayoutPanel_代理者.RowCount -= 1
                Case Enum_種別.工事監理者
                    Me.Label_代理者_設計者_工事監理者.Text = "　5．工事監理者"
                    Me.Button_代理者の内容を設計者にコピー.Visible = False
                    Me.Button_代表となる設計者_工事監理者の内容をコピー.Text = "「代表となる工事監理者」の内容をコピー"
                    Me.Button_代表となる設計者_工事監理者の内容をコピー.Visible = False
                    Me.Button_その他の設計者を入力.Visible = False
                    Me.Label_ファックス番号.Visible = False
                    Me.TextBox_ファックス番号.Visible = False
                    Me.Panel_作成又は確認した設計図書.Visible = False
                    ' Moves the 工事と照合する設計図書 panel up one row in the same column; the row count
                    ' then drops by one, so the grid still contains the panel.
                    Me.TableLayoutPanel_代理者.SetCellPosition(Me.Panel_工事と照合する設計図書, New TableLayoutPanelCellPosition(Me.TableLayoutPanel_代理者.GetCellPosition(Me.Panel_工事と照合する設計図書).Column, Me.TableLayoutPanel_代理者.GetCellPosition(Me.Panel_工事と照合する設計図書).Row - 1))
                    Me.TableLayoutPanel_代理者.RowCount -= 1
            End Select
            ' Runs after the role-specific text so it can override it. For example, 工事監理者 with
            ' 申請書種別 already 中間_完了検査申請書 ends with the header "4" rather than "5".
            SetControlLayout()
        End Set
    End Property
#End Region

#Region " 申請書種別 "

    Private _申請書種別 As Enum_申請書種別
    Public Property 申請書種別 As Enum_申請書種別
        Get
            Return _申請書種別
        End Get
        Set(ByVal value As Enum_申請書種別)
            _申請書種別 = value
            ' Re-applies the layout so the labels follow the new application type.
            SetControlLayout()
        End Set
    End Property
#End Region

#Region " SetControlLayout "

    ''' <summary>
    ''' Three independent checks. The first two need designer or supervisor with 確認申請書 and 建築物. The
    ''' third needs supervisor with 中間_完了検査申請書, where it renumbers the header and relabels the
    ''' design-document field.
    ''' </summary>
    Private Sub SetControlLayout()
        ' The same three-part condition appears in GetValues, SetValues and
        ' TextBox_氏名_TextChanged, marking the case where the clause panel is made visible and its
        ' checkboxes are synced.
        If _種別 = Enum_種別.設計者 AndAlso 申請書種別 = Enum_申請書種別.確認申請書 AndAlso 区分 = GlobalConst.区分.建築物 Then
            Me.Panel_構構造設備設計一級建築士である旨の表示をした者.Visible = True
            Me.Label_作成又は確認した設計図書.Text = "ﾄ．作成又は確認した設計図書"
        Else
            Me.Label_作成又は確認した設計図書.Text = "ﾄ．作成した設計図書"
        End If
        If _種別 = Enum_種別.工事監理者 AndAlso 申請書種別 = Enum_申請書種別.確認申請書 AndAlso 区分 = GlobalConst.区分.建築物 Then
            Me.CheckBox_未定.Visible = True
        End If
        If _種別 = Enum_種別.工事監理者 AndAlso 申請書種別 = Enum_申請書種別.中間_完了検査申請書 Then
            Me.Label_代理者_設計者_工事監理者.Text = "　4．工事監理者"
            Me.Label_工事と照合する設計図書.Text = "ﾄ．工事と照合した設計図書"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Fills the drop-downs from named list keys. Both address lookup buttons point at the same
    ''' postcode, prefecture and two locality controls, so either lookup writes into one address.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ComboBox_資格_種別.SetListItems("資格_種別")
        ComboBox_資格_建設業許可.SetListItems("資格_建設業許可")
        ComboBox_建築士事務所名_種別.SetListItems("建築士事務所名_種別")
        ComboBox_建築士事務所名_建設業許可.SetListItems("建築士事務所名_建設業許可")
        ComboBox_所在地_都道府県.SetListItems("都道府県")
        Me.Button_住所検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_住所検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_住所検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_住所検索.LinkTextBox3 = Me.TextBox_所在地_区町村
        Me.Button_郵便番号検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_郵便番号検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_郵便番号検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_郵便番号検索.LinkTextBox3 = Me.TextBox_所在地_区町村

    End Sub

#Region "イベント宣言"
    ''' <summary>
    ''' Plain delegate fields rather than VB events, so each holds a single handler, and every click
    ''' handler checks for Nothing before invoking. The Func variants return the entity to copy into
    ''' this form.
    ''' </summary>
    Public Event_その他の設計者を入力 As Action
    Public Event_その他の工事監理者を入力 As Action
    Public Event_構造設備設計一級建築士である旨の表示をした者を入力 As Action
    Public Event_代理者の内容を設計者にコピー As Func(Of Entity.代理者_設計者_工事監理者)
    Public Event_代理者の内容を工事監理者にコピー As Func(Of Entity.代理者_設計者_工事監理者)
    Public Event_設計者の内容を工事監理者にコピー As Func(Of Entity.代理者_設計者_工事監理者)
    Public Event_代表となる設計者_工事監理者の内容をコピー As Func(Of Entity.代理者_設計者_工事監理者)
#End Region

#Region "色々な処理"

    ''' <summary>
    '''  入力された情報を構造体に設定する
    ''' </summary>
    ''' <remarks>
    '''  入力された情報を構造体に設定する</remarks>
    Public Overrides Function GetValues() As Entity.代理者_設計者_工事監理者

        ' A fresh entity is built on each call from the current control contents.
        Dim result As New Entity.代理者_設計者_工事監理者()

        result.建築物 = Me._区分_建築物
        result.昇降機 = Me._区分_昇降機
        result.工作物 = Me._区分_工作物

        ' An unchecked 未定 is stored as False, never Nothing.
        result.未定フラグ = CheckBox_未定.Checked
        ' Comes from the form property, not a control; SetValues never writes 番号 back, so the host
        ' owns it.
        result.番号 = 番号
        result.氏名 = TextBox_氏名.Text
        result.資格_種別 = ComboBox_資格_種別.Text
        result.資格_建設業許可 = ComboBox_資格_建設業許可.Text
        result.資格_登録番号 = TextBox_資格_登録番号.Text
        result.建築士事務所名_種別 = ComboBox_建築士事務所名_種別.Text
        result.建築士事務所名_建設業許可 = ComboBox_建築士事務所名_建設業許可.Text
        result.建築士事務所名_登録番号 = TextBox_建築士事務所名_登録番号.Text
        result.建築士事務所名_事務所名 = TextBox_建築士事務所名_事務所名.Text
        result.郵便番号 = TextBox_郵便番号.Text
        result.所在地_都道府県 = ComboBox_所在地_都道府県.Text
        result.所在地_市区郡 = TextBox_所在地_市区郡.Text
        result.所在地_区町村 = TextBox_所在地_区町村.Text
        result.所在地_番地 = TextBox_所在地_番地.Text
        result.電話番号 = TextBox_電話番号.Text
        result.ファックス番号 = TextBox_ファックス番号.Text
        result.作成又は確認した設計図書 = TextBox_作成又は確認した設計図書.Text
        result.工事と照合する設計図書 = TextBox_工事と照合する設計図書.Text

        ' Besides reading, this branch updates the clause lists: each clause checkbox decides
        ' whether this person's entry is added, updated or removed. Example: with 番号 = 2, a name
        ' filled in, 第20条の2第1項 ticked and 第3項 unticked, the first list gains or updates entry 2,
        ' any entry 2 leaves the second list, and each list's check flag becomes whether that list
        ' is non-empty.
        If _種別 = Enum_種別.設計者 AndAlso 申請書種別 = Enum_申請書種別.確認申請書 AndAlso 区分 = GlobalConst.区分.建築物 Then
            result.構造設計資格番号 = TextBox_建築士法第20条の2_構造設計資格番号.Text
            result.設備設計資格番号 = TextBox_建築士法第20条の3_設備設計資格番号.Text

            If _構造設備設計一級建築士である旨の表示をした者 IsNot Nothing Then
                ' Clauses 2-1 and 2-3 share the structural number just read; clauses 3-1 and 3-3
                ' share the equipment number.
                Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック, result.氏名, CheckBox_建築士法第20条の2第1項.Checked, result.構造設計資格番号)
                Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック, result.氏名, CheckBox_建築士法第20条の2第3項.Checked, result.構造設計資格番号)
                Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック, result.氏名, CheckBox_建築士法第20条の3第1項.Checked, result.設備設計資格番号)
                Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック, result.氏名, CheckBox_建築士法第20条の3第3項.Checked, result.設備設計資格番号)
            End If
        ElseIf _種別 = Enum_種別.マスタ_代理者_設計者_工事監理者 Then
            ' The master form has its own pair of number boxes and leaves the clause lists alone.
            result.構造設計資格番号 = TextBox_構造設計資格番号.Text
            result.設備設計資格番号 = TextBox_設備設計資格番号.Text
        End If

        Return result
    End Function

    ''' <summary>
    ''' Upserts or removes this form's entry in one clause list, matched by 番号 (Nothing means 1),
    ''' then sets that list's flag from whether the list is non-empty. An entry is kept only while
    ''' the clause is ticked and 氏名 is non-empty. A new entry is appended and the list is re-sorted
    ''' by 番号.Value, so every entry needs a number. Because the list parameter is ByRef, the sorted
    ''' copy replaces the caller's list.
    ''' </summary>
    Private Sub Set_構造設備設計一級建築士である旨の表示をした者_概要(ByRef 構造設備設計一級建築士である旨の表示をした者リスト As List(Of Entity.構造設備設計一級建築士である旨の表示をした者_概要), ByRef 構造設備設計一級建築士である旨の表示をした者チェック As Boolean?, 氏名 As String, 資格チェック As Boolean, 資格番号 As String)
        Dim 番号EX As Integer = 1
        If 番号.HasValue Then
            番号EX = 番号.Value
        End If
        Dim summary As Entity.構造設備設計一級建築士である旨の表示をした者_概要 = Get_構造設備設計一級建築士である旨の表示をした者_概要(構造設備設計一級建築士である旨の表示をした者リスト, 番号EX)
        If 資格チェック AndAlso Not String.IsNullOrEmpty(氏名) Then
            If summary Is Nothing Then
                summary = New Entity.構造設備設計一級建築士である旨の表示をした者_概要()
                summary.番号 = 番号EX
                summary.氏名 = 氏名
                summary.資格 = 資格番号
                構造設備設計一級建築士である旨の表示をした者リスト.Add(summary)
                構造設備設計一級建築士である旨の表示をした者リスト = 構造設備設計一級建築士である旨の表示をした者リスト.OrderBy(Function(x) x.番号.Value).ToList
            Else
                summary.氏名 = 氏名
                summary.資格 = 資格番号
            End If
        Else
            ' An unticked clause or an empty name drops an existing entry; with no entry present,
            ' only the flag is refreshed.
            If summary IsNot Nothing Then
                構造設備設計一級建築士である旨の表示をした者リスト.Remove(summary)
            End If
        End If
        構造設備設計一級建築士である旨の表示をした者チェック = (構造設備設計一級建築士である旨の表示をした者リスト.Count > 0)
    End Sub

    ''' <summary>
    ''' Returns the first entry whose 番号 equals the given one, with Nothing defaulting to 1. Entries
    ''' without a number never match, and Nothing is returned when there is no match.
    ''' </summary>
    Private Function Get_構造設備設計一級建築士である旨の表示をした者_概要(構造設備設計一級建築士である旨の表示をした者リスト As List(Of Entity.構造設備設計一級建築士である旨の表示をした者_概要), 番号 As Integer?) As Entity.構造設備設計一級建築士である旨の表示をした者_概要
        If 番号.HasValue = False Then
            番号 = 1
        End If
        Return 構造設備設計一級建築士である旨の表示をした者リスト.FirstOrDefault(Function(x) If(x.番号.HasValue, (x.番号.Value = 番号.Value), False))
    End Function

    ''' <summary>
    '''  渡された情報を対応するコントロールに設定する
    ''' </summary>
    ''' <param name="entity">[代理者_設計者_工事監理者]構造体</param>
    Public Overrides Sub SetValues(entity As Entity.代理者_設計者_工事監理者)

        ' Every field is overwritten, with Nothing where the entity has Nothing, so loading a
        ' sparse entity also clears the form; 番号 is the exception and stays as the form property.
        _区分_建築物 = entity.建築物
        _区分_昇降機 = entity.昇降機
        _区分_工作物 = entity.工作物

        ' The handler is detached while 未定 is set, so loading a record, including the 未定
        ' placeholder itself, does not re-enter CheckBox_未定_CheckedChanged and its clear prompt.
        RemoveHandler CheckBox_未定.CheckedChanged, AddressOf CheckBox_未定_CheckedChanged
        CheckBox_未定.Checked = If(entity.未定フラグ.HasValue, entity.未定フラグ.Value, False)
        AddHandler CheckBox_未定.CheckedChanged, AddressOf CheckBox_未定_CheckedChanged
        ' Setting 氏名 fires TextBox_氏名_TextChanged. In the designer case that handler, for an empty
        ' name, clears the clause boxes and number boxes, which is why those number boxes are
        ' refilled further down.
        TextBox_氏名.Text = entity.氏名
        ComboBox_資格_種別.Text = entity.資格_種別
        ComboBox_資格_建設業許可.Text = entity.資格_建設業許可
        TextBox_資格_登録番号.Text = entity.資格_登録番号
        ComboBox_建築士事務所名_種別.Text = entity.建築士事務所名_種別
        ComboBox_建築士事務所名_建設業許可.Text = entity.建築士事務所名_建設業許可
        TextBox_建築士事務所名_登録番号.Text = entity.建築士事務所名_登録番号
        TextBox_建築士事務所名_事務所名.Text = entity.建築士事務所名_事務所名
        TextBox_郵便番号.Text = entity.郵便番号
        ComboBox_所在地_都道府県.Text = entity.所在地_都道府県
        TextBox_所在地_市区郡.Text = entity.所在地_市区郡
        TextBox_所在地_区町村.Text = entity.所在地_区町村
        TextBox_所在地_番地.Text = entity.所在地_番地
        TextBox_電話番号.Text = entity.電話番号
        TextBox_ファックス番号.Text = entity.ファックス番号
        TextBox_作成又は確認した設計図書.Text = entity.作成又は確認した設計図書
        TextBox_工事と照合する設計図書.Text = entity.工事と照合する設計図書

        If _種別 = Enum_種別.設計者 AndAlso 申請書種別 = Enum_申請書種別.確認申請書 AndAlso 区分 = GlobalConst.区分.建築物 Then
            TextBox_建築士法第20条の2_構造設計資格番号.Text = entity.構造設計資格番号
            TextBox_建築士法第20条の3_設備設計資格番号.Text = entity.設備設計資格番号

            ' Ticks the clause boxes from the shared lists for this form's 番号; a matching entry's
            ' 資格 replaces the number just written from the entity.
            Set_構造設備設計一級建築士資格番号(番号)

        ElseIf _種別 = Enum_種別.マスタ_代理者_設計者_工事監理者 Then
            TextBox_構造設計資格番号.Text = entity.構造設計資格番号
            TextBox_設備設計資格番号.Text = entity.設備設計資格番号
        End If
    End Sub

    ''' <summary>
    ''' Ticks each of the four clause boxes when its list has an entry for the given number, and
    ''' unticks it otherwise. A matching entry's 資格 is copied into the structural or equipment box;
    ''' where two clauses share a box, the later clause's entry wins. Nothing as the number looks up
    ''' entry 1.
    ''' </summary>
    Private Sub Set_構造設備設計一級建築士資格番号(番号 As Integer?)

        If _構造設備設計一級建築士である旨の表示をした者 IsNot Nothing Then
            Dim summary As Entity.構造設備設計一級建築士である旨の表示をした者_概要 = Get_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者, 番号)
            If summary IsNot Nothing Then
                CheckBox_建築士法第20条の2第1項.Checked = True
                TextBox_建築士法第20条の2_構造設計資格番号.Text = summary.資格
            Else
                CheckBox_建築士法第20条の2第1項.Checked = False
            End If
            Dim summary2 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 = Get_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者, 番号)
            If summary2 IsNot Nothing Then
                CheckBox_建築士法第20条の2第3項.Checked = True
                TextBox_建築士法第20条の2_構造設計資格番号.Text = summary2.資格
            Else
                CheckBox_建築士法第20条の2第3項.Checked = False
            End If
            Dim summary3 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 = Get_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者, 番号)
            If summary3 IsNot Nothing Then
                CheckBox_建築士法第20条の3第1項.Checked = True
                TextBox_建築士法第20条の3_設備設計資格番号.Text = summary3.資格
            Else
                CheckBox_建築士法第20条の3第1項.Checked = False
            End If
            Dim summary4 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 = Get_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者, 番号)
            If summary4 IsNot Nothing Then
                CheckBox_建築士法第20条の3第3項.Checked = True
                TextBox_建築士法第20条の3_設備設計資格番号.Text = summary4.資格
            Else
                CheckBox_建築士法第20条の3第3項.Checked = False
            End If

        End If

    End Sub
#End Region

#Region "ボタン"

#Region "参照"
    ''' <summary>
    '''   マスター参照ダイアログを表示する
    ''' </summary>
    ''' <remarks>
    '''   1.マスター参照ダイアログから取得された情報を画面項目に設定する </remarks>
    Private Sub Button_参照_Click(sender As Object, e As EventArgs) Handles Button_参照.Click
        Try
            ' On OK in the designer case, this form's entries are first removed from all four
            ' lists (no name, clause unticked). The chosen master record is then loaded, and
            ' SetValues re-reads the lists, so every clause box ends up unticked for this number.
            Using master_refer_dialog As New マスタ参照ダイアログ(1, Me.区分)
            Dim result As DialogResult = master_refer_dialog.ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then
                If _構造設備設計一級建築士である旨の表示をした者 IsNot Nothing Then
                    Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック, Nothing, False, Nothing)
                    Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック, Nothing, False, Nothing)
                    Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック, Nothing, False, Nothing)
                    Set_構造設備設計一級建築士である旨の表示をした者_概要(_構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者, _構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック, Nothing, False, Nothing)
                End If
                SetValues(master_refer_dialog.代理者_設計者_工事監理者)
            End If
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "登録"
    Private Sub Button_登録_Click(sender As Object, e As EventArgs) Handles Button_登録.Click
        Try
            ' Resets first, so a form with no visible input is fully cleared, hidden boxes
            ' included, before GetValues builds the entity handed to the registration dialog.
            ResetTextControl() '   空の文字ボックスを未選択Style設定にする
            Using master_regist_dialog As New マスタ登録ダイアログ_代理者_設計者_工事監理者(GetValues(), CInt(Me.区分))
                master_regist_dialog.ShowDialog()
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "イベント呼び出し"

    ''' <summary>
    ''' With no handler assigned, the click does nothing.
    ''' </summary>
    Private Sub Button_その他の設計者を入力_Click(sender As Object, e As EventArgs) Handles Button_その他の設計者を入力.Click
        Try
            If Event_その他の設計者を入力 IsNot Nothing Then
                Event_その他の設計者を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_その他の工事監理者を入力_Click(sender As Object, e As EventArgs) Handles Button_その他の工事監理者を入力.Click
        Try
            If Event_その他の工事監理者を入力 IsNot Nothing Then
                Event_その他の工事監理者を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_構造設備設計一級建築士である旨の表示をした者を入力_Click(sender As Object, e As EventArgs) Handles Button_構造設備設計一級建築士である旨の表示をした者を入力.Click
        Try
            If Event_構造設備設計一級建築士である旨の表示をした者を入力 IsNot Nothing Then
                Event_構造設備設計一級建築士である旨の表示をした者を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_代理者の内容を設計者にコピー_Click(sender As Object, e As EventArgs) Handles Button_代理者の内容を設計者にコピー.Click
        Try
            If Event_代理者の内容を設計者にコピー IsNot Nothing Then
                ' The fax number and both design-document texts are captured before invoking the
                ' handler and written onto the returned entity. Copying from the agent therefore
                ' replaces everything else but keeps these three fields and this form's 番号.
                Dim fax番号 = Me.TextBox_ファックス番号.Text
                Dim 作成又は確認した設計図書 = Me.TextBox_作成又は確認した設計図書.Text
                Dim 工事と照合する設計図書 = Me.TextBox_工事と照合する設計図書.Text
                ' The returned entity is modified in place before being loaded.
                Dim new_entitiy As Entity.代理者_設計者_工事監理者 = Event_代理者の内容を設計者にコピー.Invoke()
                new_entitiy.番号 = Me.番号
                new_entitiy.ファックス番号 = fax番号
                new_entitiy.作成又は確認した設計図書 = 作成又は確認した設計図書
                new_entitiy.工事と照合する設計図書 = 工事と照合する設計図書
                Me.SetValues(new_entitiy)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same capture-and-restore sequence as the agent-to-designer copy.
    ''' </summary>
    Private Sub Button_代理者の内容を工事監理者にコピー_Click(sender As Object, e As EventArgs) Handles Button_代理者の内容を工事監理者にコピー.Click
        Try
            If Event_代理者の内容を工事監理者にコピー IsNot Nothing Then
                Dim fax番号 = Me.TextBox_ファックス番号.Text
                Dim 作成又は確認した設計図書 = Me.TextBox_作成又は確認した設計図書.Text
                Dim 工事と照合する設計図書 = Me.TextBox_工事と照合する設計図書.Text
                Dim new_entitiy As Entity.代理者_設計者_工事監理者 = Event_代理者の内容を工事監理者にコピー.Invoke()
                new_entitiy.番号 = Me.番号
                new_entitiy.ファックス番号 = fax番号
                new_entitiy.作成又は確認した設計図書 = 作成又は確認した設計図書
                new_entitiy.工事と照合する設計図書 = 工事と照合する設計図書
                Me.SetValues(new_entitiy)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same capture-and-restore sequence; this form's fax and both design-document texts survive
    ''' the copy.
    ''' </summary>
    Private Sub Button_設計者の内容を工事監理者にコピー_Click(sender As Object, e As EventArgs) Handles Button_設計者の内容を工事監理者にコピー.Click
        Try
            If Event_設計者の内容を工事監理者にコピー IsNot Nothing Then
                Dim fax番号 = Me.TextBox_ファックス番号.Text
                Dim 作成又は確認した設計図書 = Me.TextBox_作成又は確認した設計図書.Text
                Dim 工事と照合する設計図書 = Me.TextBox_工事と照合する設計図書.Text
                Dim new_entitiy As Entity.代理者_設計者_工事監理者 = Event_設計者の内容を工事監理者にコピー.Invoke()
                new_entitiy.番号 = Me.番号
                new_entitiy.ファックス番号 = fax番号
                new_entitiy.作成又は確認した設計図書 = 作成又は確認した設計図書
                new_entitiy.工事と照合する設計図書 = 工事と照合する設計図書
                Me.SetValues(new_entitiy)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other copies, only one design-document field is kept. A designer keeps its
    ''' 工事と照合する設計図書 and takes 作成又は確認した設計図書 from the representative; a supervisor does the reverse.
    ''' Fax and 番号 come from this form.
    ''' </summary>
    Private Sub Button_代表となる設計者_工事監理者の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_代表となる設計者_工事監理者の内容をコピー.Click
        Try
            If Event_代表となる設計者_工事監理者の内容をコピー IsNot Nothing Then
                Dim fax番号 As String = Me.TextBox_ファックス番号.Text
                Dim 作成又は確認した設計図書 As String = String.Empty : Dim 工事と照合する設計図書 As String = String.Empty
                If _種別 = Enum_種別.設計者 Then
                    工事と照合する設計図書 = Me.TextBox_工事と照合する設計図書.Text
                ElseIf _種別 = Enum_種別.工事監理者 Then
                    作成又は確認した設計図書 = Me.TextBox_作成又は確認した設計図書.Text
                End If
                Dim new_entitiy As Entity.代理者_設計者_工事監理者 = Event_代表となる設計者_工事監理者の内容をコピー.Invoke()
                ' The representative's own number is saved before being overwritten, because its
                ' clause entries in the shared lists are filed under that number.
                Dim 番号Old As Integer? = new_entitiy.番号
                new_entitiy.番号 = Me.番号
                new_entitiy.ファックス番号 = fax番号
                If _種別 = Enum_種別.設計者 Then
                    new_entitiy.工事と照合する設計図書 = 工事と照合する設計図書
                ElseIf _種別 = Enum_種別.工事監理者 Then
                    new_entitiy.作成又は確認した設計図書 = 作成又は確認した設計図書
                End If
                Me.SetValues(new_entitiy)
                ' SetValues has just loaded the clause boxes for this form's number; this reloads
                ' them from the representative's entries. Example: with this form 番号 3 and the
                ' representative 番号 1, the boxes show entry 1's clauses and numbers. They are
                ' filed under 3 the next time GetValues runs with a name present.
                Me.Set_構造設備設計一級建築士資格番号(番号Old)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#End Region

#Region "モジュールレベルの関数"
    ''' <summary>
    '''  未選択状態にする
    ''' </summary>
    Private Sub 入力フォーム_代理者_設計者_工事監理者_Leave(sender As Object, e As EventArgs) Handles MyBase.Leave
        ' Leaving the panel resets it when nothing visible has been entered.
        Try
            ResetTextControl()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 未入力時初期状態にする
    ''' </summary>
    ''' <remarks>
    '''  1.テキスト関連コントロールは、内容とFlagを初期状態にする</remarks>
    Private Sub ResetTextControl()
        ' Clears every listed field only when InputCheckAgent finds no visible input in any of
        ' them. Hidden controls count as empty, so a value left in a hidden box (such as the fax
        ' number on a designer form) never blocks the reset and is wiped with the rest.
        ' CheckBox_未定 is neither tested nor cleared.
        If InputCheckAgent(TextBox_氏名) = False AndAlso InputCheckAgent(ComboBox_資格_種別) = False AndAlso InputCheckAgent(ComboBox_資格_建設業許可) = False AndAlso InputCheckAgent(TextBox_資格_登録番号) = False AndAlso InputCheckAgent(ComboBox_建築士事務所名_種別) = False AndAlso
                InputCheckAgent(ComboBox_建築士事務所名_建設業許可) = False AndAlso InputCheckAgent(TextBox_建築士事務所名_登録番号) = False AndAlso InputCheckAgent(TextBox_建築士事務所名_事務所名) = False AndAlso InputCheckAgent(TextBox_郵便番号) = False AndAlso InputCheckAgent(ComboBox_所在地_都道府県) = False AndAlso
                InputCheckAgent(TextBox_所在地_市区郡) = False AndAlso InputCheckAgent(TextBox_所在地_区町村) = False AndAlso InputCheckAgent(TextBox_所在地_番地) = False AndAlso InputCheckAgent(TextBox_電話番号) = False AndAlso InputCheckAgent(TextBox_ファックス番号) = False AndAlso
                InputCheckAgent(TextBox_作成又は確認した設計図書) = False AndAlso InputCheckAgent(TextBox_工事と照合する設計図書) = False AndAlso InputCheckAgent(TextBox_構造設計資格番号) = False AndAlso InputCheckAgent(TextBox_設備設計資格番号) = False AndAlso InputCheckAgent(CheckBox_建築士法第20条の2第1項) = False AndAlso InputCheckAgent(CheckBox_建築士法第20条の2第3項) = False AndAlso
           InputCheckAgent(TextBox_建築士法第20条の2_構造設計資格番号) = False AndAlso InputCheckAgent(CheckBox_建築士法第20条の3第1項) = False AndAlso InputCheckAgent(CheckBox_建築士法第20条の3第3項) = False AndAlso InputCheckAgent(TextBox_建築士法第20条の3_設備設計資格番号) = False Then

            Me.TextBox_氏名.Text = String.Empty
            Me.ComboBox_資格_種別.Text = String.Empty
            Me.ComboBox_資格_建設業許可.Text = String.Empty
            Me.TextBox_資格_登録番号.Text = String.Empty

            Me.ComboBox_建築士事務所名_種別.Text = String.Empty
            Me.ComboBox_建築士事務所名_建設業許可.Text = String.Empty
            Me.TextBox_建築士事務所名_登録番号.Text = String.Empty
            Me.TextBox_建築士事務所名_事務所名.Text = String.Empty

            Me.TextBox_郵便番号.Text = String.Empty
            Me.ComboBox_所在地_都道府県.Text = String.Empty
            Me.TextBox_所在地_市区郡.Text = String.Empty
            Me.TextBox_所在地_区町村.Text = String.Empty
            Me.TextBox_所在地_番地.Text = String.Empty

            Me.TextBox_電話番号.Text = String.Empty
            Me.TextBox_ファックス番号.Text = String.Empty
            Me.TextBox_作成又は確認した設計図書.Text = String.Empty
            Me.TextBox_工事と照合する設計図書.Text = String.Empty
            Me.TextBox_構造設計資格番号.Text = String.Empty
            Me.TextBox_設備設計資格番号.Text = String.Empty
            Me.CheckBox_建築士法第20条の2第1項.Checked = False
            Me.CheckBox_建築士法第20条の2第3項.Checked = False
            Me.TextBox_建築士法第20条の2_構造設計資格番号.Text = String.Empty
            Me.CheckBox_建築士法第20条の3第1項.Checked = False
            Me.CheckBox_建築士法第20条の3第3項.Checked = False
            Me.TextBox_建築士法第20条の3_設備設計資格番号.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    '''  入力検査を行う
    ''' </summary>
    ''' <param name="targetControl">該当コントロール</param>
    ''' <returns>検査した結果 ＞Boolean</returns>
    ''' <remarks>
    '''  1.該当コントロールが可視状態の場合
    '''    1.1.該当コントロールがテキストボックスの場合、内容があるか
    '''    1.2.該当コントロールがコンボボックスの場合、内容があるか
    '''    1.3.該当コントロールがマスクテキストボックスの場合、内容があるか
    '''    1.4.該当コントロールがチェックボックスの場合、チェックされているか
    '''  2.入力検査結果を返す</remarks>
    Private Function InputCheckAgent(ByVal targetControl As Control) As Boolean

        ' Visible reports False when any parent container is hidden, so controls inside a hidden
        ' panel count as empty. Select Case True takes the first matching type, and any other
        ' control type returns False.
        Dim inputCheck As Boolean = False
        If targetControl.Visible Then
            Select Case True
                Case TypeOf targetControl Is NormalTextBox
                    If CType(targetControl, NormalTextBox).Text <> String.Empty Then inputCheck = True
                Case TypeOf targetControl Is NormalComboBox
                    If CType(targetControl, NormalComboBox).Text <> String.Empty Then inputCheck = True
                Case TypeOf targetControl Is NormalMaskedTextBox
                    If CType(targetControl, NormalMaskedTextBox).Text <> String.Empty Then inputCheck = True
                Case TypeOf targetControl Is NormalCheckBox
                    If CType(targetControl, NormalCheckBox).Checked Then inputCheck = True
            End Select
        End If
        Return inputCheck
    End Function

    ''' <summary>
    ''' 氏名内容が存在するか否かで構造設備設計一級建築士である旨の表示をした者の入力を可能にする
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    ''' 1.氏名内容が消去された場合は、構造設備設計一級建築士である旨の表示をした者チェックBoxのすべてのチェックを解除し、対応するテキストボックスをクリアする
    ''' 2.氏名内容が存在する場合は、構造設備設計一級建築士である旨の表示をした者を入力可能にする
    ''' </remarks>
    Private Sub TextBox_氏名_TextChanged(sender As Object, e As EventArgs) Handles TextBox_氏名.TextChanged
        ' Unticking the four boxes here fires the two CheckedChanged handlers below, which then
        ' disable both number boxes.
        If _種別 = Enum_種別.設計者 AndAlso 申請書種別 = Enum_申請書種別.確認申請書 AndAlso 区分 = GlobalConst.区分.建築物 Then
            If String.IsNullOrEmpty(TextBox_氏名.Text) Then
                Me.TableLayoutPanel_構構造設備設計一級建築士である旨の表示をした者.Enabled = False
                CheckBox_建築士法第20条の2第1項.Checked = False
                CheckBox_建築士法第20条の2第3項.Checked = False
                CheckBox_建築士法第20条の3第1項.Checked = False
                CheckBox_建築士法第20条の3第3項.Checked = False
                Me.TextBox_建築士法第20条の2_構造設計資格番号.Text = String.Empty
                Me.TextBox_建築士法第20条の3_設備設計資格番号.Text = String.Empty
            Else
                Me.TableLayoutPanel_構構造設備設計一級建築士である旨の表示をした者.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    '''  どれかチェックが入っている場合、対応する資格番号を入力可能にする
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    '''  構造設備設計一級建築士である旨の表示をした者資格番号を設定可能にする</remarks>
    Private Sub CheckBox_建築士法第20条の2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建築士法第20条の2第3項.CheckedChanged, CheckBox_建築士法第20条の2第1項.CheckedChanged
        ' Shared by both 第20条の2 clause boxes: the structural number box stays editable while
        ' either one is ticked.
        If CheckBox_建築士法第20条の2第1項.Checked = True OrElse CheckBox_建築士法第20条の2第3項.Checked = True Then
            Me.TextBox_建築士法第20条の2_構造設計資格番号.Enabled = True
        Else
            Me.TextBox_建築士法第20条の2_構造設計資格番号.Enabled = False
        End If
    End Sub

    ''' <summary>
    '''  どれかチェックが入っている場合、対応する資格番号を入力可能にする
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>
    '''  構造設備設計一級建築士である旨の表示をした者資格番号を設定可能にする</remarks>
    Private Sub CheckBox_建築士法第20条の3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建築士法第20条の3第1項.CheckedChanged, CheckBox_建築士法第20条の3第3項.CheckedChanged
        ' Shared by both 第20条の3 clause boxes: the equipment number box stays editable while either
        ' one is ticked.
        If CheckBox_建築士法第20条の3第1項.Checked = True OrElse CheckBox_建築士法第20条の3第3項.Checked = True Then
            Me.TextBox_建築士法第20条の3_設備設計資格番号.Enabled = True
        Else
            Me.TextBox_建築士法第20条の3_設備設計資格番号.Enabled = False
        End If
    End Sub

    Private Sub CheckBox_未定_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_未定.CheckedChanged
        ' Only ticking acts; unticking leaves the fields as they are. Answering No to the prompt
        ' reverts the tick, which re-enters this handler with Checked False and so does nothing
        ' more.
        If CheckBox_未定.Checked Then
            ' Called only to test emptiness, but in the designer case GetValues also syncs the
            ' clause lists from the current boxes.
            Dim currentValues As Entity.代理者_設計者_工事監理者 = Me.GetValues()

            If currentValues.IsEmpty = False Then
                If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                    CheckBox_未定.Checked = False
                    Exit Sub
                End If
            End If
            ' The placeholder keeps the category flags and sets 氏名 to 未定. Every other field is
            ' Nothing, so SetValues clears it, and because SetValues detaches this handler,
            ' re-setting the tick does not recurse.
            Dim 未定entity As New Entity.代理者_設計者_工事監理者()

            未定entity.建築物 = _区分_建築物
            未定entity.昇降機 = _区分_昇降機
            未定entity.工作物 = _区分_工作物
            未定entity.未定フラグ = CheckBox_未定.Checked
            未定entity.氏名 = "未定"
            Me.SetValues(未定entity)
        End If
    End Sub
#End Region

End Class
