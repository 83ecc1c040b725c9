' Drives the input screens for one kind of application form. It builds a side menu whose buttons
' carry numeric event codes. Each code either swaps a child input panel into the shared input area
' or opens a guidance PDF. Every panel is built from the single document entity held in the field
' below. The delegation panel also gets callbacks that read values from the second page. Before
' saving, an extra consistency check adds warnings for the first page and phone-format errors for
' the owners on the second page.
Imports CALMETRO.Entity

Public Partial Class 申請書作成画面_確認申請書_工作物2
    Inherits CALMETRO.RequestInputControl

    ''' <summary>
    ''' Document entity that every child panel and every copy callback here is built from or reads.
    ''' </summary>
    Private _申請書_確認申請書_工作物2 As 申請書_確認申請書_工作物2

    Public Sub New()
        ' Supplies a fresh basic-info entity so the document always has one attached.
        Me.New(New 申請書_基本情報())
    End Sub


    Public Sub New(ByVal entity As 申請書_基本情報)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        'メインのフォームデータ
        _申請書_確認申請書_工作物2 = New 申請書_確認申請書_工作物2()
        ' Basic info is attached before InitializeEntity so the base control receives the
        ' completed document.
        _申請書_確認申請書_工作物2.基本情報 = entity
        InitializeEntity(_申請書_確認申請書_工作物2)
    End Sub

    Private Sub 申請書作成画面_確認申請書_工作物2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'メニューバー追加
            Dim T As String = " " & GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value) & Environment.NewLine & _
            String.Format("（{0}）", GlobalConst.Get区分名(申請書.基本情報.区分.Value))
            ' The title shows the application kind name, then the 区分 name in full-width
            ' parentheses on a second line.
            AddMenuTitleLabel(T)

            ' These numbers come back as eventCode in GridMenuButton_Click: 1x for the application
            ' pages, 2x for the construction summary and 4x for the delegation form.
            AddMenuInputButton("第一面", 11)
            AddMenuInputButton("第二面", 12)
            AddMenuInputButton("注意事項", 13)

            AddMenuTitleLabel(" 築造計画概要書")
            AddMenuInputButton("見取図・配置図", 21)

            AddMenuTitleLabel(" 委任状")
            AddMenuInputButton("委任状", 41)

            MenuActiveControl(2)

            ' The form opens on the second page rather than the first.
            Dim p = New 申請書作成画面_確認申請書_工作物2_第二面(Me._申請書_確認申請書_工作物2)
            ' Every panel is wired to this form's PreviewPage, so previews from any panel go
            ' through here.
            p.Event_Preview = AddressOf Me.PreviewPage


            InputPanelChange(p)

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンが押された場合
    ''' </summary>
    ''' <param name="eventCode"></param>
    ''' <remarks></remarks>
    Public Overrides Sub GridMenuButton_Click(ByVal eventCode As Integer)
        Try
            ' The base handler runs before the matching panel is chosen.
            MyBase.GridMenuButton_Click(eventCode)

            ''子画面の表示のメソッド
            Select Case eventCode
                Case 11
                    Dim p = New 申請書作成画面_確認申請書_工作物2_第一面(Me._申請書_確認申請書_工作物2)
                    p.Event_Preview = AddressOf Me.PreviewPage
                    InputPanelChange(p)

                Case 12
                    Dim p = New 申請書作成画面_確認申請書_工作物2_第二面(Me._申請書_確認申請書_工作物2)
                    p.Event_Preview = AddressOf Me.PreviewPage
                    InputPanelChange(p)


                Case 13
                    ' Code 13 opens a PDF from the attachment folder with the system's default
                    ' handler. If that fails, only a warning box is shown.
                    Dim filePath As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), "確認申請書_工作物2_注意事項.pdf")
                    Try
                        System.Diagnostics.Process.Start(filePath)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    ' Set on both outcomes; this case never calls InputPanelChange.
                    _MoveCancel = True

                Case 21
                    ' Only the sketch/site-plan part of the summary is passed, tagged with the
                    ' summary output kind, and Nothing is passed as the third argument.
                    Dim p = New 申請書作成画面_見取図_配置図(Me._申請書_確認申請書_工作物2.築造計画概要書.見取図_配置図, Global.CALMETRO.GlobalConst.申請書出力種別.築造計画概要書, Nothing)
                    p.Event_Preview = AddressOf Me.PreviewPage
                    InputPanelChange(p)

                Case 41
                    Dim p As New 申請書作成画面_委任状(Me._申請書_確認申請書_工作物2)

                    p.Event_Preview = AddressOf Me.PreviewPage

                    ' Bulk reflect hands the delegation panel the whole list of other owners.
                    p.Event_申請書の建築主等の内容を一括反映 = AddressOf Event_申請書の建築主等の内容を一括反映

                    ' These callbacks let the inner delegation form pull values from the second
                    ' page on demand.
                    With p.入力フォーム_委任状()

                        .Event_申請書の建築物等の名称の内容をコピー = AddressOf Event_申請書の建築物等の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主等の内容をコピー = AddressOf Event_申請書の建築主等の内容をコピー

                    End With

                    InputPanelChange(p)

                Case Else
                    ' An unassigned code, such as 30, shows a message naming the code.
                    MessageBox.Show(String.Format("{0}のキー設定Buttonが押下されました。", eventCode.ToString))

            End Select
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    Private Function Event_申請書の建築物等の名称の内容をコピー() As String

        Return Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.備考.工作物の名称又は工事名

    End Function

    Private Function Event_申請書の地名地番の内容をコピー() As String

        ' The four parts are joined with no separator. A part that is Nothing contributes an empty
        ' string under &.
        Return Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.敷地の位置.地名地番.都道府県 & _
                Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.敷地の位置.地名地番.市区郡 & _
                Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.敷地の位置.地名地番.区町村 & _
                Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.敷地の位置.地名地番.番地

        ''↑　委任状での「住居表示」の位置に、申請書の「地名地番」を転載

    End Function


    Private Function Event_申請書の代理者の内容をコピー() As 代理者_設計者_工事監理者

        Return Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.代理者

    End Function

    Private Function Event_申請書の建築主等の内容をコピー() As 建築主_設置者_築造主

        Return Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.築造主

    End Function

    Private Function Event_申請書の建築主等の内容を一括反映() As List(Of 建築主_設置者_築造主)

        Return Me._申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の築造主

    End Function

    Protected Overrides Function 追加整合性チェック(ByVal errorMessages As System.Text.StringBuilder, ByVal warningMessages As System.Text.StringBuilder, ByVal createFlag As Boolean) As Boolean

        With Me._申請書_確認申請書_工作物2.確認申請書_工作物2
            With .第一面
                '申請日
                If Not .申請日.HasValue Then
                    warningMessages.AppendLine(String.Format("{0}が入力されていません。", ("第一面/申請日")))
                End If

                '''計画変更
                'エラーチェック
                With .計画変更
                    ' The string field is compared with the enum's decimal text, so the
                    ' representative check runs only for the 当機関 agency.
                    If .検査機関 = Global.CALMETRO.GlobalConst.検査機関.当機関.ToString("D") Then

                        Dim k = New Entity.検査機関

                        If k.IsAlternated(.確認済証交付年月日, .確認済証交付者_代表者名) Then
                            warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", ("第一面/計画変更/確認済証交付者_代表者名"), k.Get発行者名(.確認済証交付年月日)))
                        End If

                    End If

                End With

            End With

            With .第二面
                '電話番号の簡易チェック
                With .築造主
                    '海外の場合は+XX-XX-XXXX-XXXXの形式でチェックする
                    If (.住所_都道府県 = "海外") AndAlso Not String.IsNullOrEmpty(.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                        ' The overseas pattern allows an optional "+", one to three digits and a
                        ' hyphen, then up to 15 digits or hyphens. For example, "+81-3-1234-5678"
                        ' matches. The domestic pattern allows only up to 20 digits or hyphens, so
                        ' a leading "+" fails. An empty number is never checked.
                        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", ("確認申請書_工作物2/第二面/築造主/電話番号")))
                    ElseIf (.住所_都道府県 <> "海外") AndAlso Not String.IsNullOrEmpty(.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", ("確認申請書_工作物2/第二面/築造主/電話番号")))
                    End If
                End With

                '拡張可能データの電話番号の簡易チェック
                For Each 築造主 In .その他の築造主.Where(Function(p) Not p.IsEmpty() AndAlso p.番号.HasValue)
                    ' Only entries that are not empty and have a number are checked. That number
                    ' appears in the message path, for example 築造主(2).
                    If (築造主.住所_都道府県 = "海外") AndAlso Not String.IsNullOrEmpty(築造主.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(築造主.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", ("確認申請書_工作物2/第二面/その他の築造主/築造主(" & 築造主.番号.Value.ToString() & ")/電話番号")))
                    ElseIf (築造主.住所_都道府県 <> "海外") AndAlso Not String.IsNullOrEmpty(築造主.電話番号) AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(築造主.電話番号, "^[0-9-]{0,20}$") Then
                        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", ("確認申請書_工作物2/第二面/その他の築造主/築造主(" & 築造主.番号.Value.ToString() & ")/電話番号")))
                    End If
                Next
            End With
        End With

        ' Returns True when the error builder holds any text, including text added before this
        ' method ran. Warnings alone leave the result False.
        If String.IsNullOrEmpty(errorMessages.ToString()) Then
            Return False
        Else
            Return True
        End If

    End Function

End Class
