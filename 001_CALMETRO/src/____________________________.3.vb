''' <summary>
''' Edits the first page of the application for building equipment other than elevators, using one
''' 申請書_確認申請書_昇降機以外の建築設備 entity that the handlers share. The constructor loads that entity's 第一面
''' into the cover form and its その他の申請者 list into the second tab. Leaving a tab or pressing preview
''' copies the form values back into the entity. Preview hands GetReport to the host through
''' Event_Preview. GetReport chooses a report from 申請区分 and 申請書種別 and fills it from the 第一面 node of
''' an XML file.
''' </summary>
Public Class 申請書作成画面_確認申請書_昇降機以外の建築設備_第一面
    Inherits MasterControl

    Public Property 申請書_確認申請書_昇降機以外の建築設備 As Entity.申請書_確認申請書_昇降機以外の建築設備

    ''' <summary>
    ''' Set by the host; the preview button calls it with GetReport and an output type, and does
    ''' nothing when it is Nothing.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)

    Sub New()
        ' The parameterless form starts from a new, empty entity.
        MyClass.New(New Entity.申請書_確認申請書_昇降機以外の建築設備)
    End Sub

    Sub New(entity As Entity.申請書_確認申請書_昇降機以外の建築設備)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        Me.申請書_確認申請書_昇降機以外の建築設備 = entity


        '建築主に関する内容を表紙 > その他の申請者に反映
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
        '入力フォーム > その他の申請者にページを移動する
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

        '表紙初期値セット
        入力フォーム_表紙.SetValues(Me.申請書_確認申請書_昇降機以外の建築設備, Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面)
        入力フォーム_その他の申請者.申請書 = Me.申請書_確認申請書_昇降機以外の建築設備 'バリデーションをかけるためのオブジェクト
        入力フォーム_その他の申請者.SetValues(Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面.その他の申請者)


        '「申請区分」が「適合通知書」である場合
        If Me.申請書_確認申請書_昇降機以外の建築設備.基本情報.申請区分 = 2 Then
            ' Any 申請区分 other than 2 keeps the designer's tab text and form name.
            Me.TabPage_その他の申請者.Text = "その他の通知者官職"
            入力フォーム_その他の申請者.FormName = "その他の通知者官職"
        End If
    End Sub

    Private Sub 申請書作成画面_確認申請書_昇降機以外の建築設備_第一面_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Puts the cursor on the cover form's 申請日 box when the screen opens; any failure goes
            ' to OnError.
            Me.ActiveControl = 入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '建築主に関する内容を表紙 > その他の申請者に反映
    Private Sub Event_建築主の内容を一括反映()
        '建築主に反映させるデータを作成
        Dim data As New Entity.申請者
        ' Only 会社名 and 氏名 are copied, and the previous 申請者 object is replaced rather than merged.
        data.会社名 = Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置者.会社名
        data.氏名 = Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置者.氏名
        Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面.申請者 = data

        '表紙の入力フォームに反映
        入力フォーム_表紙.入力フォーム_申請者.SetValues(data)

        Dim 申請者List As New List(Of Entity.申請者)

        '建築主の入力項目を反映
        Dim index As Integer = 1
        ' Only 設置者 with 番号 2 through 6 are copied, in list order, and renumbered from 1; entries
        ' without 番号 are skipped. For example, 番号 2, 5 and 8 give 申請者 1 and 2, and 8 is dropped.
        For Each 設置者 As Entity.建築主_設置者_築造主 In Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の設置者.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value >= 2 AndAlso p.番号.Value <= 6)
            Dim 申請者 As New Entity.申請者
            申請者.番号 = index
            申請者.会社名 = 設置者.会社名
            申請者.氏名 = 設置者.氏名
            申請者List.Add(申請者)
            index += 1
        Next
        ' The old list is replaced wholesale, even by an empty list when nothing matches.
        Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面.その他の申請者 = 申請者List


        'その他の申請者の入力フォームに反映
        入力フォーム_その他の申請者.SetValues(申請者List)
        入力フォーム_その他の申請者.ResetControls()
    End Sub

    '入力フォーム > その他の申請者にページを移動する
    Private Sub Event_その他の申請者を入力()
        ' The tab is selected by name, so renaming TabPage_その他の申請者 breaks this jump.
        TabControl.SelectTab("TabPage_その他の申請者")
    End Sub

    Private Sub TabPage_表紙_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_表紙.Leave
        Try
            ' 第一面 is replaced first and その他の申請者 is then set on the new object, so swapping these
            ' two lines would lose the list from the second tab.
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面 = 入力フォーム_表紙.GetValues()
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の申請者_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_その他の申請者.Leave
        Try
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            ' Repeats the tab-leave sync so the preview uses the current contents of both forms,
            ' whichever tab is open.
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面 = 入力フォーム_表紙.GetValues()
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()

            If Event_Preview IsNot Nothing Then
                ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
                Event_Preview(AddressOf GetReport, If(_申請書_確認申請書_昇降機以外の建築設備.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim 申請区分 = _申請書_確認申請書_昇降機以外の建築設備.基本情報.申請区分
        Dim 申請書種別 = _申請書_確認申請書_昇降機以外の建築設備.基本情報.申請書種別

        Dim document As New GrapeCity.ActiveReports.Document.SectionDocument
        Dim rpt As GrapeCity.ActiveReports.SectionReport = Nothing
        ' The report is picked by 申請区分 and 申請書種別. For example, 申請区分 2 with 申請書種別 4 gives 計画変更通知書.
        Select Case 申請区分
            Case 1 '「申請区分」が「確認済証交付」である場合
                Select Case 申請書種別
                    Case 1 '申請書
                        rpt = New Reports.確認申請書_昇降機以外の建築設備_第1面()
                    Case 4 '計画変更確認申請書
                        rpt = New Reports.計画変更確認申請書_昇降機以外の建築設備_第1面()
                End Select
            Case 2 '「申請区分」が「適合通知書」である場合
                Select Case 申請書種別
                    Case 1 '申請書
                        rpt = New Reports.計画通知書_昇降機以外の建築設備_第1面()
                    Case 4 '計画変更確認申請書
                        rpt = New Reports.計画変更通知書_昇降機以外の建築設備_第1面()
                End Select
        End Select
        ' Binds the report to the 第一面 node of the XML file at the path that the host passes in.
        rpt.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機以外の建築設備/第一面")
        rpt.Run()

        ' The rendered pages are copied into a new SectionDocument, which is returned to the host.
        document.Pages.AddRange(rpt.Document.Pages)

        Return document
    End Function

    Private Sub Button_クリア_Click(sender As System.Object, e As System.EventArgs) Handles Button_クリア.Click
        Try
            入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
