''' <summary>
''' A Windows Forms screen for editing the first page of a completion inspection application, held
''' in the entity property. The constructor loads that entity into two input forms: the cover form
''' and the other-applicants form. It also hooks two callbacks from the cover's applicant sub-form.
''' Edits reach the entity only when a tab's Leave handler reads the forms back, or when the
''' bulk-copy callback runs. Every handler sends exceptions to OnError.
''' </summary>
Public Class 申請書作成画面_完了検査申請書_第一面

    '申請書単位のエンティティ
    Public Property 申請書_完了検査申請書 As Entity.申請書_完了検査申請書

    Public Sub New()
        ' Starts the screen with a new, empty application entity.
        Me.New(New Entity.申請書_完了検査申請書)
    End Sub

    Public Sub New(ByVal entity As Entity.申請書_完了検査申請書)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        申請書_完了検査申請書 = entity

        Me.入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

        Me.入力フォーム_表紙.SetValues(申請書_完了検査申請書, 申請書_完了検査申請書.完了検査申請書.第一面)
        Me.入力フォーム_その他の申請者.申請書 = Me.申請書_完了検査申請書
        Me.入力フォーム_その他の申請者.SetValues(申請書_完了検査申請書.完了検査申請書.第一面.その他の申請者)
        ' Only when 申請区分 is 2 are the tab and form relabeled; other values keep the designer text.
        If 申請書_完了検査申請書.基本情報.申請区分 = 2 Then
            Me.TabPage_その他の申請者.Text = "その他の通知者官職"
            Me.入力フォーム_その他の申請者.FormName = "その他の通知者官職"
        End If
    End Sub

    Private Sub 申請書作成画面_完了検査申請書_第一面_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            Me.ActiveControl = Me.入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox

        Catch ex As Exception

            OnError(ex, True)
        End Try
        
    End Sub

    Private Sub Event_建築主の内容を一括反映()
        Try
            Dim 新設の申請者 = New Entity.申請者
            新設の申請者.会社名 = Me.申請書_完了検査申請書.完了検査申請書.第二面.建築主_設置者又は築造主.会社名
            新設の申請者.氏名 = Me.申請書_完了検査申請書.完了検査申請書.第二面.建築主_設置者又は築造主.氏名
            ' The old applicant object is replaced, so only company name and name survive from
            ' page two's owner.
            Me.申請書_完了検査申請書.完了検査申請書.第一面.申請者 = 新設の申請者
            Me.入力フォーム_表紙.入力フォーム_申請者.SetValues(新設の申請者)

            Dim 新設の申請者リスト = New List(Of Entity.申請者)
            Dim index = 1
            ' Only entries numbered 2 to 6 are copied, renumbered from 1 in listed order, so
            ' entries 2, 4 and 6 become 1, 2 and 3.
            For Each item In Me.申請書_完了検査申請書.完了検査申請書.第二面.その他の建築主_設置者又は築造主.Where(Function(p) p.番号 >= 2 And p.番号 <= 6)
                Dim 新たな申請者 As Entity.申請者 = New Entity.申請者
                新たな申請者.番号 = index
                新たな申請者.会社名 = item.会社名
                新たな申請者.氏名 = item.氏名
                新設の申請者リスト.Add(新たな申請者)
                index += 1
            Next
            Me.申請書_完了検査申請書.完了検査申請書.第一面.その他の申請者 = 新設の申請者リスト
            Me.入力フォーム_その他の申請者.SetValues(新設の申請者リスト)
            Me.入力フォーム_その他の申請者.ResetControls()
            
        Catch ex As Exception

            OnError(ex, True)
        End Try
        
    End Sub

    Private Sub Event_その他の申請者を入力()
        Try
            Me.TabControl_完了検査申請書_第一面.SelectTab(Me.TabPage_その他の申請者.Name)
        Catch ex As Exception

            OnError(ex, True)
        End Try
        
    End Sub

    Private Sub TabPage_表紙_Leave(sender As Object, e As System.EventArgs) Handles TabPage_表紙.Leave
        Try
            Me.申請書_完了検査申請書.完了検査申請書.第一面 = Me.入力フォーム_表紙.GetValues()
            Me.申請書_完了検査申請書.完了検査申請書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception

            OnError(ex, True)
        End Try
        
    End Sub

    Private Sub TabPage_その他の申請者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_その他の申請者.Leave
        Try
            Me.申請書_完了検査申請書.完了検査申請書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception

            OnError(ex, True)
        End Try
        
    End Sub

    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            ' Only the form is cleared; the entity changes when this tab's Leave runs.
            Me.入力フォーム_その他の申請者.Clear()
        Catch ex As Exception

            OnError(ex, True)
        End Try
        
    End Sub
End Class
