' This control is the input screen for the 完了検査申請書. It builds a side menu whose numeric codes
' drive GridMenuButton_Click. Each code either swaps in a page panel, opens a PDF or URL, or does
' nothing. Every page panel and the 委任状 panel share the single 申請書_完了検査申請書 held in _申請書_完了検査申請書,
' so edits on one page are seen by the others and by the copy delegates. 追加整合性チェック adds checks for
' phone formats, the application date and issuer names across that same object.
Imports CALMETRO.Util
Imports CALMETRO.Entity
Imports CALMETRO.申請書作成画面
Imports System.IO
Imports System.Configuration
Imports System.Text.RegularExpressions

Partial Public Class 申請書作成画面_完了検査申請書
    Inherits RequestInputControl

    ''' <summary>
    ''' The one entity instance passed by reference to every panel this screen creates.
    ''' </summary>
    Private _申請書_完了検査申請書 As 申請書_完了検査申請書

    Public Sub New()
        ' Delegates to the main constructor with an empty 申請書_基本情報, so 基本情報 is never Nothing.
        Me.New(New 申請書_基本情報)
    End Sub

    Public Sub New(entity As 申請書_基本情報)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_完了検査申請書 = New 申請書_完了検査申請書
        ' 基本情報 is attached before InitializeEntity, so the base class receives the wrapper with
        ' the caller's data already in place.
        _申請書_完了検査申請書.基本情報 = entity

        InitializeEntity(_申請書_完了検査申請書)

    End Sub

    Private Sub 申請書作成画面_完了検査申請書_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            'メニュー
            Dim title = " " + GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value)
            AddMenuTitleLabel(title)
            ' Each button's number must match a Case in GridMenuButton_Click; a button without a
            ' matching Case does nothing.
            AddMenuInputButton("第一面", 11)
            AddMenuInputButton("第二面", 12)
            AddMenuInputButton("第三面", 13)
            AddMenuInputButton("第四面", 14)
            AddMenuInputButton("注意事項", 15)
            AddMenuTitleLabel(" 委任状")
            AddMenuInputButton("委任状", 21)
            ' The two external link buttons (31, 32) appear only when the CapsNet setting is off.
            If Not AppSettings.GetCapsNetEnabled Then
                AddMenuTitleLabel(" ホームページにリンク")
                AddMenuInputButton("変更等届出", 31)
                AddMenuInputButton("省エネ基準工事" & Environment.NewLine & "監理報告書", 32)
            End If
            MenuActiveControl(2)
            ' Opens the 第二面 panel on load through the same path a menu click uses.
            GridMenuButton_Click(12)

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Public Overrides Sub GridMenuButton_Click(eventCode As Integer)
        ' The base handler runs first, before this screen picks the panel for the code.
        MyBase.GridMenuButton_Click(eventCode)

        Try
            Select Case eventCode
                Case 11
                    InputPanelChange(New 申請書作成画面_完了検査申請書_第一面(_申請書_完了検査申請書))
                Case 12
                    InputPanelChange(New 申請書作成画面_完了検査申請書_第二面(_申請書_完了検査申請書))
                Case 13
                    InputPanelChange(New 申請書作成画面_完了検査申請書_第三面(_申請書_完了検査申請書))
                Case 14
                    InputPanelChange(New 申請書作成画面_完了検査申請書_第四面(_申請書_完了検査申請書))
                Case 15
                    ' The PDF is expected in the configured attachment folder. Process.Start hands
                    ' it to whatever program the OS associates with it, and any failure becomes a
                    ' warning box instead of an error.
                    Dim noticePath As String = Path.Combine(AppSettings.GetAttachmentPath(), "完了検査申請書_注意事項.pdf")
                    Try
                        Process.Start(noticePath)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    ' Set for items that open external content rather than replacing the input
                    ' panel.
                    _MoveCancel = True
                ' Codes 16 to 20 match no menu button here and do nothing.
                Case 16
                Case 17
                Case 18
                Case 19
                Case 20
                Case 21
                    '委任状
                    Dim panel As 申請書作成画面_委任状 = New 申請書作成画面_委任状(_申請書_完了検査申請書)
                    panel.Event_Preview = AddressOf PreviewPage
                    panel.Event_申請書の建築主等の内容を一括反映 = AddressOf Me.Event_申請書の建築主等の内容を一括反映
                    With panel.入力フォーム_委任状
                        .Event_申請書の建築物等の名称の内容をコピー = AddressOf Me.Event_申請書の建築物等の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Me.Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Me.Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主等の内容をコピー = AddressOf Me.Event_申請書の建築主等の内容をコピー
                    End With
                    InputPanelChange(panel)

                Case 31
                    Try
                        ' The URL is read from the app config key named by the GlobalConst
                        ' constant; a launch failure is reported through OnError.
                        Process.Start(System.Configuration.ConfigurationManager.AppSettings(GlobalConst.ConfigTodokedeDownloadUrl))
                    Catch ex As Exception
                        OnError(ex, False)
                    End Try
                    _MoveCancel = True
                Case 32
                    Try
                        Process.Start(System.Configuration.ConfigurationManager.AppSettings(GlobalConst.ConfigEnergySavingConstructionReportDownloadUrl))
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
        Return _申請書_完了検査申請書.完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
    End Function

    Private Function Event_申請書の地名地番の内容をコピー() As String
        ' The four address parts are joined with no separator. VB's & treats a Nothing part as an
        ' empty string.
        Return _申請書_完了検査申請書.完了検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.都道府県 &
              _申請書_完了検査申請書.完了検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.市区郡 &
              _申請書_完了検査申請書.完了検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.区町村 &
              _申請書_完了検査申請書.完了検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.番地
    End Function

    Private Function Event_申請書の代理者の内容をコピー() As 代理者_設計者_工事監理者
        Return _申請書_完了検査申請書.完了検査申請書.第二面.代理者
    End Function

    Private Function Event_申請書の建築主等の内容をコピー() As 建築主_設置者_築造主
        Return _申請書_完了検査申請書.完了検査申請書.第二面.建築主_設置者又は築造主
    End Function

    Private Function Event_申請書の建築主等の内容を一括反映() As List(Of 建築主_設置者_築造主)
        ' Returns the live list itself, not a copy.
        Return _申請書_完了検査申請書.完了検査申請書.第二面.その他の建築主_設置者又は築造主
    End Function

    ''' <summary>
    ''' A missing 申請日 and issuer mismatches only add warnings; phone format problems add errors. The
    ''' result is True whenever errorMessages is non-empty, including any text the caller put there
    ''' before.
    ''' </summary>
    Protected Overrides Function 追加整合性チェック(errorMessages As Text.StringBuilder, warningMessages As Text.StringBuilder, createFlag As Boolean) As Boolean

        If Not _申請書_完了検査申請書.完了検査申請書.第一面.申請日.HasValue Then
            warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))
        End If

        Dim entity = _申請書_完了検査申請書.完了検査申請書.第二面
        Dim owner = entity.建築主_設置者又は築造主
        If Not owner.IsEmpty Then
            ' An empty phone number is skipped. For 海外, an optional prefix such as "+81-" is
            ' allowed, followed by up to 15 digits or hyphens, so "+81-3-1234-5678" passes.
            ' Otherwise only digits and hyphens up to 20 are allowed, so the same number fails on
            ' "+".
            If owner.住所_都道府県 = "海外" AndAlso Not String.IsNullOrEmpty(owner.電話番号) AndAlso Not Regex.IsMatch(owner.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "完了検査申請書/第二面/建築主_設置者又は築造主/電話番号"))
            ElseIf owner.住所_都道府県 <> "海外" AndAlso Not String.IsNullOrEmpty(owner.電話番号) AndAlso Not Regex.IsMatch(owner.電話番号, "^[0-9-]{0,20}$") Then
                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "完了検査申請書/第二面/建築主_設置者又は築造主/電話番号"))
            End If
        End If

        ' Only non-empty entries with a 番号 are checked, because 番号.Value is used in the message
        ' path.
        For Each otherOwner In entity.その他の建築主_設置者又は築造主.Where(Function(x) Not x.IsEmpty AndAlso x.番号.HasValue)
            If otherOwner.住所_都道府県 = "海外" AndAlso Not String.IsNullOrEmpty(otherOwner.電話番号) AndAlso Not Regex.IsMatch(otherOwner.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "完了検査申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主(" & otherOwner.番号.Value.ToString & ")/電話番号"))
            ElseIf otherOwner.住所_都道府県 <> "海外" AndAlso Not String.IsNullOrEmpty(otherOwner.電話番号) AndAlso Not Regex.IsMatch(otherOwner.電話番号, "^[0-9-]{0,20}$") Then
                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "完了検査申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主(" & otherOwner.番号.Value.ToString & ")/電話番号"))
            End If
        Next

        Dim entity3 = _申請書_完了検査申請書.完了検査申請書.第三面
        Dim agency As New 検査機関

        ' Applies only when 検査機関 equals the 当機関 value formatted as a decimal string. The warning
        ' quotes the issuer name from Get発行者名 for the issue date.
        If entity3.検査機関 = GlobalConst.検査機関.当機関.ToString("D") AndAlso agency.IsAlternated(entity3.確認済証交付年月日, entity3.確認済証交付者) Then
            warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", "第三面/確認済証交付者", agency.Get発行者名(entity3.確認済証交付年月日)))
        End If

        ' Interim inspection entries are checked only when 検査経過チェック is "1".
        If entity3.検査経過チェック = "1" Then
            For Each progress In entity3.検査経過
                If progress.検査機関 = GlobalConst.検査機関.当機関.ToString("D") AndAlso agency.IsAlternated(progress.交付年月日, progress.中間検査合格証交付者) Then
                    warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", "第三面/検査経過/検査経過(" & progress.番号 & ")/中間検査合格証交付者", agency.Get発行者名(progress.交付年月日)))
                End If
            Next
        End If

        Return If(String.IsNullOrEmpty(errorMessages.ToString), False, True)

    End Function

End Class
