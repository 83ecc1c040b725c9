''' <summary>
''' 確認申請書(工作物)の作成画面
''' </summary>
Public Class 申請書作成画面_確認申請書_工作物
    Inherits RequestInputControl

    Private _申請書_確認申請書_工作物 As Entity.申請書_確認申請書_工作物

    ''' <summary>
    ''' 初期化処理です。
    ''' </summary>
    Public Sub New()
        ' The parameterless form passes a new, empty basic-info entity, so both constructors run
        ' the same setup.
        Me.New(New Entity.申請書_基本情報)
    End Sub

    ''' <summary>
    ''' 初期化処理です。
    ''' </summary>
    Public Sub New(ByVal entity As Entity.申請書_基本情報)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._申請書_確認申請書_工作物 = New Entity.申請書_確認申請書_工作物
        ' The basic info the caller passes becomes the 基本情報 of a new application object. That
        ' object is the one the menu handler's panels and the copy callbacks below all work on.
        Me._申請書_確認申請書_工作物.基本情報 = entity

        ' This registers the assembled application with the base control only after 基本情報 is
        ' attached. Load later reads 申請区分, 申請書種別 and 区分 through Me.申請書.
        Me.InitializeEntity(Me._申請書_確認申請書_工作物)

    End Sub

    ''' <summary>　初期処理</summary>
    Private Sub 申請書作成画面_確認申請書_工作物_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any failure while building the menu or the first panel goes to OnError. Unset nullable
        ' fields make the .Value calls throw, and that is caught here as well.
        Try
            'メニューボタンを表示する
            Dim menuTitle As String = " " +
                GlobalConst.Get申請書種別名(Me.申請書.基本情報.申請区分.Value, Me.申請書.基本情報.申請書種別.Value) + System.Environment.NewLine +
                String.Format("（{0}）", GlobalConst.Get区分名(Me.申請書.基本情報.区分.Value))
            ' The title is a leading space, the form type name, a line break, and then the
            ' category name in full-width parentheses.
            Me.AddMenuTitleLabel(menuTitle)

            ' The number passed with each button is the event code that GridMenuButton_Click
            ' receives. 11 and 12 open the two pages, 13 opens the notes PDF and 41 opens the
            ' letter of attorney.
            Me.AddMenuInputButton("第一面", 11)
            Me.AddMenuInputButton("第二面", 12)
            Me.AddMenuInputButton("注意事項", 13)

            Me.AddMenuTitleLabel(" 委任状")
            Me.AddMenuInputButton("委任状", 41)


            '第二面の入力フォームパネルへ
            Me.MenuActiveControl(2)
            ' The first panel shown is the second page. It is built the same way as in case 12, on
            ' the shared application object.
            Dim inputControl As 申請書作成画面_確認申請書_工作物_第二面 = New 申請書作成画面_確認申請書_工作物_第二面(Me._申請書_確認申請書_工作物)
            ' Previews requested from the panel are routed to this form's PreviewPage.
            inputControl.Event_Preview = AddressOf Me.PreviewPage

            Me.InputPanelChange(inputControl)


        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary> ボタンが押下された時 </summary>
    Public Overrides Sub GridMenuButton_Click(eventCode As Integer)
        Try
            ' The base handler runs before the switch, and case 13 sets _MoveCancel only after it
            ' has returned.
            MyBase.GridMenuButton_Click(eventCode)

            ' Every page case builds a new panel around the same application object, so values
            ' carry over between panels only through that object.
            Select Case eventCode
                Case 11
                    '第一面の入力フォームパネルへ
                    Dim inputControl As 申請書作成画面_確認申請書_工作物_第一面 = New 申請書作成画面_確認申請書_工作物_第一面(Me._申請書_確認申請書_工作物)
                    inputControl.Event_Preview = AddressOf Me.PreviewPage
                    Me.InputPanelChange(inputControl)
                Case 12
                    '第二面の入力フォームパネルへ
                    Dim inputControl As 申請書作成画面_確認申請書_工作物_第二面 = New 申請書作成画面_確認申請書_工作物_第二面(Me._申請書_確認申請書_工作物)
                    inputControl.Event_Preview = AddressOf Me.PreviewPage
                    Me.InputPanelChange(inputControl)

                Case 13
                    '資料
                    Dim r As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath, "確認申請書_工作物_注意事項.pdf")
                    Try
                        ' Process.Start opens the PDF with the program associated with the file
                        ' type. Any failure, such as a missing file or no viewer, only shows a
                        ' warning.
                        System.Diagnostics.Process.Start(r)
                    Catch ex As Exception
                        System.Windows.Forms.MessageBox.Show("PDFファイルを開くことができません。", "注意事項", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    ' _MoveCancel is set whether or not the PDF opened, and no panel change
                    ' happens for this code.
                    MyBase._MoveCancel = True

                Case 41
                    '委任状へ
                    Dim inputControl As 申請書作成画面_委任状 = New 申請書作成画面_委任状(Me._申請書_確認申請書_工作物)
                    inputControl.Event_Preview = AddressOf Me.PreviewPage
                    ' The bulk-apply callback returns the other 築造主 list from the second page,
                    ' read at the moment it is called.
                    inputControl.Event_申請書の建築主等の内容を一括反映 = AddressOf Me.Event_申請書の建築主等の内容を一括反映
                    Dim formDairi As 入力フォーム_委任状 = inputControl.入力フォーム_委任状
                    ' Each copy callback reads the second page when the letter-of-attorney form
                    ' invokes it, so it sees the latest entries.
                    formDairi.Event_申請書の建築物等の名称の内容をコピー = AddressOf Me.Event_申請書の建築物等の名称の内容をコピー
                    formDairi.Event_申請書の地名地番の内容をコピー = AddressOf Me.Event_申請書の地名地番の内容をコピー
                    formDairi.Event_申請書の代理者の内容をコピー = AddressOf Me.Event_申請書の代理者の内容をコピー
                    formDairi.Event_申請書の建築主等の内容をコピー = AddressOf Me.Event_申請書の建築主等の内容をコピー
                    Me.InputPanelChange(inputControl)

                Case Else
                    ' Codes without a case only show a message naming the code.
                    MessageBox.Show(String.Format("{0}のキー設定Buttonが押下されました。", eventCode.ToString))
            End Select

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 主に、必須入力チェックでエラーとなるものを除いて、各項目の入力規則を満たしているかどうかチェックし、
    ''' 満たしていない場合にはエラーメッセージを表示します。
    ''' </summary>
    Protected Overrides Function 追加整合性チェック(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, createFlag As Boolean) As Boolean

        ' Missing filing dates and representative mismatches go to warnings. Only the phone-number
        ' format checks add errors.
        With Me._申請書_確認申請書_工作物

            With .確認申請書_工作物

                With .第一面

                    ' A missing filing date is only a warning and does not change the return
                    ' value.
                    If Not .申請日.HasValue Then
                        warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))
                    End If

                    With .計画変更
                        ' The representative check runs only when the stored 検査機関 equals the 当機関
                        ' enum value written as a decimal string ("D" format).
                        If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                            Dim kikan As New Entity.検査機関
                            ' When IsAlternated reports a mismatch for the issue date, the warning
                            ' quotes the name Get発行者名 gives for that date.
                            If kikan.IsAlternated(.確認済証交付年月日, .確認済証交付者_代表者名) Then
                                warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", "第一面/計画変更/確認済証交付者_代表者名", kikan.Get発行者名(.確認済証交付年月日)))
                            End If
                        End If
                    End With

                End With

                With .第二面
                    '電話番号
                    With .築造主
                        '海外の場合条件を変更
                        If .住所_都道府県 = "海外" AndAlso Not String.IsNullOrEmpty(.電話番号) Then
                            ' An overseas number may start with "+", one to three digits and a
                            ' hyphen, followed by up to 15 digits or hyphens. For example,
                            ' "+81-3-1234-5678" passes (prefix "+81-", then 11 characters), while
                            ' "+81 3-1234" fails because of the space.
                            If Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "確認申請書_工作物/第二面/築造主/電話番号"))
                            End If
                        ' A domestic number allows only digits and hyphens, up to 20 characters,
                        ' with no "+". For example, "03-1234-5678" passes and "+81-3-1234" fails.
                        ' An empty number skips both checks.
                        ElseIf .住所_都道府県 <> "海外" AndAlso Not String.IsNullOrEmpty(.電話番号) Then
                            If Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "確認申請書_工作物/第二面/築造主/電話番号"))
                            End If
                        End If
                    End With

                    'その他の築造主
                    Dim その他の築造主 As List(Of Entity.建築主_設置者_築造主) = .その他の築造主
                    ' Entries that are empty or have no 番号 are skipped, because 番号 appears in the
                    ' error path. An empty list checks nothing.
                    For Each 建築主 As Entity.建築主_設置者_築造主 In その他の築造主.Where(Function(p) Not p.IsEmpty AndAlso p.番号.HasValue)
                        '海外の場合条件を変更
                        If 建築主.住所_都道府県 = "海外" AndAlso Not String.IsNullOrEmpty(建築主.電話番号) Then
                            If Not System.Text.RegularExpressions.Regex.IsMatch(建築主.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "確認申請書_工作物/第二面/その他の築造主/築造主(" + 建築主.番号.Value.ToString + ")/電話番号"))
                            End If
                        ElseIf 建築主.住所_都道府県 <> "海外" AndAlso Not String.IsNullOrEmpty(建築主.電話番号) Then
                            If Not System.Text.RegularExpressions.Regex.IsMatch(建築主.電話番号, "^[0-9-]{0,20}$") Then
                                errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "確認申請書_工作物/第二面/その他の築造主/築造主(" + 建築主.番号.Value.ToString + ")/電話番号"))
                            End If
                        End If
                    Next

                End With

            End With

        End With

        ' The whole builder is tested, so errors the caller appended beforehand also make this
        ' return True. Warnings never affect the result.
        If String.IsNullOrEmpty(errorMessages.ToString()) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>申請書の建築物等の名称の内容をコピーします</summary>
    Private Function Event_申請書の建築物等の名称の内容をコピー() As String
        Return Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.備考.工作物の名称又は工事名
    End Function

    ''' <summary>申請書の地名地番の内容をコピーします</summary>
    Private Function Event_申請書の地名地番の内容をコピー() As String
        ' The four address parts are joined with no separator, in the order prefecture,
        ' city/county, ward/town/village, lot number.
        Return Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.敷地の位置.地名地番.都道府県 +
               Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.敷地の位置.地名地番.市区郡 +
               Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.敷地の位置.地名地番.区町村 +
               Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.敷地の位置.地名地番.番地
    End Function

    ''' <summary>申請書の代理者の内容をコピーします</summary>
    Private Function Event_申請書の代理者の内容をコピー() As Entity.代理者_設計者_工事監理者
        ' This returns the 代理者 object held on the second page.
        Return Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.代理者
    End Function

    ''' <summary>申請書の建築主等の内容をコピーします</summary>
    Private Function Event_申請書の建築主等の内容をコピー() As Entity.建築主_設置者_築造主
        ' This returns the main 築造主 held on the second page, not an entry from the other-築造主 list.
        Return Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.築造主
    End Function

    ''' <summary>申請書の建築主等の内容を一括反映します</summary>
    Private Function Event_申請書の建築主等の内容を一括反映() As System.Collections.Generic.List(Of Entity.建築主_設置者_築造主)
        Return Me._申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の築造主
    End Function

End Class
