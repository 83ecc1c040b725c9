' A data-entry screen for a temporary-use approval application (仮使用認定申請書), built on
' RequestInputControl. The constructor wraps the passed base info in a new application entity, and
' every page and callback reads that one shared _申請書_仮使用認定申請書 object. Load builds a side menu of
' numbered buttons, and each button code is routed through GridMenuButton_Click to swap the input
' panel or open an external PDF or URL. 追加整合性チェック adds this form's own date, phone-number and
' issuer checks to the messages.
Imports System.Configuration
Imports System.Text
Imports CALMETRO.Entity

Public Class 申請書作成画面_仮使用認定申請書
    Inherits RequestInputControl

    Private _申請書_仮使用認定申請書 As 申請書_仮使用認定申請書

    Public Sub New()
        ' Falls back to an empty 申請書_基本情報 so the designer and callers without data still get a
        ' complete entity.
        Me.New(New 申請書_基本情報)
    End Sub

    Public Sub New(entity As 申請書_基本情報)

        ' この呼び出しは 'Windows フォーム デザイナ' で必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_仮使用認定申請書 = New 申請書_仮使用認定申請書
        ' The base info is attached before the entity is passed to InitializeEntity, and Load
        ' later reads its 申請区分 and 申請書種別 to build the title.
        _申請書_仮使用認定申請書.基本情報 = entity
        Me.InitializeEntity(_申請書_仮使用認定申請書)
    End Sub

    Private Sub 申請書作成画面_仮使用認定申請書_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The leading space matches the other menu titles, such as " 委任状".
            Dim title As String = " " + GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value)
            Me.AddMenuTitleLabel(title)
            Me.AddMenuInputButton("第一面", 11)
            Me.AddMenuInputButton("第二面", 12)
            Me.AddMenuInputButton("注意事項", 13)

            Me.AddMenuTitleLabel(" 委任状")
            Me.AddMenuInputButton("委任状", 21)

            ' Codes 31 and 32 are only added when GetCapsNetEnabled is false, so those cases below
            ' can only be reached then.
            If Not AppSettings.GetCapsNetEnabled Then
                Me.AddMenuTitleLabel(" ホームページにリンク")
                Me.AddMenuInputButton("変更等届出", 31)
                Me.AddMenuInputButton("省エネ基準工事" & Environment.NewLine & "監理報告書", 32)
            End If

            Me.Button_申請書データ読込.Enabled = False

            ' Load finishes by opening the second page through the same handler that the menu
            ' buttons use.
            Me.MenuActiveControl(2)
            GridMenuButton_Click(12)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 入力メニューボタン
    ''' </summary>
    Public Overrides Sub GridMenuButton_Click(eventCode As Integer)

        ' The base handler runs before any panel swap.
        MyBase.GridMenuButton_Click(eventCode)

        Try
            Dim filePath As String

            ' Codes 11 and 12 replace the input panel with a page bound to the shared entity.
            ' Codes 13, 31 and 32 open a file or URL outside the form and set _MoveCancel instead
            ' of calling InputPanelChange.
            Select Case eventCode
                Case 11
                    Me.InputPanelChange(New 申請書作成画面_仮使用認定申請書_第一面(_申請書_仮使用認定申請書))
                Case 12
                    Me.InputPanelChange(New 申請書作成画面_仮使用認定申請書_第二面(_申請書_仮使用認定申請書))
                Case 13
                    filePath = IO.Path.Combine(AppSettings.GetAttachmentPath, "仮使用認定申請書_注意事項.pdf")
                    Try
                        System.Diagnostics.Process.Start(filePath)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    _MoveCancel = True
                Case 21
                    '委任状
                    Dim 委任状画面 = New 申請書作成画面_委任状(_申請書_仮使用認定申請書)
                    委任状画面.Event_Preview = New Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)(AddressOf PreviewPage)
                    委任状画面.Event_申請書の建築主等の内容を一括反映 = AddressOf Event_申請書の建築主等の内容を一括反映
                    ' These delegates let the power-of-attorney page pull the current names,
                    ' addresses and people from this application on demand, so it sees edits made
                    ' after it was created.
                    With 委任状画面.入力フォーム_委任状
                        .Event_申請書の建築物等の名称の内容をコピー = AddressOf Event_申請書の建築物等の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主等の内容をコピー = AddressOf Event_申請書の建築主等の内容をコピー
                    End With
                    Me.InputPanelChange(委任状画面)

                Case 31
                    '届出書ダウンロードサイトをブラウザで表示
                    Try
                        System.Diagnostics.Process.Start(ConfigurationManager.AppSettings(GlobalConst.ConfigTodokedeDownloadUrl))
                    Catch ex As Exception
                        OnError(ex, False)
                    End Try
                    _MoveCancel = True
                Case 32
                    '省エネ基準ダウンロードサイトをブラウザで表示
                    Try
                        System.Diagnostics.Process.Start(ConfigurationManager.AppSettings(GlobalConst.ConfigEnergySavingConstructionReportDownloadUrl))
                    Catch ex As Exception
                        OnError(ex, False)
                    End Try
                    _MoveCancel = True
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Function Event_申請書の建築物等の名称の内容をコピー() As String
        Return _申請書_仮使用認定申請書.仮使用認定申請書.第二面.設置する建築物又は工作物.名称
    End Function
    Private Function Event_申請書の地名地番の内容をコピー() As String

        ' If either building-equipment box is ticked on page 1, the address comes from the
        ' installed building's location. Otherwise it comes from the site's 地名地番. The four parts
        ' are joined with no separator.
        If _申請書_仮使用認定申請書.仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機 OrElse _
            _申請書_仮使用認定申請書.仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 Then
            Return _申請書_仮使用認定申請書.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_都道府県 + _
            _申請書_仮使用認定申請書.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_市区郡 + _
            _申請書_仮使用認定申請書.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_区町村 + _
            _申請書_仮使用認定申請書.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_番地
        Else
            Return _申請書_仮使用認定申請書.仮使用認定申請書.第二面.敷地の位置.地名地番.都道府県 + _
                   _申請書_仮使用認定申請書.仮使用認定申請書.第二面.敷地の位置.地名地番.市区郡 + _
                   _申請書_仮使用認定申請書.仮使用認定申請書.第二面.敷地の位置.地名地番.区町村 + _
                   _申請書_仮使用認定申請書.仮使用認定申請書.第二面.敷地の位置.地名地番.番地
        End If
    End Function
    Private Function Event_申請書の代理者の内容をコピー() As 代理者_設計者_工事監理者
        Return _申請書_仮使用認定申請書.仮使用認定申請書.第二面.代理者
    End Function
    Private Function Event_申請書の建築主等の内容をコピー() As 建築主_設置者_築造主
        Return _申請書_仮使用認定申請書.仮使用認定申請書.第二面.建築主_設置者又は築造主
    End Function
    Private Function Event_申請書の建築主等の内容を一括反映() As List(Of 建築主_設置者_築造主)
        Return _申請書_仮使用認定申請書.仮使用認定申請書.第二面.その他の建築主_設置者又は築造主
    End Function

    Protected Overrides Function 追加整合性チェック(errorMessages As StringBuilder, warningMessages As StringBuilder, createFlag As Boolean) As Boolean

        If Not _申請書_仮使用認定申請書.仮使用認定申請書.第一面.申請日.HasValue Then
            warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))
        End If

        With _申請書_仮使用認定申請書.仮使用認定申請書.第二面
            '建築主_設置者又は築造主
            With .建築主_設置者又は築造主
                ' Overseas numbers allow an optional "+1–3 digits-" prefix and then up to 15
                ' digits or hyphens; for example, "+81-3-1234-5678" passes. Domestic numbers allow
                ' only digits and hyphens, up to 20 of them, so "03-1234-5678" passes and any "+"
                ' fails. An empty number skips both checks.
                If .住所_都道府県 = "海外" AndAlso Not String.IsNullOrEmpty(.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                    errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "仮使用認定申請書/第二面/建築主_設置者又は築造主/電話番号"))
                ElseIf .住所_都道府県 <> "海外" AndAlso Not String.IsNullOrEmpty(.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                    errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "仮使用認定申請書/第二面/建築主_設置者又は築造主/電話番号"))
                End If
            End With

            'その他の建築主_設置者又は築造主
            For Each その他の As 建築主_設置者_築造主 In .その他の建築主_設置者又は築造主.Where(Function(p) Not p.IsEmpty() AndAlso p.番号.HasValue)
                If その他の.住所_都道府県 = "海外" AndAlso Not String.IsNullOrEmpty(その他の.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(その他の.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                    errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "仮使用認定申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主(" & その他の.番号.Value.ToString() & ")" & "/電話番号"))
                ElseIf その他の.住所_都道府県 <> "海外" AndAlso Not String.IsNullOrEmpty(その他の.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(その他の.電話番号, "^[0-9-]{0,20}$") Then
                    errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "仮使用認定申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主(" & その他の.番号.Value.ToString() & ")" & "/電話番号"))
                End If
            Next

            '建築確認
            With .建築確認
                ' The issuer check only applies when the inspection body equals 当機関, compared as
                ' its decimal enum string ("D" format).
                If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                    Dim era As New CALMETRO.Entity.検査機関
                    If era.IsAlternated(.確認済証交付年月日, .確認済証交付者) Then
                        warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。",
                                                                 "第二面/建築確認/確認済証交付者",
                                                                 era.Get発行者名(.確認済証交付年月日)))
                    End If
                End If
            End With

        End With

        ' Returns True when errorMessages holds any text, including text that was already in it
        ' before this call. Warnings alone never make it True.
        Return Not String.IsNullOrEmpty(errorMessages.ToString)


    End Function
End Class
