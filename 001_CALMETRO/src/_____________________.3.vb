''' <summary>
''' A Windows Forms screen for the second page of a building confirmation application for
''' structures, which edits an Entity.申請書_確認申請書_工作物 and previews it as a report. The constructor
''' takes the entity, wires delegates on the embedded input forms so they can switch tabs or copy
''' another party's data, and loads the entity into the controls through SetValues. Leaving a tab
''' writes that tab's controls back into 第二面, and the preview button first collects the main tab.
''' GetReport then builds the report from an XML file, adding extra sheets only when the in-memory
''' lists pass set counts.
''' </summary>
Public Class 申請書作成画面_確認申請書_工作物_第二面
    ''' <summary>
    ''' The shared model: SetValues reads from it, and the GetValues methods and Leave handlers
    ''' write into its 第二面.
    ''' </summary>
    Public Property 申請書_確認申請書_工作物 As Entity.申請書_確認申請書_工作物

    Public Sub New()
        Me.New(New Entity.申請書_確認申請書_工作物)
    End Sub
    Sub New(entity As Entity.申請書_確認申請書_工作物)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.申請書_確認申請書_工作物 = entity
        ' The change-summary field appears only for a plan-change application; for other types it
        ' stays hidden, though its text is still copied both ways.
        If 申請書_確認申請書_工作物.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            Label_変更概要.Visible = True
            TextBox_変更概要.Visible = True
            ' Sets the remarks box's padding as 6 left, 0 top, 3 right, 10 bottom, but only when
            ' the change-summary box is visible.
            TextBox_備考.Margin = New Padding(6, 0, 3, 10)
        End If

        入力フォーム_築造主.Event_他の建築主を入力 = New Action(AddressOf Event_他の築造主を入力)
        入力フォーム_設計者.Event_代理者の内容を設計者にコピー = New Func(Of Entity.代理者_設計者_工事監理者)(AddressOf Event_代理者の内容を設計者にコピー)
        入力フォーム_設計者.Event_その他の設計者を入力 = New Action(AddressOf Event_その他の設計者を入力)
        入力フォーム_工事施工者.Event_代理者の内容を工事施工者にコピー = New Func(Of Entity.代理者_設計者_工事監理者)(AddressOf Event_代理者の内容を工事施工者にコピー)
        入力フォーム_工事施工者.Event_設計者の内容を工事施工者にコピー = New Func(Of Entity.代理者_設計者_工事監理者)(AddressOf Event_設計者の内容を工事施工者にコピー)
        入力フォーム_工事施工者.Event_他の工事施工者を入力 = New Action(AddressOf Event_他の工事施工者を入力)
        入力フォーム_工作物の概要.Event_工作物の概要を入力 = New Action(AddressOf Event_工作物の概要を入力)
        入力フォーム_特定工程終了予定年月日.Event_他の特定工程を入力 = New Action(AddressOf Event_他の特定工程を入力)
        入力フォーム_特定工程終了予定年月日.OtherControl = 入力フォーム_他の特定工程
        入力フォーム_特定工程終了予定年月日.Event_特定工程有無チェック_CheckChanged = New Action(AddressOf Event_特定工程有無変更)

        入力フォーム_工事施工者.Label_工事施工者.Text = "　4．工事施工者"
        入力フォーム_設計者.Button_構造設備設計一級建築士である旨の表示をした者を入力.Visible = False

        ' Both prefecture combos are filled from the same list, which lets the copy button below
        ' move the selection by SelectedIndex.
        ComboBox_敷地の位置_地名地番_都道府県.SetListItems("都道府県")
        ComboBox_敷地の位置_住居表示_都道府県.SetListItems("都道府県")

        ' Each address-search button is linked to its own postal code box, prefecture combo and
        ' two text boxes, one set for the lot-number address and one for the residential address.
        Button_敷地の位置_地名地番_住所検索.LinkPostTextBox = TextBox_敷地の位置_地名地番_郵便番号
        Button_敷地の位置_地名地番_住所検索.LinkComboBox = ComboBox_敷地の位置_地名地番_都道府県
        Button_敷地の位置_地名地番_住所検索.LinkTextBox2 = TextBox_敷地の位置_地名地番_市区郡
        Button_敷地の位置_地名地番_住所検索.LinkTextBox3 = TextBox_敷地の位置_地名地番_区町村
        Button_敷地の位置_住居表示_住所検索.LinkPostTextBox = TextBox_敷地の位置_住居表示_郵便番号
        Button_敷地の位置_住居表示_住所検索.LinkComboBox = ComboBox_敷地の位置_住居表示_都道府県
        Button_敷地の位置_住居表示_住所検索.LinkTextBox2 = TextBox_敷地の位置_住居表示_市区郡
        Button_敷地の位置_住居表示_住所検索.LinkTextBox3 = TextBox_敷地の位置_住居表示_区町村
        ' Loads the entity into every control; the three copy-from-representative delegates below
        ' are wired only after this.
        SetValues()

        入力フォーム_他の築造主.Event_代表となる建築主の内容をコピー = New Func(Of Entity.建築主_設置者_築造主)(AddressOf Event_代表となる築造主の内容をコピー)
        入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = New Func(Of Entity.代理者_設計者_工事監理者)(AddressOf Event_代表となる設計者の内容をコピー)
        入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = New Func(Of Entity.工事施工者)(AddressOf Event_代表となる工事施工者の内容をコピー)

    End Sub

    ''' <summary>
    ''' Puts the cursor on the builder's company furigana box when the screen opens; any error goes
    ''' to OnError.
    ''' </summary>
    Private Sub 申請書作成画面_確認申請書_工作物_第二面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ActiveControl = 入力フォーム_築造主.TextBox_会社名フリガナ

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    ''' <summary>
    ''' Lets the user choose which structure outline becomes the main one, via a copy dialog over
    ''' the main outline and the other outlines.
    ''' </summary>
    Private Sub CopyOutlineButton_Click(sender As System.Object, e As System.EventArgs) Handles CopyOutlineButton.Click
        ' The other-outline grid is saved into the entity first, so the dialog works on what is on
        ' screen now rather than on the last tab change.
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の工作物の概要 = 入力フォーム_他の工作物の概要.GetValues()

            Dim cpyDlg As New コピーダイアログ(Of Entity.工作物の概要)(
                                                    申請書_確認申請書_工作物.確認申請書_工作物.第二面.工作物の概要 _
                                                    , 申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の工作物の概要 _
                                                    , "工作物の概要")

            cpyDlg.ShowDialog()

            ' Only a confirmed copy replaces the main outline, refreshes its form and resets the
            ' other-outline form; a cancel changes nothing.
            If cpyDlg.NoticeCopy = True Then
                申請書_確認申請書_工作物.確認申請書_工作物.第二面.工作物の概要 = cpyDlg.MainEntity
                入力フォーム_工作物の概要.SetValues(cpyDlg.MainEntity)
                入力フォーム_他の工作物の概要.ResetControls()
            End If
            ' The dialog is disposed on both paths, but not when an exception skips to the Catch.
            cpyDlg.Dispose()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    ''' <summary>
    ''' Copies the lot-number address into the residential address: prefecture, city and town only,
    ''' leaving postal code and street number as they were.
    ''' </summary>
    Private Sub Button_地名地番の内容を住居表示にコピー_Click(sender As System.Object, e As System.EventArgs) Handles Button_地名地番の内容を住居表示にコピー.Click
        Try
            ComboBox_敷地の位置_住居表示_都道府県.SelectedIndex = ComboBox_敷地の位置_地名地番_都道府県.SelectedIndex
            TextBox_敷地の位置_住居表示_市区郡.Text = TextBox_敷地の位置_地名地番_市区郡.Text
            TextBox_敷地の位置_住居表示_区町村.Text = TextBox_敷地の位置_地名地番_区町村.Text

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' Runs when the specified-process yes/no choice changes, and decides whether both process
    ''' grids stay enabled.
    ''' </summary>
    Private Sub Event_特定工程有無変更()
        Try
            Dim list As New List(Of Entity.特定工程工事終了予定年月日)
            Dim valuesList = 入力フォーム_特定工程終了予定年月日.GetValuesList(list)
            ' Existing data means any non-empty row in the main grid or, on the next line, more
            ' than two rows from the other-process form. For example, three rows there count as
            ' data even if the main grid is empty.
            Dim isExist = (From x As Entity.特定工程工事終了予定年月日 In valuesList
                           Where Not x.IsEmpty).Any
            isExist = isExist OrElse 入力フォーム_他の特定工程.GetValuesList(list).Count > 2

            Dim isEnable As Boolean = True
            ' When "none" is chosen and data exists, the user must confirm before the grids are
            ' disabled. Answering No calls RecoveryConstuructionCheck and leaves the grids
            ' enabled. With no data, the grids are disabled without asking. When "none" is not
            ' chosen, the grids stay enabled.
            If 入力フォーム_特定工程終了予定年月日.RadioButton_特定工程工事終了予定年月日チェック_無.Checked = True Then
                If isExist = True Then
                    If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        isEnable = False
                    Else
                        入力フォーム_特定工程終了予定年月日.RecoveryConstuructionCheck()
                    End If
                Else
                    isEnable = False
                End If
            End If

            入力フォーム_特定工程終了予定年月日.DataGridViewEnabledChange(isEnable)
            入力フォーム_他の特定工程.DataGridViewEnabledChange(isEnable)

            申請書_確認申請書_工作物.確認申請書_工作物.第二面.特定工程工事終了予定年月日 = 入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_工作物.確認申請書_工作物.第二面.特定工程工事終了予定年月日)

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' Called by the embedded forms' buttons to bring the matching detail tab to the front.
    ''' </summary>
    Private Sub Event_他の築造主を入力()
        TabControl.SelectTab(TabPage_他の築造主)
    End Sub
    Private Sub Event_その他の設計者を入力()
        TabControl.SelectTab(TabPage_その他の設計者)
    End Sub
    Private Sub Event_他の工事施工者を入力()
        TabControl.SelectTab(TabPage_他の工事施工者)
    End Sub
    Private Sub Event_工作物の概要を入力()
        TabControl.SelectTab(TabPage_工作物の概要)
    End Sub
    Private Sub Event_他の特定工程を入力()
        TabControl.SelectTab(TabPage_他の特定工程)
    End Sub
    ''' <summary>
    ''' These functions give the embedded forms the current contents of another form, so one party's
    ''' entries can be copied into another. Each reads the controls at call time, not the saved
    ''' entity.
    ''' </summary>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues
    End Function
    Private Function Event_代表となる築造主の内容をコピー() As Entity.建築主_設置者_築造主
        Return 入力フォーム_築造主.GetValues
    End Function
    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues
    End Function
    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        Return 入力フォーム_工事施工者.GetValues
    End Function

    Private Function Event_代理者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues
    End Function
    Private Function Event_設計者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues
    End Function

#Region "GetValues"
    ''' <summary>
    ''' Leaving a tab writes its controls into 第二面. This is the only automatic sync, so any edit
    ''' made without leaving a tab is saved only where preview calls the main-tab collection itself.
    ''' </summary>
    Private Sub TabPage_築造主等の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_築造主等の概要.Leave
        Try
            GetValues_築造主等の概要()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    Private Sub TabPage_他の築造主_Leave(sender As Object, e As EventArgs) Handles TabPage_他の築造主.Leave
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の築造主 = 入力フォーム_他の築造主.GetValues()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    Private Sub TabPage_その他の設計者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の設計者.Leave
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の設計者 = 入力フォーム_その他の設計者.GetValues()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    Private Sub TabPage_他の工事施工者_Leave(sender As Object, e As EventArgs) Handles TabPage_他の工事施工者.Leave
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の工事施工者 = 入力フォーム_他の工事施工者.GetValues()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    Private Sub TabPage_工作物の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_工作物の概要.Leave
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の工作物の概要 = 入力フォーム_他の工作物の概要.GetValues()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub
    ''' <summary>
    ''' Passes the entity's process list to the form. No result is assigned back here.
    ''' </summary>
    Private Sub TabPage_他の特定工程_Leave(sender As Object, e As EventArgs) Handles TabPage_他の特定工程.Leave
        Try
            入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_工作物.確認申請書_工作物.第二面.特定工程工事終了予定年月日)

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' Gathers every main-tab control into 第二面: parties, site address, outline, start and finish
    ''' dates, process settings and remarks.
    ''' </summary>
    Private Sub GetValues_築造主等の概要()
        With 申請書_確認申請書_工作物.確認申請書_工作物.第二面
            .築造主 = 入力フォーム_築造主.GetValues()
            .代理者 = 入力フォーム_代理者.GetValues()
            .設計者 = 入力フォーム_設計者.GetValues()
            .工事施工者 = 入力フォーム_工事施工者.GetValues()
            .敷地の位置 = GetValues_敷地の位置()
            .工作物の概要 = 入力フォーム_工作物の概要.GetValues()

            .工事着手予定年月日 = JapaneseCalendarControl_工事着手予定年月日.GetValue()
            .工事完了予定年月日 = JapaneseCalendarControl_工事完了予定年月日.GetValue()

            .特定工程マスタの内容を表示 = 入力フォーム_特定工程終了予定年月日.GetIsUseMaster()
            .特定工程マスタグループ = 入力フォーム_特定工程終了予定年月日.Get特定工程マスタグループ()
            .特定工程工事終了予定年月日チェック = 入力フォーム_特定工程終了予定年月日.GetCheck()
            ' The existing list is handed to the form and the returned list replaces it. SetValues
            ' shows this same list in both process forms.
            .特定工程工事終了予定年月日 = 入力フォーム_特定工程終了予定年月日.GetValuesList(.特定工程工事終了予定年月日)
            .備考.工作物の名称又は工事名 = TextBox_工作物の名称又は工事名.Text
            .備考.備考 = TextBox_備考.Text
            .備考.変更概要 = TextBox_変更概要.Text
        End With
    End Sub

    ''' <summary>
    ''' Builds a new site-address entity from the controls each time, and stores the prefecture as
    ''' the combo's text.
    ''' </summary>
    Private Function GetValues_敷地の位置() As Entity.確認申請書_工作物_第二面_敷地の位置
        Dim entity = New Entity.確認申請書_工作物_第二面_敷地の位置

        With entity.地名地番
            .郵便番号 = TextBox_敷地の位置_地名地番_郵便番号.Text
            .都道府県 = ComboBox_敷地の位置_地名地番_都道府県.Text
            .市区郡 = TextBox_敷地の位置_地名地番_市区郡.Text
            .区町村 = TextBox_敷地の位置_地名地番_区町村.Text
            .番地 = TextBox_敷地の位置_地名地番_番地.Text
        End With

        With entity.住居表示
            .郵便番号 = TextBox_敷地の位置_住居表示_郵便番号.Text
            .都道府県 = ComboBox_敷地の位置_住居表示_都道府県.Text
            .市区郡 = TextBox_敷地の位置_住居表示_市区郡.Text
            .区町村 = TextBox_敷地の位置_住居表示_区町村.Text
            .番地 = TextBox_敷地の位置_住居表示_番地.Text
        End With

        Return entity
    End Function

