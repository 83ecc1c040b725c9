''' <summary>
''' 申請種別選択ダイアログクラス
''' </summary>
Public Class 申請書新規作成ダイアログ
    ''' <summary>
    ''' Holds the property ID passed to the constructor, or an empty string in new-property mode,
    ''' where it is still passed to Check物件名 and copied into the result.
    ''' </summary>
    Private _物件ID As String
    ''' <summary>
    ''' True when no property ID was given; it chooses the branch taken in both the Load handler and
    ''' NewButton_Click.
    ''' </summary>
    Private _新規物件フラグ As Boolean
    ''' <summary>
    ''' Stays Nothing until NewButton_Click passes every check, so the caller can treat Nothing
    ''' after the dialog closes as a cancel.
    ''' </summary>
    Private _物件申請書作成 As Entity.物件申請書作成

    ''' <summary>
    ''' 物件申請書作成プロパティ
    ''' </summary>
    Public ReadOnly Property 物件申請書作成() As Entity.物件申請書作成
        Get
            ' Returns Nothing when the dialog was closed with CloseButton or before a successful
            ' NewButton click.
            Return _物件申請書作成
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ(新規物件/既存物件複製用)
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _物件ID = String.Empty
        ' The parameterless form always starts in new-property mode, with an editable name and no
        ' fixed 申請区分.
        _新規物件フラグ = True

    End Sub

    ''' <summary>
    ''' コンストラクタ(既存物件申請書新規作成用)
    ''' </summary>
    ''' <param name="物件ID">物件ID</param>
    Public Sub New(ByVal 物件ID As String)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If String.IsNullOrEmpty(物件ID) Then
            ' A null or empty ID falls back to the same new-property mode as the parameterless
            ' constructor.
            _物件ID = String.Empty
            _新規物件フラグ = True
        Else
            _物件ID = 物件ID
            _新規物件フラグ = False
        End If

    End Sub

    Private Sub NewRequestDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            '申請区分リストの作成
            ComboBox_申請区分.SetListDataSource("申請区分")
            ' Index -1 leaves SelectedValue as Nothing, which NewButton_Click treats as not
            ' entered, so nothing is preselected for the user.
            ComboBox_申請区分.SelectedIndex = -1

            '区分リストの作成
            ComboBox_区分.SetListDataSource("区分")
            ComboBox_区分.SelectedIndex = -1


            ' In existing-property mode, setting ComboBox_申請区分.SelectedValue below raises
            ' SelectedIndexChanged, which fills the 申請書種別 list before the combo is disabled; the
            ' lists must therefore be built first.
            If _新規物件フラグ Then
                '新規物件フラグがTrueのとき

                'フォーカス移動
                ActiveControl = TextBox_物件名

            Else
                '新規物件フラグがFalseのとき

                Dim db As New IndexFileController
                '物件名取得
                TextBox_物件名.Text = db.Get物件名(_物件ID)

                '編集不可にする
                TextBox_物件名.ReadOnly = True

                '申請区分取得
                ComboBox_申請区分.SelectedValue = db.Get申請区分(_物件ID)

                '編集不可にする
                ComboBox_申請区分.Enabled = False

                'フォーカス移動
                ActiveControl = ComboBox_区分

            End If

        Catch ex As Exception
            OnError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the 申請書種別 choices from the chosen 申請区分; for example 計画通知 loads the "申請書種別_計画通知"
    ''' list, and any earlier 申請書種別 selection is cleared.
    ''' </summary>
    Private Sub ComboBox_申請区分_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_申請区分.SelectedIndexChanged

        Try
            If ComboBox_申請区分.SelectedValue Is Nothing Then
                '未入力のとき
                ComboBox_申請書種別.DataSource = Nothing
            Else
                '入力されているとき

                ' 材料変更に伴い印刷する帳票の種類が変わるため、リストを動的に切り替える
                Select Case Convert.ToInt32(ComboBox_申請区分.SelectedValue.ToString)
                    Case GlobalConst.申請区分.建築確認
                        ' 申請区分がNさのとき
                        ComboBox_申請書種別.SetListDataSource("申請書種別")
                        ComboBox_申請書種別.SelectedIndex = -1
                    Case GlobalConst.申請区分.計画通知
                        ' 申請区分がNさ計画通知のとき
                        ComboBox_申請書種別.SetListDataSource("申請書種別_計画通知")
                        ComboBox_申請書種別.SelectedIndex = -1
                    Case Else
                        ' An unmatched 申請区分 leaves no choices, so NewButton_Click stops at the
                        ' 申請書種別 check.
                        ComboBox_申請書種別.DataSource = Nothing
                End Select
            End If
        Catch ex As Exception
            OnError(ex, True)

        End Try


    End Sub


    ''' <summary>
    ''' Checks the name, 申請区分, 区分 and 申請書種別 in that order; the first failure warns, focuses that
    ''' control and returns, leaving the dialog open and the result Nothing.
    ''' </summary>
    Private Sub NewButton_Click(sender As Object, e As EventArgs) Handles NewButton.Click

        Try
            '物件名取得
            Dim strName As String = TextBox_物件名.Text.Trim()

            'バリデート
            If strName = String.Empty Then
                MessageBox.Show(String.Format("{0}が未入力です。", Label_物件名.Text), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox_物件名.Focus()
                Exit Sub
            End If
            ' The limit is counted in bytes via CommonTools.ByteCount against MaxLength, matching
            ' the byte wording of the message.
            If CommonTools.ByteCount(strName) > TextBox_物件名.MaxLength Then
                MessageBox.Show(String.Format("{0}が長すぎます。{0}は{1}バイト以内にしてください。", Label_物件名.Text, TextBox_物件名.MaxLength), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox_物件名.Focus()
                Exit Sub
            End If

            ' 申請区分
            If ComboBox_申請区分.SelectedValue Is Nothing Then
                MessageBox.Show(String.Format("{0}が未入力です。", Label_申請区分.Text), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_申請区分.Focus()
                Exit Sub
            End If


            ' 区分
            If ComboBox_区分.SelectedValue Is Nothing Then
                MessageBox.Show(String.Format("{0}が未入力です。", Label_区分.Text), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_区分.Focus()
                Exit Sub
            End If

            If ComboBox_申請書種別.SelectedValue Is Nothing Then
                '1つも選択されていないとき
                MessageBox.Show(String.Format("{0}が未入力です。", Label_申請書種別.Text), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_申請書種別.Focus()
                Exit Sub
            End If

            ' Each SelectedValue is turned into text and then Integer; a value that is not numeric
            ' throws and goes to OnError.
            Dim 申請区分 As Integer = Convert.ToInt32(ComboBox_申請区分.SelectedValue.ToString())
            Dim intKind As Integer = Convert.ToInt32(ComboBox_区分.SelectedValue.ToString())
            Dim 申請書種別 As Integer = Convert.ToInt32(ComboBox_申請書種別.SelectedValue.ToString())

            Dim db As New IndexFileController
            ' For a new property a duplicate name only asks for confirmation, and Yes continues to
            ' build the result.
            If _新規物件フラグ Then
                '新規物件フラグがTrueのとき
                If db.Check物件名(strName, _物件ID) Then
                    If MessageBox.Show("過去の物件名称と重複しています。よろしいですか？", "物件名の重複チェック", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
                End If
            Else
                '新規物件フラグがFalseのとき

                '申請書の重複チェック
                If 申請書種別 = GlobalConst.申請書種別.確認申請書 Then
                    If db.Check申請書(_物件ID, 申請区分, intKind, 申請書種別) Then
                        MessageBox.Show(String.Format("{0}の複数作成は出来ません。", ComboBox_申請書種別.Text), Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If
            End If

            ' The result is built only after all checks succeed, then Close ends the dialog so the
            ' caller can read 物件申請書作成.
            _物件申請書作成 = New Entity.物件申請書作成
            With _物件申請書作成
                .新規フラグ = _新規物件フラグ
                .物件ID = _物件ID
                .物件名 = strName
                .申請区分 = 申請区分
                .区分 = intKind
                .申請書種別 = 申請書種別
            End With
            Close()

        Catch ex As Exception
            OnError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' Closes without creating 物件申請書作成, so the caller sees Nothing.
    ''' </summary>
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click

        Try
            Close()

        Catch ex As Exception
            OnError(ex, True)

        End Try

    End Sub

End Class
