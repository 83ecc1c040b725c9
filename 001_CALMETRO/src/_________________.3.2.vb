''' <summary>
''' A user control for editing the first page of a construction-work notice held inside a shared
''' building-confirmation-application entity. The constructor binds the entity, fills the date
''' control, the two text boxes and the four sub-forms from it, and gives each sub-form a copy
''' callback that builds a new object from the application's second page. GetValues writes the edits
''' back when the tab page is left and before a preview. Preview hands GetReport and the output kind
''' to whoever set Event_Preview, and that caller supplies the XML file path. Clearing replaces the
''' whole notice with a new one and reloads the controls.
''' </summary>
Public Class 申請書作成画面_建築工事届_第一面
    Inherits MasterControl

#Region "プロパティ"

    ''' <summary>申請書_確認申請書_建築物::Entityの取得・設定 </summary>
    Public Property 申請書_確認申請書_建築物 As CALMETRO.Entity.申請書_確認申請書_建築物

#End Region

#Region "イベント"

    'プレビューボタン
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)

#End Region

#Region "コンストラクタ"

    ' コンストラクタ 
    Public Sub New()
        ' Delegates with a new empty entity, so the control is always bound to an instance even
        ' when created without arguments.
        Me.New(New CALMETRO.Entity.申請書_確認申請書_建築物)
    End Sub


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal entity As CALMETRO.Entity.申請書_確認申請書_建築物)


        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        申請書_確認申請書_建築物 = entity

        ' Must follow the entity assignment because SetValues reads through it; an entity whose
        ' 建築工事届 or 第一面 is Nothing would throw here.
        SetValues()

        ' The sub-forms call these delegates to pull data on demand, so each copy reflects the
        ' second page as it is at that moment.
        Me.入力フォーム_建築工事届_建築主.Event_建築主の内容をコピー = AddressOf Event_建築主の内容をコピー

        ' The 工事施工者 sub-form gets three sources (施工者, 設計者, 代理者), and all three return the same
        ' entity type.
        Me.入力フォーム_建築工事届_工事施工者.Event_工事施工者の内容をコピー_工事施工者_設計者又は代理者 = AddressOf Event_工事施工者の内容をコピー_工事施工者
        Me.入力フォーム_建築工事届_工事施工者.Event_設計者の内容をコピー = AddressOf Event_設計者の内容をコピー
        Me.入力フォーム_建築工事届_工事施工者.Event_代理者の内容をコピー = AddressOf Event_代理者の内容をコピー

        Me.入力フォーム_建築工事届_工事監理者.Event_工事監理者の内容をコピー = AddressOf Event_工事監理者の内容をコピー

        ' Reads the same 第二面.工事施工者 as the 工事施工者 copy but fills a type whose office field is 営業所名
        ' rather than 営業所名_建築士事務所名.
        Me.入力フォーム_建築工事届_除却工事施工者.Event_工事施工者の内容をコピー_除却工事施工者 = AddressOf Event_工事施工者の内容をコピー_除却工事施工者

    End Sub

    Private Sub 申請書作成画面_建築工事届_第一面_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Starts input on the date text box.
        Me.ActiveControl = JapaneseCalendarControl_日付.CalendarJpTextBox

    End Sub

#End Region

