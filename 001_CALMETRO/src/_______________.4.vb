' Hosts the interim-inspection application editor. It wraps the incoming basic-information entity
' in one 申請書_中間検査申請書 object, builds a side menu whose buttons carry numeric event codes, and swaps
' the input panel when a code arrives. Every face screen and the power-of-attorney screen receives
' that same object, so edits made on one screen show on the others. The power-of-attorney screen
' also gets delegates that read owner, agent, name and address values back out of it. Before
' create or update, the cross-form check adds phone-format errors and issuer warnings.
Imports System.Configuration
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Public Class 申請書作成画面_中間検査申請書
    Inherits CALMETRO.RequestInputControl

    ''' <summary>
    ''' Shared by every panel opened from the menu; it is created once in the constructor and never
    ''' replaced.
    ''' </summary>
    Private _申請書_中間検査申請書 As Entity.申請書_中間検査申請書

    Public Sub New()
        ' Without a caller-supplied entity, an empty 申請書_基本情報 is created so the form still has
        ' basic information to attach.
        MyClass.New(New Entity.申請書_基本情報)
    End Sub

    Public Sub New(entity As Entity.申請書_基本情報)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_中間検査申請書 = New Entity.申請書_中間検査申請書
        ' The basic information is attached before InitializeEntity, so the base class receives
        ' the object already linked to it.
        _申請書_中間検査申請書.基本情報 = entity
        InitializeEntity(_申請書_中間検査申請書)
    End Sub

    Private Sub 申請書作成画面_中間検査申請書_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dim CaptionText As String = " " & GlobalConst.Get申請書種別名(申請書.基本情報.申請区分, 申請書.基本情報.申請書種別)
            AddMenuTitleLabel(CaptionText)


            ' These codes are the values GridMenuButton_Click switches on: 11 to 14 open the four
            ' faces and 15 opens the notes PDF.
            AddMenuInputButton("第一面", 11)
            AddMenuInputButton("第二面", 12)
            AddMenuInputButton("第三面", 13)
            AddMenuInputButton("第四面", 14)
            AddMenuInputButton("注意事項", 15)

            AddMenuTitleLabel(" 委任状")

            AddMenuInputButton("委任状", 21)
            ' The link section with code 31 is only added when GetCapsNetEnabled returns False.
            If Not AppSettings.GetCapsNetEnabled() Then
                AddMenuTitleLabel(" ホームページにリンク")

                AddMenuInputButton("変更等届出", 31)
            End If


            MenuActiveControl(2)


            ' Shows the second face on load, the same as clicking the 第二面 button.
            Call GridMenuButton_Click(12)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Overrides Sub GridMenuButton_Click(eventCode As Integer)
        ' The base handler runs first, before the panel for the code is built.
        MyBase.GridMenuButton_Click(eventCode)
        Try
            Select Case eventCode
                Case 11
                    ' Each click builds a fresh face control, but all of them are given the shared
                    ' entity, so entered data survives switching between faces.
                    InputPanelChange(New 申請書作成画面_中間検査申請書_第一面(_申請書_中間検査申請書))
                Case 12
                    InputPanelChange(New 申請書作成画面_中間検査申請書_第二面(_申請書_中間検査申請書))
                Case 13
                    InputPanelChange(New 申請書作成画面_中間検査申請書_第三面(_申請書_中間検査申請書))
                Case 14
                    InputPanelChange(New 申請書作成画面_中間検査申請書_第四面(_申請書_中間検査申請書))
                Case 15   '注意事項
                    Dim strFilePath As String
                    strFilePath = Path.Combine(AppSettings.GetAttachmentPath(), "中間検査申請書_注意事項.pdf")
                    Try
                        ' Opens the PDF with the program the system associates with the file; a
                        ' failure shows a warning dialog instead of going through OnError.
                        Process.Start(strFilePath)
                    Catch ex As System.Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    ' Set as in code 31, because this code opens an external file rather than
                    ' swapping in a panel.
                    _MoveCancel = True
                Case 21
                    ' The power-of-attorney screen gets the shared entity plus delegates, so its
                    ' copy buttons read the current values from this application's second and
                    ' third faces.
                    Dim 委任状 = New 申請書作成画面_委任状(_申請書_中間検査申請書)
                    委任状.Event_Preview = AddressOf Me.PreviewPage

                    委任状.Event_申請書の建築主等の内容を一括反映 = AddressOf Event_申請書の建築主等の内容を一括反映

                    With 委任状.入力フォーム_委任状
                        .Event_申請書の建築物等の名称の内容をコピー = AddressOf Event_申請書の建築物等の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主等の内容をコピー = AddressOf Event_申請書の建築主等の内容をコピー
                    End With

                    InputPanelChange(委任状)
                Case 31 '変更等届ダウンロード
                    ' URLをダフォルトブラウザで開く 
                    Try
                        ' The URL comes from the application config key named by
                        ' GlobalConst.ConfigTodokedeDownloadUrl and is opened by the default
                        ' handler.
                        Process.Start(ConfigurationManager.AppSettings(GlobalConst.ConfigTodokedeDownloadUrl))
                    Catch ex As System.Exception
                        OnError(ex, False)
                    End Try
                    '現メニューからの移動禁止
                    _MoveCancel = True
                Case 16
                Case 17
                Case 18
                Case 19
                Case 20
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Function Event_申請書の建築物等の名称の内容をコピー() As String
        Return _申請書_中間検査申請書.中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
    End Function
    Private Function Event_申請書の地名地番の内容をコピー() As String
        Dim data = _申請書_中間検査申請書.中間検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番
        ' Joins the four address parts with no separator, so prefecture, city, ward and lot text
        ' become one continuous string.
        Return data.都道府県 & data.市区郡 & data.区町村 & data.番地
    End Function
    Private Function Event_申請書の代理者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return _申請書_中間検査申請書.中間検査申請書.第二面.代理者
    End Function
    Private Function Event_申請書の建築主等の内容をコピー() As Entity.建築主_設置者_築造主
        Return _申請書_中間検査申請書.中間検査申請書.第二面.建築主_設置者又は築造主
    End Function
    Private Function Event_申請書の建築主等の内容を一括反映() As List(Of Entity.建築主_設置者_築造主)
        Return _申請書_中間検査申請書.中間検査申請書.第二面.その他の建築主_設置者又は築造主
    End Function

    ''' <summary>
    ''' 申請書間の追加した整合性チェック
    ''' </summary>
    ''' <param name="errorMessages"></param>
    ''' <param name="warningMessages"></param>
    ''' <param name="createFlag">作成・印刷処理ならTrue、更新処理ならFalseが入る</param>
    ''' <returns>True:エラーあり、False:エラーなし</returns>
    Protected Overrides Function 追加整合性チェック(errorMessages As StringBuilder, warningMessages As StringBuilder, createFlag As Boolean) As Boolean
        '第一面
        If _申請書_中間検査申請書.中間検査申請書.第一面.申請日 Is Nothing Then
            ' A missing application date is only a warning, so it does not affect the return
            ' value.
            warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))
        End If

        '第二面
        With _申請書_中間検査申請書.中間検査申請書.第二面
            With .建築主_設置者又は築造主
                ' Empty owner records are skipped, and blank phone numbers pass because
                ' IsNullOrEmpty short-circuits the pattern test.
                If Not .IsEmpty Then
                    If .住所_都道府県 = "海外" Then
                        ' Overseas numbers allow an optional country prefix: "+81-3-1234-5678"
                        ' matches as "+81-" followed by 11 digit-or-hyphen characters, within the
                        ' 15 allowed.
                        If Not String.IsNullOrEmpty(.電話番号) AndAlso Not Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "中間検査申請書/第二面/建築主_設置者又は築造主/電話番号"))
                        End If
                    Else
                        ' Domestic numbers allow only digits and hyphens, up to 20 characters, so
                        ' any "+" prefix fails here.
                        If Not String.IsNullOrEmpty(.電話番号) AndAlso Not Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "中間検査申請書/第二面/建築主_設置者又は築造主/電話番号"))
                        End If
                    End If
                End If
            End With
            With .その他の建築主_設置者又は築造主
                ' Only non-empty entries that carry a 番号 are checked, because that number is used
                ' in the message path.
                For Each data As Entity.建築主_設置者_築造主 In .Where(Function(p) Not p.IsEmpty AndAlso p.番号.HasValue)
                    If data.住所_都道府県 = "海外" Then
                        If Not String.IsNullOrEmpty(data.電話番号) AndAlso Not Regex.IsMatch(data.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "中間検査申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主(" & data.番号.Value.ToString & ")/電話番号"))
                        End If
                    Else
                        If Not String.IsNullOrEmpty(data.電話番号) AndAlso Not Regex.IsMatch(data.電話番号, "^[0-9-]{0,20}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "中間検査申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主(" & data.番号.Value.ToString & ")/電話番号"))
                        End If
                    End If
                Next
            End With
        End With

        '第三面
        With _申請書_中間検査申請書.中間検査申請書.第三面
            Dim entityKanri As New Entity.検査機関()
            '今回申請の確認済証交付年月日～検査機関～確認済証交付者
            If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                ' When IsAlternated returns True for the date and issuer, Get発行者名 supplies the
                ' name expected for that date in the warning.
                If entityKanri.IsAlternated(.確認済証交付年月日, .確認済証交付者) Then
                    warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。",
                        "第三面/確認済証交付者", entityKanri.Get発行者名(.確認済証交付年月日)))
                End If
            End If

            '今回申請以前の中間検査
            If .今回申請以前の中間検査チェック = "1" Then
                For Each data As Entity.中間検査申請書_第三面_今回申請以前の中間検査 In .今回申請以前の中間検査
                    If data.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        '検査機関が自機関の場合は交付年月と交付者の検証を行う
                        If entityKanri.IsAlternated(data.交付年月日, data.中間検査合格証交付者) Then
                            warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。",
                                "第三面/今回申請以前の中間検査/今回申請以前の中間検査(" & data.番号 & ")/中間検査合格証交付者", entityKanri.Get発行者名(data.交付年月日)))
                        End If
                    End If
                Next
            End If
        End With

        ' Returns True whenever the builder holds any text, including errors appended before this
        ' call; warnings never change the result.
        If String.IsNullOrEmpty(errorMessages.ToString) Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
