' A user control for editing the first page of an application, built around one entity that it
' holds in a property. The constructor loads the entity's first-page data into the cover form and
' the other-applicants form, and connects two callbacks from the applicant subform. The entity is
' updated only when a tab is left, when the Leave handlers read the forms back into it. The
' bulk-copy callback builds applicants from the builder data on the second page and shows them in
' both forms.
Imports CALMETRO.Entity

Partial Public Class 申請書作成画面_仮使用認定申請書_第一面
    Inherits MasterControl
    Public Property 申請書_仮使用認定申請書 As Entity.申請書_仮使用認定申請書
    Public Sub New()
        ' Passes a new empty entity, so this constructor leaves the property set.
        Me.New(New Entity.申請書_仮使用認定申請書)
    End Sub

    ''' <summary>
    ''' The entity and its nested first page are used at once, so neither may be Nothing.
    ''' </summary>
    Public Sub New(ByVal entity As Entity.申請書_仮使用認定申請書)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '控え移し
        Me.申請書_仮使用認定申請書 = entity

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        '表紙の申請者にイベントを割当
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
        ' The subform calls these delegates, which run this control's handlers.
        Me.入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

        '申請書データを反映する
        Me.入力フォーム_表紙.SetValues(申請書_仮使用認定申請書, 申請書_仮使用認定申請書.仮使用認定申請書.第一面)

        'その他の申請者の法人選択ボタンが否だった場合、タブ名を変更する。
        Me.入力フォーム_その他の申請者.申請書 = Me.申請書_仮使用認定申請書
        Me.入力フォーム_その他の申請者.SetValues(Me.申請書_仮使用認定申請書.仮使用認定申請書.第一面.その他の申請者)
        ' When the application category is 2, the tab caption and the form name both change to the
        ' same label.
        If Me.申請書_仮使用認定申請書.基本情報.申請区分 = 2 Then
            Me.TabPage_その他の申請者.Text = "その他の申請者官職"
            Me.入力フォーム_その他の申請者.FormName = "その他の申請者官職"
        End If
    End Sub

    Private Sub 申請書作成画面_仮使用認定申請書_第一面_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            '最初の和暦テキストボックスへフォーカスを設定
            Me.ActiveControl = Me.入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
        Catch ex As Exception
            ' A focus failure is passed to OnError instead of stopping the load.
            OnError(ex, True)
        End Try
    End Sub

#Region "イベント"
    ''' <summary>
    ''' 「建築主」の内容を一括反映する際のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_建築主の内容を一括反映()
        Try
            Dim app As New Entity.申請者
            app.会社名 = 申請書_仮使用認定申請書.仮使用認定申請書.第二面.建築主_設置者又は築造主.会社名
            app.氏名 = 申請書_仮使用認定申請書.仮使用認定申請書.第二面.建築主_設置者又は築造主.氏名
            申請書_仮使用認定申請書.仮使用認定申請書.第一面.申請者 = app
            Me.入力フォーム_表紙.入力フォーム_申請者.SetValues(app)

            'その他の建築主を反映
            Dim apps As New List(Of Entity.申請者)
            Dim no As Integer = 1
            ' Only entries whose number is set and lies between 2 and 6 are copied, and they are
            ' renumbered from 1 in order. For example, entries numbered 2, 4 and 5 become 1, 2 and
            ' 3.
            For Each owner In 申請書_仮使用認定申請書.仮使用認定申請書.第二面.その他の建築主_設置者又は築造主.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value >= 2 AndAlso p.番号.Value <= 6)
                Dim newowner As New Entity.申請者
                newowner.番号 = no
                newowner.会社名 = owner.会社名
                newowner.氏名 = owner.氏名
                apps.Add(newowner)
                no += 1
            Next

            申請書_仮使用認定申請書.仮使用認定申請書.第一面.その他の申請者 = apps
            Me.入力フォーム_その他の申請者.SetValues(apps)
            '「その他の申請者」の入力欄をクリアする
            Me.入力フォーム_その他の申請者.ResetControls()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 「その他の申請者」を入力する際のイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_その他の申請者を入力()
        Try
            Me.TabControl_仮使用認定申請書_第一面.SelectTab(Me.TabPage_その他の申請者.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "画面イベント"
    ''' <summary>
    ''' 表紙タブから離脱する際に情報を控える
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TabPage_表紙_Leave(sender As Object, e As EventArgs) Handles TabPage_表紙.Leave
        Try
            ' This replaces the whole first-page object, so the next line puts the other-applicant
            ' list back on the new object.
            Me.申請書_仮使用認定申請書.仮使用認定申請書.第一面 = Me.入力フォーム_表紙.GetValues
            Me.申請書_仮使用認定申請書.仮使用認定申請書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' その他の申請者タブから離脱する際に情報を控える
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TabPage_その他の申請者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の申請者.Leave
        Try
            Me.申請書_仮使用認定申請書.仮使用認定申請書.第一面.その他の申請者 = Me.入力フォーム_その他の申請者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' その他の申請者タブのクリアボタンでその他の申請者の全情報をクリアする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            ' Only the form is cleared; the entity changes when this tab is next left.
            Me.入力フォーム_その他の申請者.Clear()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


#End Region
  
End Class