#Region "データセット"

    ''' <summary>
    ''' Reads only 第一面, as the inverse of GetValues, except for 確認済証交付者, which GetValues writes and
    ''' this method never shows.
    ''' </summary>
    Private Sub SetValues()

        JapaneseCalendarControl_日付.SetValue(申請書_確認申請書_建築物.建築工事届.第一面.日付)
        TextBox_宛先_会社名.Text = 申請書_確認申請書_建築物.建築工事届.第一面.宛先_行政庁名
        TextBox_宛先_氏名.Text = 申請書_確認申請書_建築物.建築工事届.第一面.宛先_担当者名

        入力フォーム_建築工事届_建築主.SetValues_建築主等(申請書_確認申請書_建築物.建築工事届.第一面.建築主)
        入力フォーム_建築工事届_工事施工者.SetValues_建築主等(申請書_確認申請書_建築物.建築工事届.第一面.工事施工者_設計者又は代理者)
        入力フォーム_建築工事届_工事監理者.SetValues_建築主等(申請書_確認申請書_建築物.建築工事届.第一面.工事監理者)
        入力フォーム_建築工事届_除却工事施工者.SetValues_建築主等(申請書_確認申請書_建築物.建築工事届.第一面.除却工事施工者)

    End Sub

    ''' <summary>
    ''' The source uses 住所_* fields while the target uses 所在地_*, so the address parts are mapped one
    ''' by one.
    ''' </summary>
    Private Function Event_建築主の内容をコピー() As Entity.建築工事届_建築主

        Return New Entity.建築工事届_建築主 With {
            .会社名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.会社名,
            .氏名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.氏名,
            .郵便番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.郵便番号,
            .所在地_都道府県 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.住所_都道府県,
            .所在地_市区郡 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.住所_市区郡,
            .所在地_区町村 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.住所_区町村,
            .所在地_番地 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.住所_番地,
            .電話番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.電話番号
        }

    End Function

    ''' <summary>
    ''' The source's 営業所名_営業所名 goes into the combined 営業所名_建築士事務所名 field.
    ''' </summary>
    Private Function Event_工事施工者の内容をコピー_工事施工者() As Entity.建築工事届_工事施工者_設計者又は代理者

        Return New Entity.建築工事届_工事施工者_設計者又は代理者 With {
            .氏名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.氏名,
            .営業所名_建築士事務所名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.営業所名_営業所名,
            .郵便番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.郵便番号,
            .所在地_都道府県 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_都道府県,
            .所在地_市区郡 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_市区郡,
            .所在地_区町村 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_区町村,
            .所在地_番地 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_番地,
            .電話番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.電話番号
        }

    End Function

    ''' <summary>
    ''' The designer has no sales office, so the firm name comes from 建築士事務所名_事務所名.
    ''' </summary>
    Private Function Event_設計者の内容をコピー() As Entity.建築工事届_工事施工者_設計者又は代理者

        Return New Entity.建築工事届_工事施工者_設計者又は代理者 With {
            .氏名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.氏名,
            .営業所名_建築士事務所名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.建築士事務所名_事務所名,
            .郵便番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.郵便番号,
            .所在地_都道府県 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.所在地_都道府県,
            .所在地_市区郡 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.所在地_市区郡,
            .所在地_区町村 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.所在地_区町村,
            .所在地_番地 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.所在地_番地,
            .電話番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.電話番号
        }

    End Function

    ''' <summary>
    ''' This maps the same way as the designer copy, from 第二面.代理者.
    ''' </summary>
    Private Function Event_代理者の内容をコピー() As Entity.建築工事届_工事施工者_設計者又は代理者

        Return New Entity.建築工事届_工事施工者_設計者又は代理者 With {
            .氏名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.氏名,
            .営業所名_建築士事務所名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.建築士事務所名_事務所名,
            .郵便番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.郵便番号,
            .所在地_都道府県 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.所在地_都道府県,
            .所在地_市区郡 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.所在地_市区郡,
            .所在地_区町村 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.所在地_区町村,
            .所在地_番地 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.所在地_番地,
            .電話番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.電話番号
        }

    End Function

    Private Function Event_工事監理者の内容をコピー() As Entity.建築工事届_工事監理者

        Return New Entity.建築工事届_工事監理者 With {
            .氏名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.氏名,
            .営業所名_建築士事務所名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.建築士事務所名_事務所名,
            .郵便番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.郵便番号,
            .所在地_都道府県 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.所在地_都道府県,
            .所在地_市区郡 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.所在地_市区郡,
            .所在地_区町村 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.所在地_区町村,
            .所在地_番地 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.所在地_番地,
            .電話番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.電話番号
        }

    End Function

    ''' <summary>
    ''' This uses the same source fields as the 工事施工者 copy, with a different target type.
    ''' </summary>
    Private Function Event_工事施工者の内容をコピー_除却工事施工者() As Entity.建築工事届_除却工事施工者

        Return New Entity.建築工事届_除却工事施工者 With {
            .氏名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.氏名,
            .営業所名 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.営業所名_営業所名,
            .郵便番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.郵便番号,
            .所在地_都道府県 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_都道府県,
            .所在地_市区郡 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_市区郡,
            .所在地_区町村 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_区町村,
            .所在地_番地 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_番地,
            .電話番号 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.電話番号
        }

    End Function

    ''' <summary>
    ''' Each sub-form returns its own object, which replaces the one on 第一面 instead of being merged
    ''' into it.
    ''' </summary>
    Private Sub GetValues()

        申請書_確認申請書_建築物.建築工事届.第一面.日付 = JapaneseCalendarControl_日付.GetValue
        申請書_確認申請書_建築物.建築工事届.第一面.宛先_行政庁名 = TextBox_宛先_会社名.Text
        申請書_確認申請書_建築物.建築工事届.第一面.宛先_担当者名 = TextBox_宛先_氏名.Text

        申請書_確認申請書_建築物.建築工事届.第一面.建築主 = 入力フォーム_建築工事届_建築主.GetValues_建築主
        申請書_確認申請書_建築物.建築工事届.第一面.工事施工者_設計者又は代理者 = 入力フォーム_建築工事届_工事施工者.GetValues_工事施工者_設計者又は代理者
        申請書_確認申請書_建築物.建築工事届.第一面.工事監理者 = 入力フォーム_建築工事届_工事監理者.GetValues_工事監理者
        申請書_確認申請書_建築物.建築工事届.第一面.除却工事施工者 = 入力フォーム_建築工事届_除却工事施工者.GetValues_除却工事施工者
        申請書_確認申請書_建築物.建築工事届.第一面.建築確認.確認済証交付者 = AppSettings.UserConfig.Organization + "　" + AppSettings.UserConfig.Representative

    End Sub

