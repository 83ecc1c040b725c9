' Lets the user enter a construction contractor's details (name, office, address, phone) and
' converts them to and from a 工事施工者 entity. GetValues and SetValues are the single path between
' the controls and the entity; the reference, copy and 未定 actions all load data by building an
' entity and passing it to SetValues. The three hidden category flags are filled only by SetValues
' and are carried back out through GetValues. The host must set 画面種別, and for copying the delegate
' fields, before the Load event, because Load chooses which buttons to show from 画面種別.
Imports CALMETRO.Util
Imports CALMETRO.Util.Log
Imports CALMETRO.Util.Report
Imports CALMETRO.Util.Message
Imports CALMETRO.Util.Controls
Imports CALMETRO.Entity
Partial Public Class 入力フォーム_工事施工者

    Inherits 入力フォーム_工事施工者_Base

#Region "列挙体"
    ''' <summary>
    ''' 画面種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum Enum_画面種別
        ''' <summary>
        ''' 申請書作成画面
        ''' </summary>
        ''' <remarks></remarks>
        申請書作成画面
        ''' <summary>
        ''' 申請書作成画面_昇降機_工作物(代表となる工事施工者のコピーさせないため)
        ''' </summary>
        ''' <remarks></remarks>
        申請書作成画面_昇降機_工作物
        ''' <summary>
        ''' マスタ登録画面
        ''' </summary>
        ''' <remarks></remarks>
        マスタ登録画面
        ''' <summary>
        ''' 完了検査申請書
        ''' </summary>
        ''' <remarks></remarks>
        完了検査申請書
        ''' <summary>
        ''' 中間検査申請書
        ''' </summary>
        ''' <remarks></remarks>
        中間検査申請書
    End Enum
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 番号 As Integer?

    ''' <summary>
    ''' 区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 区分 As GlobalConst.区分
#End Region


#Region "メソッド"
    ''' <summary>
    ''' 入力値を工事施工者エンティティで取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function GetValues() As 工事施工者
        ' Builds a fresh entity on every call, so changing the result does not change the form. 番号
        ' and the three category flags are not read from any control; they come from the property
        ' and the private fields.
        Return New 工事施工者 With {.建築物 = _区分_建築物,
                                .昇降機 = _区分_昇降機,
                                .工作物 = _区分_工作物,
                                .未定フラグ = CheckBox_未定.Checked,
                                .番号 = Me.番号,
                                .氏名 = Me.TextBox_氏名.Text,
                                .営業所名_建設業許可 = Me.ComboBox_営業所名_建設業許可.Text,
                                .営業所名_登録番号 = Me.TextBox_営業所名_登録番号.Text,
                                .営業所名_営業所名 = Me.TextBox_営業所名.Text,
                                .郵便番号 = Me.TextBox_郵便番号.Text,
                                .所在地_都道府県 = Me.ComboBox_所在地_都道府県.Text,
                                .所在地_市区郡 = Me.TextBox_所在地_市区郡.Text,
                                .所在地_区町村 = Me.TextBox_所在地_区町村.Text,
                                .所在地_番地 = Me.TextBox_所在地_番地.Text,
                                .電話番号 = TextBox_電話番号.Text
                                }
    End Function

    ''' <summary>
    ''' 工事施工者エンティティから入力値をセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub SetValues(entity As 工事施工者)
        ' Overwrites every text field, so a null string in the entity empties the matching
        ' control. 番号 is never written here; the form keeps its own 番号 no matter which entity is
        ' loaded.
        With entity
            ' 非表示フィールド
            _区分_建築物 = .建築物
            _区分_昇降機 = .昇降機
            _区分_工作物 = .工作物
            ' This is set before the text fields, with CheckedChanged detached so that loading
            ' neither prompts nor clears the form. The fields below then overwrite everything
            ' with the entity's values. A null flag counts as unchecked.
            RemoveHandler Me.CheckBox_未定.CheckedChanged, AddressOf CheckBox_未定_CheckedChanged
            Try
                Me.CheckBox_未定.Checked = If(.未定フラグ.HasValue, .未定フラグ.Value, False)
            Finally
                AddHandler Me.CheckBox_未定.CheckedChanged, AddressOf CheckBox_未定_CheckedChanged
            End Try
            ' 表示フィールド
            Me.TextBox_氏名.Text = .氏名
            Me.ComboBox_営業所名_建設業許可.Text = .営業所名_建設業許可
            Me.TextBox_営業所名_登録番号.Text = .営業所名_登録番号
            Me.TextBox_営業所名.Text = .営業所名_営業所名
            Me.TextBox_郵便番号.Text = .郵便番号
            Me.ComboBox_所在地_都道府県.Text = .所在地_都道府県
            Me.TextBox_所在地_市区郡.Text = .所在地_市区郡
            Me.TextBox_所在地_区町村.Text = .所在地_区町村
            Me.TextBox_所在地_番地.Text = .所在地_番地
            Me.TextBox_電話番号.Text = .電話番号
        End With
    End Sub

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' The list items have to be loaded into the combo boxes before any entity text is assigned
        ' to them, so this runs right after InitializeComponent.
        Me.InitializeComponent()
        Me.ComboBox_所在地_都道府県.SetListItems("都道府県")
        Me.ComboBox_営業所名_建設業許可.SetListItems("資格_建設業許可")
        '住所検索ボタン
        Me.Button_住所検索.LinkPostTextBox = Me.TextBox_郵便番号
        ' The address search button and the postal code search button are both linked to the same
        ' postal code, prefecture, city and town controls. A lookup in either direction therefore
        ' fills the same fields, and the street-number box is left unchanged.
        Me.Button_住所検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_住所検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_住所検索.LinkTextBox3 = Me.TextBox_所在地_区町村
        '郵便番号検索ボタン
        Me.Button_郵便番号検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_郵便番号検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_郵便番号検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_郵便番号検索.LinkTextBox3 = Me.TextBox_所在地_区町村
    End Sub
