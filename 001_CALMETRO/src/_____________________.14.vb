''' <summary>
''' Edits the first page of an elevator confirmation application, keeping one application entity
''' that fills the cover form and the other-applicants form when the screen is built. Form values
''' are written back into the entity's 第一面 whenever a tab is left or preview is pressed. Preview
''' hands GetReport and an output kind to the host's Event_Preview callback, which later calls
''' GetReport with a file path to render the page. The applicant sub-form calls back here to copy
''' installers from 第二面 or to switch to the other-applicants tab.
''' </summary>
Public Class 申請書作成画面_確認申請書_昇降機_第一面
    Inherits MasterControl

#Region "Fields&Properties"
    ''' <summary>
    ''' Assigned by the host; when it is Nothing, pressing preview only syncs the forms into the
    ''' entity.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)
#End Region

#Region "Constructor"
    Public Sub New()
        ' Starts from a new, empty entity when no application is supplied.
        Me.New(New Entity.申請書_確認申請書_昇降機())
    End Sub

    Public Sub New(ByVal entity As Entity.申請書_確認申請書_昇降機)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        With Me
            .申請書_確認申請書_昇降機 = entity

            ' 建築主の内容を一括反映
            .入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映

            ' その他の申請者を入力
            .入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

            ' 初期値
            .入力フォーム_表紙.SetValues(.申請書_確認申請書_昇降機, .申請書_確認申請書_昇降機.確認申請書_昇降機.第一面)

            ' その他の申請者の初期値
            .入力フォーム_その他の申請者.申請書 = .申請書_確認申請書_昇降機
            .入力フォーム_その他の申請者.SetValues(.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面.その他の申請者)

            ' 計画通知書 通知者官職
            If .申請書_確認申請書_昇降機.基本情報.申請区分 = 2 Then
                .TabPage_その他の申請者.Text = "その他の通知者官職"
                .入力フォーム_その他の申請者.FormName = "その他の通知者官職"
            End If

        End With

    End Sub
#End Region

#Region "Event"
    Private Sub 申請書作成画面_確認申請書_昇降機_第一面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Puts the caret in the application date box; any failure goes to OnError.
            Me.ActiveControl = Me.入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Dim _申請書_確認申請書_昇降機 As Entity.申請書_確認申請書_昇降機
    Public Property 申請書_確認申請書_昇降機() As Entity.申請書_確認申請書_昇降機
        Get
            Return _申請書_確認申請書_昇降機
        End Get
        Set(ByVal value As Entity.申請書_確認申請書_昇降機)
            _申請書_確認申請書_昇降機 = value
        End Set
    End Property

    '建築主の内容を一括反映
    Private Sub Event_建築主の内容を一括反映()

        ' Builds a new applicant carrying only the company name and person name from 第二面's
        ' installer, so other fields of the previous applicant are dropped.
        Dim 第一面_申請者 As New Entity.申請者
        第一面_申請者.会社名 = Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置者.会社名
        第一面_申請者.氏名 = Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置者.氏名
        Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面.申請者 = 第一面_申請者
        Me.入力フォーム_表紙.入力フォーム_申請者.SetValues(第一面_申請者)

        'その他の申請者に反映
        Dim 第一面_その他の申請者 As New List(Of Entity.申請者)
        Dim _index As Integer = 1
        ' Only installers numbered 2 through 6 are copied, renumbered from 1 in enumeration order;
        ' installers 2, 3 and 5 become applicants 1, 2 and 3.
        For Each その他の設置者 In Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の設置者 _
                                                                .Where(Function(p) p.番号 >= 2 _
                                                                                       And p.番号 <= 6)
            Dim その他の申請者 As New Entity.申請者
            その他の申請者.番号 = _index
            その他の申請者.会社名 = その他の設置者.会社名
            その他の申請者.氏名 = その他の設置者.氏名
            第一面_その他の申請者.Add(その他の申請者)
            _index = _index + 1
        Next
        ' Replaces the whole list, discarding any other applicants entered before.
        Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面.その他の申請者 = 第一面_その他の申請者
        Me.入力フォーム_その他の申請者.SetValues(第一面_その他の申請者)
        Me.入力フォーム_その他の申請者.ResetControls()

    End Sub

    'その他の申請者を入力
    Private Sub Event_その他の申請者を入力()
        Me.TabControl.SelectTab("TabPage_その他の申請者")
    End Sub

    Private Sub TabPage_表紙_Leave(sender As Object, e As EventArgs) Handles TabPage_表紙.Leave
        Try
            ' The other-applicants list is assigned after 第一面 is replaced, so it ends up on the
            ' new 第一面 object.
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面 = Me.入力フォーム_表紙.GetValues()
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の申請者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の申請者.Leave
        Try
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            ' Performs the same sync as leaving the cover tab, so the preview reflects current
            ' input even if no tab was left.
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面 = Me.入力フォーム_表紙.GetValues()
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()
            If Me.Event_Preview IsNot Nothing Then
                ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
                Event_Preview.Invoke(AddressOf GetReport, If(Me._申請書_確認申請書_昇降機.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書,
                                                                                     GlobalConst.申請書出力種別.確認申請書,
                                                                                     GlobalConst.申請書出力種別.計画変更確認申請書
                                                                                     ))
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        ' The report class depends on 申請区分 (1 plan, 2 notice) and 申請書種別 (1 confirmation, 4
        ' change); 区分 2 with 種別 4 gives 計画変更通知書.
        Dim 区分 = _申請書_確認申請書_昇降機.基本情報.申請区分
        Dim 区分_種別 = _申請書_確認申請書_昇降機.基本情報.申請書種別
        Dim doc As New GrapeCity.ActiveReports.Document.SectionDocument
        Dim _report As GrapeCity.ActiveReports.SectionReport = Nothing
        If 区分 = 1 Then ' 計画
            If 区分_種別 = 1 Then '確認
                _report = New Reports.確認申請書_昇降機_第1面
            ElseIf 区分_種別 = 4 Then '変更
                _report = New Reports.計画変更確認申請書_昇降機_第1面
            End If
        ElseIf 区分 = 2 Then ' 通知
            If 区分_種別 = 1 Then '確認
                _report = New Reports.計画通知書_昇降機_第1面
            ElseIf 区分_種別 = 4 Then '変更
                _report = New Reports.計画変更通知書_昇降機_第1面
            End If
        End If
        ' The XPath reads the 確認申請書_昇降機/第一面 node, so the file at filePath must hold the
        ' application in that shape.
        _report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第一面")
        _report.Run()
        ' The rendered pages are copied into a fresh document, which is what the caller receives.
        doc.Pages.AddRange(_report.Document.Pages)
        Return doc
    End Function

    ' クリア
    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            ' Clears only the other-applicants form; the entity keeps its list until a tab leave
            ' or preview writes the form back.
            Me.入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
