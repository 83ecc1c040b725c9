' A form for editing the first page of a building confirmation application: it holds one
' application entity, fills the cover and other-applicant input forms from it, and writes their
' values back when a tab is left or preview is pressed. Preview first refreshes the entity, then
' passes GetReport and an output kind to the caller's Event_Preview delegate. GetReport picks a
' SectionReport by application category and type and runs it against an XML file.
Imports CALMETRO.Reports.Parts
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Data

Public Class 申請書作成画面_確認申請書_建築物_第一面

    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

    ''' <summary>
    ''' Set by the caller; when it is Nothing the preview button only refreshes the entity and shows
    ''' nothing.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument), GlobalConst.申請書出力種別)

#Region "コンストラクタ"
    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Chains to the entity constructor with an empty entity so both paths do the same setup.
        Me.New(New Entity.申請書_確認申請書_建築物)
    End Sub

    ''' <summary>
    ''' 申請書を指定するコンストラクタ
    ''' </summary>
    ''' <param name="entity">申請書情報</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal entity As Entity.申請書_確認申請書_建築物)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The forms and handlers below read and replace parts of this object, so it must be
        ' assigned before SetValues runs.
        Me.申請書_確認申請書_建築物 = entity

        ' The applicant sub-form raises these callbacks; without the assignments its two buttons
        ' do nothing here.
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

        '申請書データを表示に反映
        Me.入力フォーム_表紙.SetValues(Me.申請書_確認申請書_建築物, Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面)

        ' The other-applicants form gets the whole entity before its list is loaded.
        Me.入力フォーム_その他の申請者.申請書 = Me.申請書_確認申請書_建築物
        Me.入力フォーム_その他の申請者.SetValues(Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面.その他の申請者)

        ' Only category 2 relabels the tab and form; any other value keeps the designer text.
        If Me.申請書_確認申請書_建築物.基本情報.申請区分 = 2 Then '申請区分： 1：確認申請 2：通知
            Me.TabPage_その他の申請者.Text = "その他の通知者官職"
            Me.入力フォーム_その他の申請者.FormName = "その他の通知者官職"
        End If

    End Sub

#End Region


    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub 申請書作成画面_確認申請書_建築物_第一面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'テキストボックスへのカーソルのフォーカス設定
            Me.ActiveControl = Me.入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 建築主と同じボタンが押された処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_建築主の内容を一括反映()
        '申請者の値を取得
        Dim 申請者 As New Entity.申請者
        申請者.会社名 = Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.会社名
        申請者.氏名 = Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.氏名

        ' Replaces the applicant with a new object holding only the company and name copied from
        ' the builder on page two.
        Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面.申請者 = 申請者
        Me.入力フォーム_表紙.入力フォーム_申請者.SetValues(申請者)

        'その他の申請者を構成する建築主と築造主の情報も反映しておく
        Dim その他の申請者の一覧 As New List(Of Entity.申請者)
        Dim 番号 As Integer = 1
        ' Keeps builders numbered 2 to 6 in list order and renumbers them from 1; for numbers 2, 4
        ' and 7, the first two become 1 and 2 and 7 is dropped. Entries without a number are
        ' skipped.
        For Each その他の申請者 In Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value >= 2 AndAlso p.番号.Value <= 6)
            Dim その他の申請者entity As New Entity.申請者
            その他の申請者entity.番号 = 番号
            その他の申請者entity.会社名 = その他の申請者.会社名
            その他の申請者entity.氏名 = その他の申請者.氏名
            その他の申請者の一覧.Add(その他の申請者entity)
            番号 += 1
        Next

        ' The whole list is replaced, so other applicants entered earlier are lost.
        Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面.その他の申請者 = その他の申請者の一覧
        Me.入力フォーム_その他の申請者.SetValues(その他の申請者の一覧)
        Me.入力フォーム_その他の申請者.ResetControls()

    End Sub


    ''' <summary>
    ''' その他の申請者の入力が押された処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_その他の申請者を入力()

        Me.TabControl.SelectTab("TabPage_その他の申請者")

    End Sub

    Private Sub TabPage_表紙_Leave(sender As Object, e As EventArgs) Handles TabPage_表紙.Leave
        Try

            ' The cover form's result replaces the page object, so the list is set again on the
            ' next line and the other-applicants form's values win.
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面 = Me.入力フォーム_表紙.GetValues()
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()

        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の申請者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の申請者.Leave
        Try

            Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()

        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' プレビューボタン押された処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try

            '申請書データを更新
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面 = Me.入力フォーム_表紙.GetValues()
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()


            ' Output kind is 確認申請書 only when the type equals 確認申請書; any other type maps to
            ' 計画変更確認申請書, and GetReport makes the notification split.
            If Event_Preview IsNot Nothing Then
                '呼び出し元のプレビュー処理をよぶ
                Event_Preview.Invoke(AddressOf GetReport, If(Me._申請書_確認申請書_建築物.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
            End If


        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 指定されたファイルから帳票を作成する
    ''' </summary>
    ''' <param name="filePath">申請書xmlファイルパス</param>
    ''' <remarks>申請書作成画面がプレビューを作成する場合、この関数を呼び出してください。</remarks>
    Private Function GetReport(ByVal filePath As String) As SectionDocument

        ' Called through the delegate with the path of the saved application XML.
        Dim 申請区分 = _申請書_確認申請書_建築物.基本情報.申請区分
        Dim 申請書種別 = _申請書_確認申請書_建築物.基本情報.申請書種別
        Dim doc As New SectionDocument
        Dim rpt As SectionReport = Nothing

        '申請区分(1:確認申請 2:通知)
        Select Case 申請区分
            ' Only categories 1 and 2 with types 1 or 4 assign a report here.
            Case 1
                Select Case 申請書種別
                    Case 1 '確認申請　新築
                        rpt = New Reports.確認申請書_建築物_第1面()
                    Case 4 '計画変更申請等
                        rpt = New Reports.計画変更確認申請書_建築物_第1面()
                End Select
            Case 2
                Select Case 申請書種別
                    Case 1 '計画通知　新築
                        rpt = New Reports.計画通知書_建築物_第1面()
                    Case 4 '計画変更等
                        rpt = New Reports.計画変更通知書_建築物_第1面()
                End Select
        End Select

        ' The XPath binds the report to the first-page node of the file.
        rpt.DataSource = New XMLDataSource(filePath, "//確認申請書_建築物/第一面")
        '処理を進める。
        rpt.Run()
        ' The run report's pages are copied into a new document that is returned.
        doc.Pages.AddRange(rpt.Document.Pages)

        Return doc

    End Function

#Region "イベント"

#End Region

    ''' <summary>
    ''' クリアボタン押された処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            '入力された値をクリアする
            Me.入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

End Class
