' Edits the 委任状 part of an 申請書 entity through two tabbed input forms and builds its printed
' report. The constructor stores the entity, wires the input form's clear, preview and tab-switch
' callbacks back to this class, fills both forms and picks button captions from the entity's 基本情報.
' Leaving either tab copies that form's values back into the entity. Preview copies the main form
' again and then hands GetReport to the host through Event_Preview. The host supplies
' Event_申請書の建築主等の内容を一括反映 so that the other-delegator list can be rebuilt from the application's
' parties.
Imports CALMETRO.Entity
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Public Class 申請書作成画面_委任状

    ''' <summary>
    ''' The entity that every handler reads and replaces parts of; GetReport reads it through the
    ''' backing field _申請書.
    ''' </summary>
    Property 申請書 As 申請書

    ''' <summary>
    ''' Opens the screen on an empty 申請書 when no existing entity is passed.
    ''' </summary>
    Public Sub New()
        Me.New(New 申請書)
    End Sub


    Public Sub New(entity As 申請書)
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        申請書 = entity

        入力フォーム_委任状.Event_クリア = AddressOf Event_クリア
        入力フォーム_委任状.Event_プレビュー = AddressOf Event_プレビュー
        入力フォーム_委任状.Event_その他の委任者を入力 = AddressOf Event_その他の委任者を入力
        Me.入力フォーム_委任状.SetValues(申請書, 申請書.委任状)

        ' The captions of the two copy buttons and the bulk-reflect button follow 申請書種別, and for 1
        ' or 4 also 区分; a value that matches no case leaves the designer captions unchanged.
        Select Case _申請書.基本情報.申請書種別
            Case 1, 4
                Select Case _申請書.基本情報.区分
                    Case 1
                        Me.入力フォーム_委任状.Button_申請書の建築主等の内容をコピー.Text = "申請書の" & Environment.NewLine &
                        "「建築主」の内容をコピー"
                        Me.入力フォーム_委任状.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の「建築物の名称" & Environment.NewLine &
                        "又は工事名」の内容をコピー"
                        Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の" & Environment.NewLine &
                        "「他の建築主」の" & Environment.NewLine &
                        "内容を一括反映"
                    Case 2
                        Me.入力フォーム_委任状.Button_申請書の建築主等の内容をコピー.Text = "申請書の" & Environment.NewLine &
                        "「設置者」の内容をコピー"
                        Me.入力フォーム_委任状.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の" & Environment.NewLine &
                        "「設置する建築物または" & Environment.NewLine &
                        "工作物」の内容をコピー"
                        Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の" & Environment.NewLine &
                        "「他の設置者」の" & Environment.NewLine &
                        "内容を一括反映"
                    Case 3, 4
                        Me.入力フォーム_委任状.Button_申請書の建築主等の内容をコピー.Text = "申請書の" & Environment.NewLine &
                        "「築造主」の内容をコピー"
                        Me.入力フォーム_委任状.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の「工作物の名称" & Environment.NewLine &
                        "又は工事名」の内容をコピー"
                        Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の" & Environment.NewLine &
                        "「他の築造主」の" & Environment.NewLine &
                        "内容を一括反映"
                    Case 5
                        Me.入力フォーム_委任状.Button_申請書の建築主等の内容をコピー.Text = "申請書の" & Environment.NewLine &
                        "「設置者」の内容をコピー"
                        Me.入力フォーム_委任状.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の「設置する建築物」" & Environment.NewLine &
                        "の内容をコピー"
                        Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の" & Environment.NewLine &
                        "「他の設置者」の" & Environment.NewLine &
                        "内容を一括反映"
                End Select

            Case 2, 3
                Me.入力フォーム_委任状.Button_申請書の建築主等の内容をコピー.Text = "申請書の「建築主、" & Environment.NewLine &
                "設置者又は築造主」の" & Environment.NewLine &
                "内容をコピー"
                Me.入力フォーム_委任状.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の「建築物の名称" & Environment.NewLine &
                "又は工作物の名称" & Environment.NewLine &
                "又は工事名」の内容をコピー"
                Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の「他の建築主、" & Environment.NewLine &
                "設置者又は築造主」の" & Environment.NewLine &
                "内容を一括反映"

            Case 5
                Me.入力フォーム_委任状.Button_申請書の建築主等の内容をコピー.Text = "申請書の「建築主、" & Environment.NewLine &
                "設置者又は築造主」の" & Environment.NewLine &
                "内容をコピー"
                Me.入力フォーム_委任状.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の" & Environment.NewLine &
                "「設置する建築物または" & Environment.NewLine &
                "工作物」の内容をコピー"
                Button_申請書の他の建築主等の内容を一括反映.Text = "申請書の「他の建築主、" & Environment.NewLine &
                "設置者又は築造主」の" & Environment.NewLine &
                "内容を一括反映"
        End Select

        ' Fills the second tab from the list held in the entity's 委任状.
        Me.入力フォーム_その他の委任者.SetValues(申請書.委任状.その他の委任者)
    End Sub

    Private Sub 申請書作成画面_委任状_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Sets the initial focus; an exception here goes to OnError instead of aborting the
            ' load.
            Me.ActiveControl = Me.入力フォーム_委任状.CheckBox_委任する業務_確認申請
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the whole 委任状 with a fresh one and an empty delegator list, so no earlier input
    ''' stays in the entity, then pushes the empty values to both forms.
    ''' </summary>
    Private Sub Event_クリア()
        '前に入力していた内容を破棄する
        申請書.委任状 = New 委任状
        申請書.委任状.その他の委任者 = New List(Of 委任状_委任者)
        Me.入力フォーム_委任状.SetValues(申請書, 申請書.委任状)
        Me.入力フォーム_その他の委任者.SetValues(申請書.委任状.その他の委任者)
        '前に入力していた委任者欄の内容をクリアする
        For i As Integer = 0 To Me.入力フォーム_その他の委任者.InputFlowLayoutPanel.Controls.Count - 1
            If TypeOf Me.入力フォーム_その他の委任者.InputFlowLayoutPanel.Controls(i) Is 入力フォーム_委任者 Then
                DirectCast(Me.入力フォーム_その他の委任者.InputFlowLayoutPanel.Controls(i), 入力フォーム_委任者).SetValues(New 委任状_委任者())
            End If
        Next
        MessageBox.Show("クリアされました。", "委任状", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.入力フォーム_委任状.CheckBox_委任する業務_確認申請.Focus()

    End Sub

    Private Sub Event_その他の委任者を入力()
        Me.TabControl.SelectTab("TabPage_その他の委任者")
    End Sub
    ''' <summary>
    ''' Writing back on Leave keeps the entity current before the other tab or the report reads it.
    ''' </summary>
    Private Sub TabPage_委任状_Leave(sender As Object, e As EventArgs) Handles TabPage_委任状.Leave
        Try
            申請書.委任状 = 入力フォーム_委任状.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の委任者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の委任者.Leave
        Try
            申請書.委任状.その他の委任者 = 入力フォーム_その他の委任者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Set by the host; while it is Nothing the bulk-reflect button does nothing.
    ''' </summary>
    Public Event_申請書の建築主等の内容を一括反映 As Func(Of List(Of 建築主_設置者_築造主))
    Private Sub Button_申請書の建築主等の内容を一括反映_Click(sender As Object, e As EventArgs) Handles Button_申請書の他の建築主等の内容を一括反映.Click
        Try
            If Event_申請書の建築主等の内容を一括反映 IsNot Nothing Then
                Dim kenchikuSyu As List(Of 建築主_設置者_築造主) = Event_申請書の建築主等の内容を一括反映.Invoke()
                Dim items As New List(Of 委任状_委任者)
                ' Numbering of the rebuilt rows starts at 2 and rises by one per kept entry.
                Dim rowNo As Integer = 2
                For Each kenchikushu In kenchikuSyu
                    Dim kenchikushu_item As New 委任状_委任者
                    With kenchikushu
                        kenchikushu_item.番号 = rowNo
                        kenchikushu_item.氏名 = .会社名
                        ' A space is inserted only when both parts are present: company "X" with
                        ' name "Y" gives "X Y", while a name alone gives "Y".
                        kenchikushu_item.氏名 += If(Not String.IsNullOrEmpty(.氏名) AndAlso Not String.IsNullOrEmpty(.会社名), " ", String.Empty)
                        kenchikushu_item.氏名 += .氏名
                        ' The address parts are joined with no separator.
                        kenchikushu_item.住所 = .住所_都道府県 & .住所_市区郡 & .住所_区町村 & .住所_番地
                    End With
                    ' Empty entries are dropped without using up a number, so three parties with
                    ' the second one empty become rows 2 and 3.
                    If Not kenchikushu_item.IsEmpty Then
                        items.Add(kenchikushu_item)
                        rowNo += 1
                    End If
                Next

                'すでに登録されている日付等を移送
                With Me.入力フォーム_その他の委任者
                    ' Only 日付 is carried over from the current rows, matched by 番号: an old row 3
                    ' passes its date to the new row 3, and old rows whose number is absent from
                    ' the new list are discarded.
                    For Each 委任者 In (From x In .GetValues() Where (From y In items Select y.番号).Contains(x.番号))
                        items.FirstOrDefault(Function(x) x.番号.Value = 委任者.番号.Value).日付 = 委任者.日付
                    Next
                    ' Replaces the tab's content with the rebuilt list and then resets its
                    ' controls.
                    .SetValues(items)
                    .ResetControls()
                End With
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            Event_プレビュー()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The host receives GetReport together with the output kind and chooses the file path that
    ''' GetReport is called with.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument), GlobalConst.申請書出力種別)
    Private Sub Event_プレビュー()
        申請書.委任状 = Me.入力フォーム_委任状.GetValues()
        If Event_Preview IsNot Nothing Then
            Event_Preview.Invoke(AddressOf GetReport, GlobalConst.申請書出力種別.委任状)
        End If
    End Sub

    ''' <summary>
    ''' Builds one document: the main report reads the "//委任状" node of the XML file, and its pages
    ''' are copied into rpt1.
    ''' </summary>
    Friend Function GetReport(filePath As String) As SectionDocument
        Dim rpt1 As New SectionDocument()
        Dim rpt As New Reports.委任状()
        rpt.DataSource = New XMLDataSource(filePath, "//委任状")
        rpt.Run()
        rpt1.Pages.AddRange(rpt.Document.Pages)
        ' The separate delegator sheet is appended only when the entity's list holds more than two
        ' entries; the entity's list, not the XML file, decides this.
        If Me._申請書.委任状.その他の委任者.Count > 2 Then
            Dim rpt_sep As New Reports.委任状_別紙_委任者()
            rpt_sep.DataSource = New XMLDataSource(filePath, "//委任状/その他の委任者/委任者")
            rpt_sep.Run()
            rpt1.Pages.AddRange(rpt_sep.Document.Pages)
        End If
        Return rpt1
    End Function

End Class
