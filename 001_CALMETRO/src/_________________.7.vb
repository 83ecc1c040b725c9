' Provides the input screen for a building confirmation application. Both constructors wrap the
' given basic information in one 申請書_確認申請書_建築物 entity, and every sub-panel, copy delegate and
' check in the class works on that same entity. Load builds a menu of buttons that each carry an
' integer code and then shows the second page. GridMenuButton_Click turns each code into a new
' page panel, or into a PDF or web link being opened. 追加整合性チェック cross-checks the pages against
' each other and writes errors and warnings into the two builders it is given.
Imports System.Text.RegularExpressions


Public Class 申請書作成画面_確認申請書_建築物
    Inherits RequestInputControl

    ''' <summary>
    ''' Holds the one entity that every page panel gets in its constructor. The copy functions and
    ''' 追加整合性チェック read from it too, so all of them share the same application data.
    ''' </summary>
    Private _申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

    Public Sub New()
        ' Passes a new, empty 申請書_基本情報 to the main constructor, so the parameterless form still
        ' gets a complete entity to edit.
        Me.New(New Entity.申請書_基本情報)
    End Sub

    Public Sub New(entity As Entity.申請書_基本情報)
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        'InitializeComponent() 呼び出しの後で初期化を追加します。

        _申請書_確認申請書_建築物 = New Entity.申請書_確認申請書_建築物
        ' The basic information is attached to the wrapper before InitializeEntity runs, so the
        ' base class gets an entity that already carries it.
        _申請書_確認申請書_建築物.基本情報 = entity

        InitializeEntity(_申請書_確認申請書_建築物)

    End Sub

    ''' <summary>
    ''' 申請書_建築物用画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 申請書作成画面_確認申請書_建築物_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'メニューのボタン追加
            AddMenuTitleLabel(" " & GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value) & Environment.NewLine & String.Format("（{0}）", GlobalConst.Get区分名(申請書.基本情報.区分.Value)))
            ' The codes follow a pattern: 1x is the confirmation application, 2x the construction
            ' notice, 3x the plan outline, 4x the proxy letter and 5x the links.
            ' GridMenuButton_Click switches on these exact numbers, so a code changed here must
            ' also be changed there.
            AddMenuInputButton("第一面", 11)
            AddMenuInputButton("第二面", 12)
            AddMenuInputButton("第三面", 13)
            AddMenuInputButton("第四面～第五面", 14)
            AddMenuInputButton("第六面", 15)
            AddMenuInputButton("昇降機の概要", 16)
            AddMenuInputButton("注意事項", 17)

            AddMenuTitleLabel(" 建築工事届")
            AddMenuInputButton("注意事項", 21)
            AddMenuTitleLabel(" 建築計画概要書")
            AddMenuInputButton("第二面～第三面", 31)
            AddMenuTitleLabel(" 委任状")
            AddMenuInputButton("委任状", 41)
            ' The link group is added only when CapsNet is off. When it is on, the menu has no
            ' buttons for codes 51 and 52.
            If Not AppSettings.GetCapsNetEnabled Then
                AddMenuTitleLabel(" " & "ホームページにリンク")
                AddMenuInputButton(String.Concat("現地調査表、チェックシート、宣言書等"), 51)
                AddMenuInputButton("変更等届出", 52)
            End If

            MenuActiveControl(2)

            '初期表示は第二面を表示
            Dim subForm As New 申請書作成画面_確認申請書_建築物_第二面(_申請書_確認申請書_建築物)
            ' The first panel is built here rather than through GridMenuButton_Click(12), so its
            ' preview callback is connected by hand in the same way the click handler does it.
            subForm.Event_Preview = AddressOf PreviewPage
            InputPanelChange(subForm)

        Catch ex As Exception
            ' Load reports failures with OnError(ex, True). The link cases in the click handler
            ' pass False instead.
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Runs the base handler first and then acts on the code. Page codes create a fresh panel over
    ''' the shared entity and pass it to InputPanelChange. Codes that only open a PDF or URL, or
    ''' that refuse to open a page, set _MoveCancel to True because no new panel is shown.
    ''' </summary>
    Public Overrides Sub GridMenuButton_Click(eventCode As Integer)
        Try
            MyBase.GridMenuButton_Click(eventCode)

            Select Case eventCode
                Case 11
                    Dim targetControl As New 申請書作成画面_確認申請書_建築物_第一面(_申請書_確認申請書_建築物)
                    targetControl.Event_Preview = AddressOf PreviewPage
                    InputPanelChange(targetControl)

                Case 12
                    Dim targetControl As New 申請書作成画面_確認申請書_建築物_第二面(_申請書_確認申請書_建築物)
                    targetControl.Event_Preview = AddressOf PreviewPage
                    InputPanelChange(targetControl)

                Case 13
                    Dim targetControl As New 申請書作成画面_確認申請書_建築物_第三面(_申請書_確認申請書_建築物)
                    targetControl.Event_Preview = AddressOf PreviewPage
                    InputPanelChange(targetControl)

                Case 14
                    ' The fourth and fifth pages need at least one building record in 第四面. With a
                    ' count of 0 the user is sent back to the third page's building-count
                    ' function, and the move is cancelled.
                    If _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count > 0 Then
                        Dim targetControl As New 申請書作成画面_確認申請書_建築物_第四面(_申請書_確認申請書_建築物)
                        targetControl.Event_Preview = AddressOf PreviewPage
                        InputPanelChange(targetControl)
                    Else
                        MessageBox.Show("第三面、「12．建築物の数」の「第四面を新規作成」が行われていません。", "確認申請書（建築物）", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Me._MoveCancel = True
                    End If

                Case 15
                    ' Page six records are tied to a building through its 棟番号, so page six stays
                    ' blocked until at least one 第四面 record exists.
                    If _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count > 0 Then
                        Dim targetControl As New 申請書作成画面_確認申請書_建築物_第六面(_申請書_確認申請書_建築物)
                        targetControl.Event_Preview = AddressOf PreviewPage
                        InputPanelChange(targetControl)
                    Else
                        MessageBox.Show("第四面を入力してから、第六面を作成して下さい", "確認申請書（建築物）", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Me._MoveCancel = True
                    End If

                Case 16
                    ' The elevator overview panel is the only page panel here that gets no
                    ' Event_Preview assignment.
                    Dim targetControl As New 申請書作成画面_確認申請書_建築物_昇降機の概要(_申請書_確認申請書_建築物)
                    InputPanelChange(targetControl)

                Case 17
                    ' The PDF path is built from the configured attachment folder. If the file
                    ' cannot be started, a warning box is shown instead of OnError, and the move
                    ' is cancelled whether or not the PDF opened.
                    Dim pdfPath As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath, "確認申請書_建築物_注意事項.pdf")
                    Try
                        System.Diagnostics.Process.Start(pdfPath)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    Me._MoveCancel = True

                Case 21
                    Dim pdfPath As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath, "建築工事届_注意事項.pdf")
                    Try
                        System.Diagnostics.Process.Start(pdfPath)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    Me._MoveCancel = True

                Case 31
                    ' The plan outline panel gets the outline's sketch and layout sub-entity, an
                    ' output kind and the outline itself, not the whole application wrapper.
                    Dim targetControl As New 申請書作成画面_見取図_配置図(_申請書_確認申請書_建築物.建築計画概要書.見取図_配置図, GlobalConst.申請書出力種別.建築計画概要書, _申請書_確認申請書_建築物.建築計画概要書)
                    targetControl.Event_Preview = AddressOf PreviewPage
                    InputPanelChange(targetControl)

                Case 41
                    ' The proxy-letter panel gets five callbacks. Each one reads the current
                    ' values from pages two or three at the moment it is called, so the copied
                    ' values match what was last entered on those pages.
                    Dim targetControl = New 申請書作成画面_委任状(_申請書_確認申請書_建築物)
                    targetControl.Event_Preview = AddressOf PreviewPage
                    targetControl.Event_申請書の建築主等の内容を一括反映 = AddressOf Event_申請書の建築主等の内容を一括反映
                    With targetControl.入力フォーム_委任状
                        .Event_申請書の建築物等の名称の内容をコピー = AddressOf Event_申請書の建築物等の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主等の内容をコピー = AddressOf Event_申請書の建築主等の内容をコピー
                    End With
                    InputPanelChange(targetControl)

                Case 51
                    Try
                        ' The URL comes from application configuration under the key held in
                        ' GlobalConst. A failure is reported with OnError(ex, False), which
                        ' differs from the True used by the outer handler.
                        System.Diagnostics.Process.Start(System.Configuration.ConfigurationManager.AppSettings(GlobalConst.ConfigSyoruiDownloadUrl))
                    Catch ex As Exception
                        OnError(ex, False)
                    End Try
                    Me._MoveCancel = True


                Case 52
                    Try
                        System.Diagnostics.Process.Start(System.Configuration.ConfigurationManager.AppSettings(GlobalConst.ConfigTodokedeDownloadUrl))
                    Catch ex As Exception
                        OnError(ex, False)
                    End Try
                    Me._MoveCancel = True

                Case Else
                    ' Any other code only shows a message containing the code number. No panel
                    ' changes.
                    MessageBox.Show(String.Format("{0}のキー設定Buttonが押下されました。", eventCode.ToString()))
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Function Event_申請書の建築物等の名称の内容をコピー() As String
        ' Gives the proxy letter the building or project name from the remarks on page two.
        Return _申請書_確認申請書_建築物.確認申請書_建築物.第二面.備考.建築物の名称又は工事名
    End Function

    Private Function Event_申請書の地名地番の内容をコピー() As String
        With _申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番
            ' Joins the four address parts with no separator. For example, "A県", "B市", "C町" and
            ' "1-2" become "A県B市C町1-2". VB's & operator treats a Nothing part as an empty string.
            Return .都道府県 & .市区郡 & .区町村 & .番地
        End With
    End Function

    Private Function Event_申請書の代理者の内容をコピー() As Entity.代理者_設計者_工事監理者
        ' Gives the proxy letter the agent entity from page two.
        Return _申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者
    End Function

    Private Function Event_申請書の建築主等の内容をコピー() As Entity.建築主_設置者_築造主
        ' Gives the proxy letter the main owner from page two.
        Return _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主
    End Function

    Private Function Event_申請書の建築主等の内容を一括反映() As List(Of Entity.建築主_設置者_築造主)
        ' Gives the proxy letter's bulk-apply action the list of additional owners from page two.
        Return _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主
    End Function

    ''' <summary>
    ''' Checks each page against the others. It fills errorMessages and warningMessages and returns
    ''' whether any error was written. The checks run in order: page three areas and counts, then
    ''' floor counts per building, page six floor area against page four, page one, page two, the
    ''' coverage and floor-area ratios, page-three totals against page-four maxima, page-five usage
    ''' sums, and finally the page-six records.
    ''' </summary>
    Protected Overrides Function 追加整合性チェック(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, createFlag As Boolean) As Boolean

        With _申請書_確認申請書_建築物.確認申請書_建築物
            '第三面/延べ面積
            '工事種別は"新築"の場合、第三面/延べ面積/建築物全体_申請以外の部分の値は"0超"で警告を出す
            If .第三面.工事種別.新築 Then
                ' For new construction, a value above 0 for the part outside the application gets
                ' a warning. For an extension, a value of exactly 0 gets a warning. A blank value
                ' skips both checks.
                If .第三面.延べ面積.建築物全体_申請以外の部分 IsNot Nothing AndAlso
                            .第三面.延べ面積.建築物全体_申請以外の部分 > 0 Then
                    warningMessages.AppendLine(String.Format("確認申請書_建築物/第三面/延べ面積/工事種別で「新築」を選択していますが建築物全体_申請以外の部分が「0㎡超」となっています。", "確認申請書_建築物/第三面/延べ面積/建築物全体_申請以外の部分"))
                End If

                '工事種別は"増築"の場合、第三面/延べ面積/建築物全体_申請以外の部分の値は"0"で警告を出す
            ElseIf .第三面.工事種別.増築 Then
                If .第三面.延べ面積.建築物全体_申請以外の部分 IsNot Nothing AndAlso
                            .第三面.延べ面積.建築物全体_申請以外の部分 = 0 Then
                    warningMessages.AppendLine(String.Format("確認申請書_建築物/第三面/延べ面積/工事種別で「増築」を選択していますが建築物全体_申請以外の部分が「0㎡」となっています。", "確認申請書_建築物/第三面/延べ面積/建築物全体_申請以外の部分"))
                End If
            End If


            '第三面/建築物の数
            Dim spe3Atari As Integer = 0
            ' A blank building count counts as 0. For example, a blank count with two 第四面 records
            ' gives 0 <> 2, which is an error.
            If .第三面.建築物の数.申請に係る建築物の数 IsNot Nothing Then
                spe3Atari = .第三面.建築物の数.申請に係る建築物の数
            End If

            Dim spe4Count As Integer = .第四面.Count
            If spe3Atari <> spe4Count Then
                Dim atariProp As String = "確認申請書_建築物/第三面/建築物の数/申請に係る建築物の数"
                errorMessages.AppendLine(String.Format("{0}で{1}を作成した数と現在の数が一致していません。", atariProp, "第四面"))
            End If

            ' For each building and each floor kind (F, B, P and M), the floor count declared in
            ' 階数 must equal the number of 第五面 records with the same 棟番号 and 階種別. For example,
            ' 地階を除く階数 = 3 with only two "F" records gives an error. A blank count counts as 0.
            For Each atari In .第四面
                '第四面/建築物別概要
                For Each kai In {"F", "B", "P", "M"}
                    '第四面/建築物別概要/階
                    Dim spe5Books As Integer = 0
                    Dim spe4KaiProp As String = "確認申請書_建築物/第四面/建築物別概要[棟" & atari.番号 & "]"
                    Dim spe5KaiName As String = String.Empty
                    Select Case kai
                        Case "P"
                            If atari.階数.昇降機塔等の階の数 IsNot Nothing Then
                                spe5Books = atari.階数.昇降機塔等の階の数
                            End If
                            spe5KaiName = "第五面（昇降機塔等）"
                        Case "F"
                            If atari.階数.地階を除く階数 IsNot Nothing Then
                                spe5Books = atari.階数.地階を除く階数
                            End If
                            spe5KaiName = "第五面（地階を除く）"
                        Case "B"
                            If atari.階数.地階の階数 IsNot Nothing Then
                                spe5Books = atari.階数.地階の階数
                            End If
                            spe5KaiName = "第五面（地階）"
                        Case "M"
                            If atari.階数.地階の倉庫等の階の数 IsNot Nothing Then
                                spe5Books = atari.階数.地階の倉庫等の階の数
                            End If
                            spe5KaiName = "第五面（地階の倉庫等）"
                    End Select

                    Dim spe5Count As Integer = (From db In .第五面
                                           Where db.棟番号.Value = atari.番号 _
                                               AndAlso
                                                db.階種別 = kai
                                           Select db).Count

                    If spe5Books <> spe5Count Then
                        errorMessages.AppendLine(String.Format("{0}で{1}を作成した数と現在の数が一致していません。", spe4KaiProp, spe5KaiName))
                    End If
                Next
            Next

            '第四面/建築物別概要
            For Each atari In .第四面
                '第六面/建築物独立部分別概要
                For Each toitsu In (From p In .第六面 Where p.棟番号.Value = atari.番号.Value
                                    Order By p.番号.Value
                                    Select p)
                    ' A missing 延べ面積 counts as 0, so a blank part never exceeds the total. The
                    ' check is skipped when the building total is blank. For example, a part of
                    ' 120 against a total of 100 is an error.
                    Dim toDecimal = Function(p As Decimal?) If(p.HasValue, p.Value, 0D)
                    If atari.床面積.合計.合計 IsNot Nothing Then
                        If toDecimal(toitsu.延べ面積) > atari.床面積.合計.合計.Value Then
                            errorMessages.AppendLine(String.Format("確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/延べ面積が第四面/建築物別概要([棟{0}])/床面積/合計を上回っています。",
                                                                   toitsu.棟番号, toitsu.番号))
                        End If
                    End If
                Next
            Next

            '第一面/申請日
            If .第一面.申請日 Is Nothing Then
                ' A missing application date only produces a warning, so it never changes the
                ' return value.
                warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))
            End If

            '第一面/計画変更/確認済証交付者
            With .第一面.計画変更
                ' The code is compared with the 当機関 enum value formatted as a decimal integer
                ' string ("D"). Only in that case are the issue date and representative name
                ' checked. The warning shows the issuer name that Get発行者名 returns for that date.
                If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                    Dim spe1MotoInspection As New Entity.検査機関()
                    If spe1MotoInspection.IsAlternated(.確認済証交付年月日, .確認済証交付者_代表者名) Then
                        warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。" &
                                                                 "交付年月日時点の代表者は「{1}」です。" &
                                                                 "交付者欄を確認して下さい。",
                                                                 "第一面/計画変更/確認済証交付者_代表者名",
                                                                 spe1MotoInspection.Get発行者名(.確認済証交付年月日)))
                    End If
                End If

            End With

            '第二面
            With .第二面

                '第二面/建築主/電話番号
                With .建築主
                    ' Owners marked empty, and empty phone numbers, are skipped. For an overseas
                    ' address the number may start with "+", 1 to 3 digits and a hyphen, followed
                    ' by up to 15 digits or hyphens, so "+81-3-1234-5678" passes. A domestic
                    ' number may contain only digits and hyphens, up to 20 characters, so the same
                    ' "+81-..." fails there.
                    If .IsEmpty = False Then
                        If .住所_都道府県 = "海外" _
                        AndAlso Not String.IsNullOrEmpty(.電話番号) _
                        AndAlso Not Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "確認申請書_建築物/第二面/建築主/電話番号"))
                        ElseIf .住所_都道府県 <> "海外" _
                        AndAlso Not String.IsNullOrEmpty(.電話番号) _
                        AndAlso Not Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "確認申請書_建築物/第二面/建築主/電話番号"))
                        End If
                    End If
                End With

                '第二面/その他の建築主/電話番号
                For Each book In From p In .その他の建築主 _
                                Where p.IsEmpty = False AndAlso
                                       p.番号 Is Nothing = False
                    ' The query keeps only entries that are not empty and have a 番号. Because of
                    ' that, .番号.Value in the messages always has a value. The phone rules are the
                    ' same as for the main owner.
                    With book
                        If .住所_都道府県 = "海外" _
                                AndAlso Not String.IsNullOrEmpty(.電話番号) _
                                AndAlso Not Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", String.Format("確認申請書_建築物/第二面/その他の建築主/建築主({0})/電話番号", .番号.Value)))
                        ElseIf .住所_都道府県 <> "海外" _
                                AndAlso Not String.IsNullOrEmpty(.電話番号) _
                                AndAlso Not Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                            errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", String.Format("確認申請書_建築物/第二面/その他の建築主/建築主({0})/電話番号", .番号.Value)))
                        End If
                    End With
                Next


                '第二面/工事監理者
                Dim spe2Keikakusyodesigner = .工事監理者
                ' AndAlso binds tighter than OrElse, so the name counts as filled only when it is
                ' non-empty and not exactly "未定". With the undecided flag set, any other filled
                ' field produces the warning.
                If spe2Keikakusyodesigner.未定フラグ = True Then
                    If Not String.IsNullOrEmpty(spe2Keikakusyodesigner.氏名) AndAlso spe2Keikakusyodesigner.氏名 <> "未定" _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.資格_種別) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.資格_建設業許可) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.資格_登録番号) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.建築士事務所名_種別) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.建築士事務所名_建設業許可) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.建築士事務所名_登録番号) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.建築士事務所名_事務所名) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.郵便番号) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.所在地_都道府県) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.所在地_市区郡) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.所在地_区町村) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.所在地_番地) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.電話番号) _
                        OrElse Not String.IsNullOrEmpty(spe2Keikakusyodesigner.工事と照合する設計図書) Then
                        warningMessages.AppendLine(String.Format("{0}は未定にチェックされていますが、値が入力されています。", "第二面/工事監理者"))
                    End If
                End If

                '第二面/工事施工者
                Dim spe2Kouji = .工事施工者
                ' Applies the same undecided rule to the contractor, over the contractor's own set
                ' of fields.
                If spe2Kouji.未定フラグ = True Then
                    If Not String.IsNullOrEmpty(spe2Kouji.氏名) AndAlso spe2Kouji.氏名 <> "未定" _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.営業所名_建設業許可) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.営業所名_登録番号) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.営業所名_営業所名) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.郵便番号) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.所在地_都道府県) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.所在地_市区郡) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.所在地_区町村) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.所在地_番地) _
                        OrElse Not String.IsNullOrEmpty(spe2Kouji.電話番号) Then
                        warningMessages.AppendLine(String.Format("{0}は未定にチェックされていますが、値が入力されています。", "第二面/工事施工者"))
                    End If
                End If

                ' Only the first energy-plan entry whose 提出区分 is "3" is checked. If it has no
                ' reason entered, a warning is added.
                Dim spe2Energy As Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出 = (From x In .建築物エネルギー消費性能確保計画の提出リスト
                                                                                           Where x.提出区分 = "3" _
                                                                                                Select x).FirstOrDefault
                If spe2Energy IsNot Nothing _
                    AndAlso String.IsNullOrEmpty(spe2Energy.提出不要理由) Then
                    warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第二面/建築物エネルギー消費性能確保計画の提出/提出不要理由") & "（提出不要が明らかな場合は記入不要です。）")
                End If

            End With


            '第三面/建ぺい
            Dim spe3Setubi = .第三面

            ' If the overall coverage limit is filled in, only that limit is checked. Otherwise
            ' the ratio is compared with each of the four zone limits. A comparison against a
            ' blank limit gives Nothing, which the If treats as false. For example, a ratio of 60
            ' with limit 1 = 50 and the others blank is an error.
            If spe3Setubi.建築面積.建ぺい率 IsNot Nothing AndAlso
                    spe3Setubi.敷地面積.敷地に建築可能な建築面積を敷地面積で除した数値 IsNot Nothing Then
                If spe3Setubi.建築面積.建ぺい率 > spe3Setubi.敷地面積.敷地に建築可能な建築面積を敷地面積で除した数値 Then
                    errorMessages.AppendLine(String.Format("{0}の値が、{1}の値を超過しています。", "第三面/建築面積/建蔽率", "第三面/敷地面積/敷地に建築可能な建築面積を敷地面積で除した数値"))
                End If

            ElseIf spe3Setubi.建築面積.建ぺい率 IsNot Nothing AndAlso
                    (spe3Setubi.敷地面積.建築物の建ぺい率1 IsNot Nothing OrElse
                    spe3Setubi.敷地面積.建築物の建ぺい率2 IsNot Nothing OrElse
                    spe3Setubi.敷地面積.建築物の建ぺい率3 IsNot Nothing OrElse
                    spe3Setubi.敷地面積.建築物の建ぺい率4 IsNot Nothing) Then
                If spe3Setubi.建築面積.建ぺい率 > spe3Setubi.敷地面積.建築物の建ぺい率1 OrElse
                    spe3Setubi.建築面積.建ぺい率 > spe3Setubi.敷地面積.建築物の建ぺい率2 OrElse
                    spe3Setubi.建築面積.建ぺい率 > spe3Setubi.敷地面積.建築物の建ぺい率3 OrElse
                    spe3Setubi.建築面積.建ぺい率 > spe3Setubi.敷地面積.建築物の建ぺい率4 Then
                    errorMessages.AppendLine(String.Format("{0}の値が、{1}の値を超過しています。", "第三面/建築面積/建蔽率", "第三面/敷地面積/建築物の建蔽率"))
                End If
            End If

            '第三面/延べ面積
            If spe3Setubi.延べ面積.容積率 IsNot Nothing AndAlso
                    spe3Setubi.敷地面積.敷地に建築可能な延べ面積を敷地面積で除した数値 IsNot Nothing Then
                If spe3Setubi.延べ面積.容積率 > spe3Setubi.敷地面積.敷地に建築可能な延べ面積を敷地面積で除した数値 Then
                    errorMessages.AppendLine(String.Format("{0}の値が、{1}の値を超過しています。", "第三面/延べ面積/容積率", "第三面/敷地面積/敷地に建築可能な延べ面積を敷地面積で除した数値"))
                End If

            ElseIf spe3Setubi.延べ面積.容積率 IsNot Nothing AndAlso
                    (spe3Setubi.敷地面積.建築物の容積率1 IsNot Nothing OrElse
                    spe3Setubi.敷地面積.建築物の容積率2 IsNot Nothing OrElse
                    spe3Setubi.敷地面積.建築物の容積率3 IsNot Nothing OrElse
                    spe3Setubi.敷地面積.建築物の容積率4 IsNot Nothing) Then
                If spe3Setubi.延べ面積.容積率 > spe3Setubi.敷地面積.建築物の容積率1 OrElse
                    spe3Setubi.延べ面積.容積率 > spe3Setubi.敷地面積.建築物の容積率2 OrElse
                    spe3Setubi.延べ面積.容積率 > spe3Setubi.敷地面積.建築物の容積率3 OrElse
                    spe3Setubi.延べ面積.容積率 > spe3Setubi.敷地面積.建築物の容積率4 Then
                    errorMessages.AppendLine(String.Format("{0}の値が、{1}の値を超過しています。", "第三面/延べ面積/容積率", "第三面/敷地面積/建築物の容積率"))
                End If
            End If
        End With


        '最高の高さ
        If _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count > 0 Then
            ' Buildings with a blank height are left out, and if all heights are blank there is no
            ' warning. For example, heights of 9.5 and 12.0 give a maximum of 12.0, so a
            ' page-three value of 10 gets a warning. A blank page-three value compares as Nothing
            ' and produces no warning.
            Dim MaxList As List(Of Decimal) = (From x In _申請書_確認申請書_建築物.確認申請書_建築物.第四面
                         Where x.高さ.最高の高さ IsNot Nothing
                         Select x.高さ.最高の高さ.Value).ToList
            If MaxList.Count > 0 AndAlso
                  _申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.最高の高さ_申請に係る建築物 <> MaxList.Max Then
                warningMessages.AppendLine(String.Format("第三面で入力された{0}が第四面で入力された内容と一致していません。", "建築物の高さ等/最高の高さ"))
            End If

            '階数　地上
            Dim ListA As List(Of Integer) = (From x In _申請書_確認申請書_建築物.確認申請書_建築物.第四面
                         Where x.階数.地階を除く階数 IsNot Nothing
                         Select x.階数.地階を除く階数.Value).ToList
            ' Applies the same maximum comparison to the above-ground floor counts of all
            ' buildings.
            If ListA.Count > 0 AndAlso
                  _申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.階数_地上_申請に係る建築物 <> ListA.Max Then
                warningMessages.AppendLine(String.Format("第三面で入力された{0}が第四面で入力された内容と一致していません。", "建築物の高さ等/地上/申請に係る建築物の階数"))
            End If

            '階数　地下
            Dim ListB As List(Of Integer) = (From x In _申請書_確認申請書_建築物.確認申請書_建築物.第四面
                         Where x.階数.地階の階数 IsNot Nothing
                         Select x.階数.地階の階数.Value).ToList
            ' Applies the same maximum comparison to the basement floor counts.
            If ListB.Count > 0 AndAlso
                  _申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.階数_地下_申請に係る建築物 <> ListB.Max Then
                warningMessages.AppendLine(String.Format("第三面で入力された{0}が第四面で入力された内容と一致していません。", "建築物の高さ等/地下/申請に係る建築物の階数"))
            End If
        End If


        '整合性チェック処理：第四面（面積）～第五面の確認事項
        For Each atari In _申請書_確認申請書_建築物.確認申請書_建築物.第四面
            '第五面
            Dim kaisoases = New List(Of Entity.確認申請書_建築物_建築物の階別概要)

            ' Collects this building's page-five floor records kind by kind, in the order P, F, B,
            ' M. The order only affects the order in which the sum warnings are written.
            For Each kai In {"P", "F", "B", "M"}
                ' 棟番号 and 番号 are nullable, so a record with a blank value on either side of the =
                ' never matches.
                Dim spe5SoukoKaiSum = (From db In _申請書_確認申請書_建築物.確認申請書_建築物.第五面
                                       Where db.棟番号 = atari.番号 _
                                            AndAlso
                                             db.階種別 = kai
                                       Order By CommonTools.ValInt(db.番号.Value)
                                       Select db)

                'P、Fの場合は、降順ソートを追加
                If kai = "P" OrElse kai = "F" Then
                    ' The new OrderBy replaces the earlier sort. P and F floors are listed with
                    ' the highest number first, while B and M floors are listed in ascending
                    ' order.
                    spe5SoukoKaiSum = spe5SoukoKaiSum.OrderBy(Function(db) CommonTools.ValInt(db.棟番号.Value)).ThenByDescending(Function(db) CommonTools.ValInt(db.番号.Value))
                Else
                    spe5SoukoKaiSum = spe5SoukoKaiSum.OrderBy(Function(db) CommonTools.ValInt(db.棟番号.Value)).ThenBy(Function(db) CommonTools.ValInt(db.番号.Value))
                End If

                For Each atariKari In spe5SoukoKaiSum
                    kaisoases.Add(atariKari)
                Next
            Next

            '第四面/床面積/階別
            For Each atariKaisu In kaisoases
                ' Finds the page-four floor-area row with the same floor number and kind as the
                ' page-five record.
                Dim spe4KaiFloor = (From db In atari.床面積.階別
                                    Where db.番号.Value = atariKaisu.番号.Value _
                                        AndAlso
                                        atari.番号.Value = atariKaisu.棟番号.Value _
                                        AndAlso
                                        db.階種別 = atariKaisu.階種別
                                    Select db).FirstOrDefault

                ' If no page-four row matches, the sum check is skipped. Otherwise the ten usage
                ' areas, with blanks as 0, must equal the row's 合計, also with blank as 0. For
                ' example, 50 + 30 = 80 against a 合計 of 75 gives a warning.
                If spe4KaiFloor IsNot Nothing Then
                    '第五面/用途別床面積
                    Dim spe5YotoKei As Decimal = If(atariKaisu.用途別床面積.床面積1, 0) _
                        + If(atariKaisu.用途別床面積.床面積2, 0) _
                        + If(atariKaisu.用途別床面積.床面積3, 0) _
                        + If(atariKaisu.用途別床面積.床面積4, 0) _
                        + If(atariKaisu.用途別床面積.床面積5, 0) _
                        + If(atariKaisu.用途別床面積.床面積6, 0) _
                        + If(atariKaisu.用途別床面積.床面積7, 0) _
                        + If(atariKaisu.用途別床面積.床面積8, 0) _
                        + If(atariKaisu.用途別床面積.床面積9, 0) _
                        + If(atariKaisu.用途別床面積.床面積10, 0)

                    Dim spe4KaiSum As Decimal = 0
                    If spe4KaiFloor.合計 IsNot Nothing Then
                        spe4KaiSum = spe4KaiFloor.合計.Value
                    End If

                    If spe5YotoKei <> spe4KaiSum Then
                        warningMessages.AppendLine(String.Format("第四面で入力された{0}が第五面で入力された内容と一致していません。",
                                                                 "建築物別概要[棟" & atari.番号.Value & "]/床面積[" & atariKaisu.階種別 & atariKaisu.番号 & "]/合計"))
                    End If
                End If
            Next

        Next

        For Each atari In _申請書_確認申請書_建築物.確認申請書_建築物.第四面
            '第六面
            If atari.独立部分の数 IsNot Nothing Then
                ' A blank 独立部分の数 skips this count check. A filled value that differs from the
                ' number of page-six records for this building gives a warning, not an error.
                If atari.独立部分の数.Value <> (From x In _申請書_確認申請書_建築物.確認申請書_建築物.第六面
                                Where x.棟番号.Value = atari.番号.Value
                                Select x).Count Then
                    Dim atariProp As String = "確認申請書_建築物/第六面"
                    Dim atariName As String = String.Format("第四面/建築物別概要[棟{0}]に対して建築物独立部分概要", atari.番号)
                    warningMessages.AppendLine(String.Format("{0}で{1}を作成した数と現在の数が一致していません。", atariProp, atariName))
                End If
            End If
            Dim bindingCount As Integer = (From x In _申請書_確認申請書_建築物.確認申請書_建築物.第六面
                        Where x.棟番号.Value = atari.番号.Value
                        Select x).Count
            ' Records whether this building has exactly one independent part, which the 延べ面積 rule
            ' below depends on.
            Dim bindingIsOnly As Boolean = (bindingCount = 1)
            For Each binding In (From p In _申請書_確認申請書_建築物.確認申請書_建築物.第六面
                                Where p.棟番号.Value = atari.番号.Value
                                Order By p.番号.Value
                                Select p)
                Dim atariName As String = String.Format("確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/", binding.棟番号, binding.番号)
                ' Treats a blank checkbox value the same as an unchecked one.
                Dim boolIsfalseFunc = Function(p As Boolean?) (p Is Nothing OrElse p.Value = False)
                ' 延べ面積 may be left blank only when the application has exactly one building and
                ' that building has exactly one part. With two buildings, every blank 延べ面積 gets a
                ' warning.
                If _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count <> 1 OrElse bindingIsOnly = False Then
                    If binding.延べ面積 Is Nothing Then
                        warningMessages.AppendLine(String.Format("{0}が入力されていません。", (atariName & "延べ面積")))
                    End If
                End If
                ' At least one of the two calculation-standard boxes must be checked. Otherwise a
                ' warning is added.
                If boolIsfalseFunc(binding.特定構造計算基準又は特定増改築構造計算基準の別.特定構造計算基準) AndAlso boolIsfalseFunc(binding.特定構造計算基準又は特定増改築構造計算基準の別.特定増改築構造計算基準) Then
                    warningMessages.AppendLine(String.Format("{0}の項目のうち、どれか一つをチェックしてください。", (atariName & "特定構造計算基準又は特定増改築構造計算基準の別")))
                End If
                ' At least one of the five structural-calculation boxes must be checked. Otherwise
                ' a warning is added.
                If boolIsfalseFunc(binding.構造計算の区分.建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算) AndAlso
                    boolIsfalseFunc(binding.構造計算の区分.建築基準法施行令第81条第2項第1号イに掲げる構造計算) AndAlso
                    boolIsfalseFunc(binding.構造計算の区分.建築基準法施行令第81条第2項第1号ロに掲げる構造計算) AndAlso
                    boolIsfalseFunc(binding.構造計算の区分.建築基準法施行令第81条第2項第2号イに掲げる構造計算) AndAlso
                    boolIsfalseFunc(binding.構造計算の区分.建築基準法施行令第81条第3項に掲げる構造計算) Then
                    warningMessages.AppendLine(String.Format("{0}の項目のうち、どれか一つをチェックしてください。", (atariName & "構造計算の区分")))
                End If
            Next
        Next

        ' Returns True only when something was written to errorMessages. Warnings never change the
        ' result.
        If String.IsNullOrEmpty(errorMessages.ToString) Then
            Return False
        Else
            Return True
        End If
    End Function

End Class