#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' 参照ボタン押された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_参照_Click(sender As Object, e As EventArgs) Handles Button_参照.Click
        Try
            ' The dialog gets the form's 区分. Its 工事施工者 member is cast to the entity type, so a
            ' value of any other type throws and reaches OnError.
            Using frm As New マスタ参照ダイアログ(2, 区分)
                ' Nothing is loaded when the dialog is cancelled, so the current input stays as it
                ' was.
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' 取得した値を画面に表示
                    SetValues(CType(frm.工事施工者, 工事施工者))
                End If
            End Using
        Catch ex As Exception
            ' Each button handler in this class catches all exceptions and passes them to OnError
            ' with True, so a failure is reported to the user and does not escape the event.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 登録ボタン押された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_登録_Click(sender As Object, e As EventArgs) Handles Button_登録.Click
        Try
            ' 登録ダイアログを表示
            Using frm As New マスタ登録ダイアログ_工事施工者(GetValues(), 区分)
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#Region "申請書作成画面"
    ''' <summary>
    ''' 他の工事施工者を入力ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_他の工事施工者を入力_Click(sender As Object, e As EventArgs) Handles Button_他の工事施工者.Click
        Try
            ' The delegate fields are assigned by the host. When one is Nothing, its button does
            ' nothing.
            If Event_他の工事施工者を入力 IsNot Nothing Then
                Event_他の工事施工者を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 代表となる工事施工者の内容をコピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_代表となる工事施工者の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_代表となる工事施工者の内容をコピー.Click
        Try
            If Event_代表となる工事施工者の内容をコピー IsNot Nothing Then
                ' The delegate has to return an entity, because a Nothing result fails on the next
                ' line and is reported through OnError.
                Dim getEntity As 工事施工者 = Event_代表となる工事施工者の内容をコピー.Invoke()
                ' The representative's 番号 is replaced with this form's own 番号, so only the content
                ' is copied and not the identity.
                getEntity.番号 = 番号
                SetValues(getEntity)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 代理者の内容を工事施工者にコピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_代理者の内容を工事施工者にコピー_Click(sender As Object, e As EventArgs) Handles Button_代理者の内容を工事施工者にコピー.Click
        Try
            If Event_代理者の内容を工事施工者にコピー IsNot Nothing Then
                Dim getEntity As 代理者_設計者_工事監理者 = Event_代理者の内容を工事施工者にコピー.Invoke()
                ' The agent and designer copy buttons both return the same entity type, so both go
                ' through the same conversion before SetValues.
                SetValues(Convert代理者To工事施工者(getEntity))
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 設計者の内容を工事施工者にコピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_設計者の内容を工事施工者にコピー_Click(sender As Object, e As EventArgs) Handles Button_設計者の内容を工事施工者にコピー.Click
        Try
            If Event_設計者の内容を工事施工者にコピー IsNot Nothing Then
                Dim getEntity As 代理者_設計者_工事監理者 = Event_設計者の内容を工事施工者にコピー.Invoke()
                SetValues(Convert代理者To工事施工者(getEntity))
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    '''  代理者エンティティを工事施工者エンティティに変換
    ''' </summary>
    ''' <param name="getEntity"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Convert代理者To工事施工者(getEntity As 代理者_設計者_工事監理者) As 工事施工者
        ' 工事施工者のエンティティ生成
        Dim entity As New 工事施工者
        ' The form's own 番号 is set first, so the new entity belongs to this form.
        entity.番号 = 番号

        ' 代理者_設計者_工事監理者のプロパティをListで
        Dim 代理者_設計者_工事監理者プロパティをListで = New List(Of Reflection.PropertyInfo)(GetType(代理者_設計者_工事監理者).GetProperties())
        ' 工事施工者のプロパティをListで
        Dim 工事施工者プロパティをListで = New List(Of Reflection.PropertyInfo)(GetType(工事施工者).GetProperties())
        ' Copies each public property whose name appears on both types, using reflection. If a
        ' same-named property has a type that does not match, SetValue throws, and the caller's
        ' OnError reports it.
        For Each 元プロパティ In 代理者_設計者_工事監理者プロパティをListで
            ' 同じ名前のプロパティをセット
            For Each 先プロパティ In 工事施工者プロパティをListで
                If 先プロパティ.Name = 元プロパティ.Name Then
                    先プロパティ.SetValue(entity, 元プロパティ.GetValue(getEntity, Nothing), Nothing)
                End If
            Next
        Next
        ' The office name has a different property name on each type, so the name-based loop does
        ' not copy it. It is mapped by hand afterwards.
        entity.営業所名_営業所名 = getEntity.建築士事務所名_事務所名
        Return entity
    End Function
#End Region
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 申請書画面の区分
    ''' </summary>
    ''' <remarks></remarks>
    Private _区分_建築物 As Boolean?
    ''' <summary>
    ''' Category flags taken from the last loaded entity. They are not bound to any control, and
    ''' they are passed on unchanged into GetValues and into the 未定 placeholder entity.
    ''' </summary>
    Private _区分_昇降機 As Boolean?
    Private _区分_工作物 As Boolean?
#End Region

#Region "メソッド"
    ''' <summary>
    ''' 初期表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Not建築物()
        ' Shows the copy panel with the agent and designer copy buttons and hides the
        ' copy-from-representative button. These are the same visibility settings that Load
        ' applies for 完了検査申請書.
        Try
            Me.FlowLayoutPanel_コピーボタン.Visible = True
            Me.Button_代表となる工事施工者の内容をコピー.Visible = False
            Me.Button_代理者の内容を工事施工者にコピー.Visible = True
            Me.Button_設計者の内容を工事施工者にコピー.Visible = True
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' Public delegate fields, not events: the host assigns one callback to each, and the copy
    ''' callbacks return the entity to copy from.
    ''' </summary>
    Public Event_他の工事施工者を入力 As Action

    Public Event_代表となる工事施工者の内容をコピー As Func(Of 工事施工者)

    Public Event_代理者の内容を工事施工者にコピー As Func(Of 代理者_設計者_工事監理者)

    Public Event_設計者の内容を工事施工者にコピー As Func(Of 代理者_設計者_工事監理者)

    ''' <summary>
    ''' Until the host assigns it, this holds the enum's first member, 申請書作成画面, because it is an
    ''' unset enum field.
    ''' </summary>
    Private _kind As 入力フォーム_工事施工者.Enum_画面種別

    ''' <summary>
    ''' 入力フォーム_工事施工者画面種別を取得・設定。
    ''' </summary>
    ''' <value>
    ''' 起動時に画面種別を指定する必要があります。
    ''' </value>
    ''' <returns>
    ''' 画面種別：<see cref="Enum_画面種別"/>プロパティに渡し/受け取り可能
    ''' </returns>
    ''' <remarks></remarks>
    Public Property 画面種別 As 入力フォーム_工事施工者.Enum_画面種別
        Get
            Return _kind
        End Get
        Set(value As 入力フォーム_工事施工者.Enum_画面種別)
            _kind = value
        End Set
    End Property

    ''' <summary>
    ''' 入力フォーム_工事施工者ロード時に初期化を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub 入力フォーム_工事施工者_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' 呼び出し元の画面種別により表示を切り替える
        Select Case 画面種別
            ' The control must sit exactly three parents below the tab page whose Text is compared
            ' here. If any of those parents is Nothing, Load throws, and there is no handler to
            ' catch it.
            Case Enum_画面種別.申請書作成画面 ' 申請書作成から呼び出されてきた場合…
                If Me.Parent.Parent.Parent.Text = "他の工事施工者" Then
                    ' エリアの所属するタブページが'他の工事施工者'の場合
                    ' コピーボタン類を表示
                    Me.FlowLayoutPanel_コピーボタン.Visible = True
                Else
                    ' エリアの所属するタブページが'他の工事施工者'ではない場合(=工事施工者個別枠)
                    ' 個別枠ではコピーボタン類を非表示
                    Me.Button_代表となる工事施工者の内容をコピー.Visible = False
                    Me.Button_代理者の内容を工事施工者にコピー.Visible = False
                    Me.Button_設計者の内容を工事施工者にコピー.Visible = False
                    ' 未定フラグを表示
                    Me.CheckBox_未定.Visible = True
                    ' コピー用ボタンを右詰めに
                    Me.FlowLayoutPanel_コピーボタン.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
                End If
            ' For the interim inspection case, the whole copy panel is hidden unless the form is
            ' on the other-contractors tab.
            Case Enum_画面種別.中間検査申請書 ' 中間検査申請書から呼び出されてきた場合…
                If Me.Parent.Parent.Parent.Text = "他の工事施工者" Then
                    ' エリアの所属するタブページが'他の工事施工者'
                    Me.FlowLayoutPanel_コピーボタン.Visible = True
                Else
                    ' 中間検査から呼び出された画面の場合、コピーボタンを表示しない
                    Me.FlowLayoutPanel_コピーボタン.Visible = False
                End If
            ' Only the representative copy button is hidden here. The panel's visibility is left
            ' as the designer set it.
            Case Enum_画面種別.申請書作成画面_昇降機_工作物
                ' コピーボタン類を非表示
                Me.Button_代表となる工事施工者の内容をコピー.Visible = False
            ' The master registration screen hides the header, the reference and register buttons,
            ' and all copy buttons, which leaves only the input fields.
            Case Enum_画面種別.マスタ登録画面
                ' マスタ登録時、コピーボタン類を非表示、ヘッダータイトルバーを非表示
                Me.FlowLayoutPanel_コピーボタン.Visible = False
                Me.Label_工事施工者.Visible = False
                Me.Button_他の工事施工者.Visible = False    ' 「他の工事施工者を入力」ボタン
                Me.Button_参照.Visible = False
                Me.Button_登録.Visible = False
            Case Enum_画面種別.完了検査申請書
                Me.FlowLayoutPanel_コピーボタン.Visible = True
                Me.Button_代表となる工事施工者の内容をコピー.Visible = False
        End Select
    End Sub
#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' 未定チェックボックスの変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBox_未定_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_未定.CheckedChanged
        ' Unchecking does nothing, so clearing the flag keeps the placeholder values that were
        ' entered when it was checked.
        If Me.CheckBox_未定.Checked Then
            ' The user is only asked to confirm when the form already holds data. For example, on
            ' an empty form, checking the box clears it straight away with no prompt.
            If Not Me.GetValues.IsEmpty AndAlso MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                '情報がある場合クリア確認
                Me.CheckBox_未定.Checked = False
                ' Setting Checked back to False raises this handler again. It exits at once
                ' because the box is now unchecked.
                Return
            End If

            ' A placeholder entity that keeps only the category flags and sets 氏名 to 未定. When
            ' passed to SetValues, it empties every other field.
            Dim 設定値 As New 工事施工者
            設定値.建築物 = Me._区分_建築物
            設定値.昇降機 = Me._区分_昇降機
            設定値.工作物 = Me._区分_工作物
            設定値.未定フラグ = True
            設定値.氏名 = "未定"
            ' SetValues sets the checkbox to True again, but with this handler detached, so it
            ' does not call itself again.
            Me.SetValues(設定値)
        End If
    End Sub
#End Region

End Class
