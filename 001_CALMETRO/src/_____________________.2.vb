''' <summary>
''' Lets the user edit page one of a confirmation application for a structure. The constructor loads
''' the shared entity into the cover-page form and the other-applicants form, and it wires the
''' applicant sub-form's two callbacks to this class. Input is written back into the entity when
''' either tab is left or preview is clicked. Preview passes GetReport and an output kind to the
''' host's Event_Preview. GetReport then binds the XML file path it is given to a report chosen by
''' 申請区分 and 申請書種別.
''' </summary>
Public Class 申請書作成画面_確認申請書_工作物_第一面

    Public Property 申請書_確認申請書_工作物 As Entity.申請書_確認申請書_工作物
    Public Sub New()
        ' The parameterless constructor starts from a new, empty entity.
        MyClass.New(New Entity.申請書_確認申請書_工作物)
    End Sub

    Public Sub New(entity As Entity.申請書_確認申請書_工作物)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        申請書_確認申請書_工作物 = entity
        入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
        入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力


        入力フォーム_表紙.SetValues(申請書_確認申請書_工作物, 申請書_確認申請書_工作物.確認申請書_工作物.第一面)
        入力フォーム_その他の申請者.申請書 = 申請書_確認申請書_工作物
        入力フォーム_その他の申請者.SetValues(申請書_確認申請書_工作物.確認申請書_工作物.第一面.その他の申請者)
        ' When 申請区分 is 2, the tab and form are relabelled for notifiers; GetReport uses the same
        ' value to pick notification reports.
        If 申請書_確認申請書_工作物.基本情報.申請区分 = 2 Then
            TabPage_その他の申請者.Text = "その他の通知者官職"
            入力フォーム_その他の申請者.FormName = "その他の通知者官職"
        End If

    End Sub

    Private Sub 申請書作成画面_確認申請書_工作物_第一面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Puts the cursor in the cover page's application-date text box.
            Me.ActiveControl = 入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites the current applicant with the company and name of the 築造主 on page two, then
    ''' rebuilds the other-applicants list from page two.
    ''' </summary>
    Private Sub Event_建築主の内容を一括反映()
        Dim 申請者 As New Entity.申請者
        申請者.会社名 = 申請書_確認申請書_工作物.確認申請書_工作物.第二面.築造主.会社名
        申請者.氏名 = 申請書_確認申請書_工作物.確認申請書_工作物.第二面.築造主.氏名
        申請書_確認申請書_工作物.確認申請書_工作物.第一面.申請者 = 申請者
        入力フォーム_表紙.入力フォーム_申請者.SetValues(申請者)

        Dim その他の申請者 As New List(Of Entity.申請者)
        Dim i = 1
        ' Copies only entries numbered 2 through 6 and renumbers them from 1 in enumeration order;
        ' for example, numbers 2, 4 and 5 become 1, 2 and 3.
        For Each myEach As Entity.建築主_設置者_築造主 In 申請書_確認申請書_工作物.確認申請書_工作物.第二面.その他の築造主.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value >= 2 And p.番号.Value <= 6)
            Dim myeachSouka As New Entity.申請者
            myeachSouka.番号 = i
            myeachSouka.会社名 = myEach.会社名
            myeachSouka.氏名 = myEach.氏名
            その他の申請者.Add(myeachSouka)
            i += 1
        Next

        申請書_確認申請書_工作物.確認申請書_工作物.第一面.その他の申請者 = その他の申請者
        入力フォーム_その他の申請者.SetValues(その他の申請者)
        入力フォーム_その他の申請者.ResetControls()
    End Sub
    Private Sub Event_その他の申請者を入力()
        ' Selects the tab by its name string, so this must match the tab page's Name.
        TabControl.SelectTab("TabPage_その他の申請者")
    End Sub

    Private Sub TabPage_表紙_Leave(sender As Object, e As EventArgs) Handles TabPage_表紙.Leave
        ' 第一面 is replaced by the cover form's result, so the other-applicants list is set again
        ' right after it from its own form.
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第一面 = 入力フォーム_表紙.GetValues()
            申請書_確認申請書_工作物.確認申請書_工作物.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の申請者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の申請者.Leave
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            申請書_確認申請書_工作物.確認申請書_工作物.第一面 = 入力フォーム_表紙.GetValues
            申請書_確認申請書_工作物.確認申請書_工作物.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues
            If Me.Event_Preview IsNot Nothing Then
                ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
                Event_Preview.Invoke(AddressOf GetReport, If(_申請書_確認申請書_工作物.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)
    ''' <summary>
    ''' For 申請区分 1 it picks application reports and for 2 notification reports; within each, 申請書種別 1
    ''' gives the first-time form and 4 the plan-change form.
    ''' </summary>
    Friend Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim 申請区分 = _申請書_確認申請書_工作物.基本情報.申請区分
        Dim 申請書種別 = _申請書_確認申請書_工作物.基本情報.申請書種別


        Dim report As GrapeCity.ActiveReports.SectionReport = Nothing
        Select Case 申請区分
            Case 1
                Select Case 申請書種別
                    Case 1
                        report = New Reports.確認申請書_工作物_第1面
                    Case 4
                        report = New Reports.計画変更確認申請書_工作物_第1面
                End Select
            Case 2
                Select Case 申請書種別
                    Case 1
                        report = New Reports.計画通知書_工作物_第1面
                    Case 4
                        report = New Reports.計画変更通知書_工作物_第1面
                End Select
        End Select
        ' Reads only the 第一面 node under the 確認申請書_工作物 root of the XML at filePath.
        report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物/第一面")
        report.Run()
        Dim outputDoc = New GrapeCity.ActiveReports.Document.SectionDocument()
        ' Copies the generated pages into a new SectionDocument, which is what the caller
        ' receives.
        outputDoc.Pages.AddRange(report.Document.Pages)
        Return outputDoc
    End Function

    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
