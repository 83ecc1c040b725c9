' A form screen edits the first page of a structure application held in one entity object. It
' keeps that page in step with two input forms: a cover form and an other-applicants form. The
' constructor loads entity values into both forms, and tab Leave handlers and the preview button
' copy form values back into the entity. Preview hands GetReport to a host callback, which calls
' it with an XML file path to render the chosen report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Imports CALMETRO.Reports

Public Class 申請書作成画面_確認申請書_工作物2_第一面

    Public Property 申請書_確認申請書_工作物2 As Entity.申請書_確認申請書_工作物2

    Public Sub New()
        ' Starting with an empty entity lets the screen open for a new application.
        Me.New(New Entity.申請書_確認申請書_工作物2)
    End Sub

    Public Sub New(entity As Entity.申請書_確認申請書_工作物2)

        InitializeComponent()

        申請書_確認申請書_工作物2 = entity

        入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
        入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

        入力フォーム_表紙.SetValues(申請書_確認申請書_工作物2, 申請書_確認申請書_工作物2.確認申請書_工作物2.第一面)
        入力フォーム_その他の申請者.申請書 = 申請書_確認申請書_工作物2
        入力フォーム_その他の申請者.SetValues(申請書_確認申請書_工作物2.確認申請書_工作物2.第一面.その他の申請者)

        ' 申請区分 2 is the case GetReport treats as a 通知書, so the tab and the form get that label
        ' instead.
        If (申請書_確認申請書_工作物2.基本情報.申請区分 = 2) Then
            TabPage_その他の申請者.Text = "その他の通知者官職"
            入力フォーム_その他の申請者.FormName = "その他の通知者官職"
        End If
    End Sub

    Private Sub 申請書作成画面_確認申請書_工作物2_第一面_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Sets the first focused control to the application date box; a failure here goes to
            ' OnError instead of stopping the load.
            Me.ActiveControl = 入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the 築造主 from the second page into the first-page applicant, replacing any applicant
    ''' already entered.
    ''' </summary>
    Private Sub Event_建築主の内容を一括反映()
        Dim 申請者 As New Entity.申請者
        申請者.会社名 = 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.築造主.会社名
        申請者.氏名 = 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.築造主.氏名
        申請書_確認申請書_工作物2.確認申請書_工作物2.第一面.申請者 = 申請者
        入力フォーム_表紙.入力フォーム_申請者.SetValues(申請者)

        'その他の築造主をその他の申請者フォームへ
        Dim その他の申請者 As New List(Of Entity.申請者)
        Dim count As Integer = 1
        ' Only entries numbered 2 through 6 are copied, renumbered from 1 in enumeration order, so
        ' entries 2, 3 and 5 become 1, 2 and 3.
        For Each その他の築造主 As Entity.建築主_設置者_築造主 In 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の築造主.Where(Function(p) p.番号 >= 2 And p.番号 <= 6)
            Dim その他の申請者1 As New Entity.申請者
            その他の申請者1.番号 = count
            その他の申請者1.会社名 = その他の築造主.会社名
            その他の申請者1.氏名 = その他の築造主.氏名
            その他の申請者.Add(その他の申請者1)
            count += 1
        Next

        申請書_確認申請書_工作物2.確認申請書_工作物2.第一面.その他の申請者 = その他の申請者
        入力フォーム_その他の申請者.SetValues(その他の申請者)
        入力フォーム_その他の申請者.ResetControls()

    End Sub

    Private Sub Event_その他の申請者を入力()
        TabControl.SelectTab("TabPage_その他の申請者")
    End Sub

    Private Sub TabPage_表紙_Leave(sender As Object, e As EventArgs) Handles TabPage_表紙.Leave
        ' The cover values are written first because they replace the whole first-page object, and
        ' the other-applicants list must be set on that new object.
        Try
            申請書_確認申請書_工作物2.確認申請書_工作物2.第一面 = 入力フォーム_表紙.GetValues()
            申請書_確認申請書_工作物2.確認申請書_工作物2.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の申請者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の申請者.Leave
        Try
            申請書_確認申請書_工作物2.確認申請書_工作物2.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Set by the host; it gets GetReport as the report builder and the output kind to show.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument), GlobalConst.申請書出力種別)
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            '画面の内容をDtoにセット
            申請書_確認申請書_工作物2.確認申請書_工作物2.第一面 = 入力フォーム_表紙.GetValues()
            申請書_確認申請書_工作物2.確認申請書_工作物2.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()

            ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
            If (Event_Preview IsNot Nothing) Then Event_Preview.Invoke(AddressOf GetReport, If(_申請書_確認申請書_工作物2.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, _
                                                                                 GlobalConst.申請書出力種別.確認申請書, _
                                                                                 GlobalConst.申請書出力種別.計画変更確認申請書))
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the report by 申請区分 and 申請書種別: 1 and 1 gives 確認申請書, 1 and 4 gives 計画変更確認申請書, 2 and 1
    ''' gives 計画通知書, and 2 and 4 gives 計画変更通知書.
    ''' </summary>
    Friend Function GetReport(filePath As String) As SectionDocument
        Dim 申請区分 As Int32? = _申請書_確認申請書_工作物2.基本情報.申請区分
        Dim 申請書種別 As Int32? = _申請書_確認申請書_工作物2.基本情報.申請書種別

        Dim doc As New SectionDocument()
        Dim rpt As SectionReport = Nothing

        Select Case 申請区分
            Case 1 '確認申請書
                Select Case 申請書種別
                    Case 1 '申請書
                        rpt = New 確認申請書_工作物2_第1面()
                    Case 4
                        rpt = New 計画変更確認申請書_工作物2_第1面()
                End Select
            Case 2 '通知書
                Select Case 申請書種別
                    Case 1 '申請書
                        rpt = New 計画通知書_工作物2_第1面()
                    Case 4
                        rpt = New 計画変更通知書_工作物2_第1面()
                End Select
        End Select

        ' Binds the report to the 第一面 node of the XML file that the preview caller wrote.
        rpt.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第一面")
        rpt.Run()
        ' The rendered pages are copied into a new document that is returned to the caller.
        doc.Pages.AddRange(rpt.Document.Pages)
        Return doc
    End Function

    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