#End Region

#Region "SetValues"
    ''' <summary>
    ''' Copies 第二面 into every control, in the reverse direction of GetValues_築造主等の概要, and also fills
    ''' the four detail tabs.
    ''' </summary>
    Private Sub SetValues()
        With 申請書_確認申請書_工作物.確認申請書_工作物.第二面
            入力フォーム_築造主.SetValues(.築造主)
            入力フォーム_代理者.SetValues(.代理者)
            入力フォーム_設計者.SetValues(.設計者)
            入力フォーム_工事施工者.SetValues(.工事施工者)
            SetValues_敷地の位置(.敷地の位置)
            入力フォーム_工作物の概要.SetValues(.工作物の概要)

            JapaneseCalendarControl_工事着手予定年月日.SetValue(.工事着手予定年月日)
            JapaneseCalendarControl_工事完了予定年月日.SetValue(.工事完了予定年月日)

            入力フォーム_特定工程終了予定年月日.SetCheck(.特定工程工事終了予定年月日チェック)
            入力フォーム_特定工程終了予定年月日.SetValues(.特定工程工事終了予定年月日)
            入力フォーム_特定工程終了予定年月日.SetIsUseMaster(.特定工程マスタの内容を表示)
            入力フォーム_特定工程終了予定年月日.Set特定工程マスタグループ(.特定工程マスタグループ)

            TextBox_工作物の名称又は工事名.Text = .備考.工作物の名称又は工事名
            TextBox_備考.Text = .備考.備考
            TextBox_変更概要.Text = .備考.変更概要

            入力フォーム_他の築造主.SetValues(.その他の築造主)
            入力フォーム_その他の設計者.SetValues(.その他の設計者)
            入力フォーム_他の工事施工者.SetValues(.その他の工事施工者)
            入力フォーム_他の工作物の概要.SetValues(.その他の工作物の概要)

            入力フォーム_他の特定工程.SetValues(.特定工程工事終了予定年月日)
        End With
    End Sub

    ''' <summary>
    ''' Fills both address groups, writing the prefecture as combo text rather than as an index.
    ''' </summary>
    Private Sub SetValues_敷地の位置(entity As Entity.確認申請書_工作物_第二面_敷地の位置)
        With entity.地名地番
            TextBox_敷地の位置_地名地番_郵便番号.Text = .郵便番号
            ComboBox_敷地の位置_地名地番_都道府県.Text = .都道府県
            TextBox_敷地の位置_地名地番_市区郡.Text = .市区郡
            TextBox_敷地の位置_地名地番_区町村.Text = .区町村
            TextBox_敷地の位置_地名地番_番地.Text = .番地
        End With

        With entity.住居表示
            TextBox_敷地の位置_住居表示_郵便番号.Text = .郵便番号
            ComboBox_敷地の位置_住居表示_都道府県.Text = .都道府県
            TextBox_敷地の位置_住居表示_市区郡.Text = .市区郡
            TextBox_敷地の位置_住居表示_区町村.Text = .区町村
            TextBox_敷地の位置_住居表示_番地.Text = .番地
        End With
    End Sub
#End Region

#Region "Preview"

    ''' <summary>
    ''' Set by the host. It is given GetReport as a factory that takes a file path, along with the
    ''' output type. When it is not set, preview does nothing.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)
    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            ' The main tab is collected first, so the preview and GetReport's count checks match
            ' what is on screen.
            Call GetValues_築造主等の概要()

            ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
            If Event_Preview IsNot Nothing Then Event_Preview.Invoke(AddressOf GetReport, If(申請書_確認申請書_工作物.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' Builds the page-two report from the XML file at filePath, then appends optional sheets in a
    ''' fixed order.
    ''' </summary>
    Friend Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim report As New GrapeCity.ActiveReports.Document.SectionDocument

        Dim S2Report As New Reports.確認申請書_工作物_第2面
        ' The XPath selects the 第二面 element, so the file must be saved with the 確認申請書_工作物 root.
        S2Report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第二面")
        S2Report.Run()
        report.Pages.AddRange(S2Report.Document.Pages)

        ' Counts are read from the in-memory entity while the data comes from the file, so both
        ' must describe the same state.
        If 申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の工作物の概要.Count > 0 Then
            Dim ORReport As New Reports.確認申請書_工作物_第2面_追加
            ORReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第二面/その他の工作物の概要/工作物の概要")
            ORReport.Run()
            report.Pages.AddRange(ORReport.Document.Pages)
        End If

        If 申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の築造主.Count > 0 Then
            Dim ONReport As New Reports.確認申請書_工作物_別紙_他の築造主
            ONReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第二面/その他の築造主/築造主")
            ONReport.Run()
            report.Pages.AddRange(ONReport.Document.Pages)
        End If

        ' Designers need a sheet only above three. For example, three other designers add no pages
        ' and four do.
        If 申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の設計者.Count > 3 Then
            Dim OSReport As New Reports.確認申請書_工作物_別紙_その他の設計者
            OSReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第二面/その他の設計者/設計者")
            OSReport.Run()
            report.Pages.AddRange(OSReport.Document.Pages)
        End If

        If 申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の工事施工者.Count > 0 Then
            Dim OKReport As New Reports.確認申請書_工作物_別紙_他の工事施工者
            OKReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第二面/その他の工事施工者/工事施工者")
            OKReport.Run()
            report.Pages.AddRange(OKReport.Document.Pages)
        End If

        ' The process sheet needs the check value "1" and more than two rows. For example, checked
        ' with three rows adds the sheet, while checked with two does not.
        If 申請書_確認申請書_工作物.確認申請書_工作物.第二面.特定工程工事終了予定年月日チェック = "1" AndAlso 申請書_確認申請書_工作物.確認申請書_工作物.第二面.特定工程工事終了予定年月日.Count > 2 Then
            Dim TKReport As New Reports.確認申請書_工作物_別紙_特定工程工事終了予定年月日
            TKReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第二面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
            TKReport.Run()
            report.Pages.AddRange(TKReport.Document.Pages)
        End If


        ' A plain SectionDocument holding the combined pages from all reports that ran.
        Return report
    End Function
#End Region

End Class