#End Region

    Private Sub TabPage_第一面_Leave(sender As Object, e As EventArgs) Handles TabPage_第一面.Leave

        Try
            ' Saving on Leave keeps the entity current for anything that reads it after the user
            ' switches tabs.
            GetValues()

        Catch ex As Exception

            OnError(ex, True)

        End Try

    End Sub

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click

        Try

            ' Button2 (No) is the default, so pressing Enter does not clear the data.
            If MessageBox.Show("データをクリアします。よろしいですか？", "建築工事届", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                申請書_確認申請書_建築物.建築工事届 = New Entity.建築工事届()
                ' Only 建築工事届 is replaced, so the application's second page survives and the copy
                ' buttons still have data.
                SetValues()

                MessageBox.Show("クリアされました。", "建築工事届", MessageBoxButtons.OK, MessageBoxIcon.Information)

                JapaneseCalendarControl_日付.CalendarJpTextBox.Focus()
                ' Puts the caret at the start of the date box with no text selected.
                JapaneseCalendarControl_日付.CalendarJpTextBox.Select(0, 0)

            End If

        Catch ex As Exception

            OnError(ex, True)

        End Try

    End Sub

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try

            ' Flushes the controls into the entity first, so the preview uses what is on screen.
            GetValues()

            ' If no handler is set, the click only saves values.
            If Event_Preview IsNot Nothing Then
                Event_Preview.Invoke(AddressOf GetReport, GlobalConst.申請書出力種別.建築工事届)
            End If

        Catch ex As Exception

            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' Builds the document from the XML file at filePath, running the first-page report against the
    ''' //建築工事届/第一面 node.
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        Dim report As New GrapeCity.ActiveReports.Document.SectionDocument()

        Dim subReport = New Reports.建築工事届_第1面()
        subReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//建築工事届/第一面")
        subReport.Run()

        ' Pages are appended in order, so the notice page comes before any attachment.
        report.Pages.AddRange(subReport.Document.Pages)

        'その他の建築主
        If Me._申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.Count > 0 Then

            ' The other-owners attachment is added only when 第二面.その他の建築主 has at least one entry;
            ' with zero, the document has just the first-page report's pages. It reads one row per
            ' 建築主 node.
            Dim subReport_その他の建築主 = New Reports.確認申請書_建築物_別紙_他の建築主()
            subReport_その他の建築主.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/その他の建築主/建築主")
            subReport_その他の建築主.Run()

            report.Pages.AddRange(subReport_その他の建築主.Document.Pages)

        End If

        Return report

    End Function

End Class
