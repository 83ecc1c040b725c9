''' <summary>
''' Form section that edits one building's entry in a construction notice and converts it to and
''' from an entity. GetValues reads the checkboxes, radio buttons and text boxes into a new entity,
''' and SetValues writes an entity back onto the same controls, so the two stay symmetric. Setting
''' 番号 refreshes both heading labels. Two public delegate fields let the host react to buttons: one
''' asks it to open another building's entry, and the other fetches a building summary by combo
''' index so its floor area and storey counts can be copied here. SetItemToSelectComboBox must have
''' added at least one item before Load runs, because Load selects index 0.
''' </summary>
Public Class 入力フォーム_一の建築物ごとの内容
    Inherits 入力フォーム_一の建築物ごとの内容_Base

    ''' <summary>
    ''' 番号設定
    ''' </summary>
    Private _番号 As Integer?
    Public Property 番号 As Integer?
        Get
            Return _番号
        End Get
        Set(value As Integer?)
            _番号 = value
            ' Both labels are refreshed on every assignment, including the one made by SetValues,
            ' so the headings always match the stored number.
            Me.Label_番号_表示.Text = Convert.ToString(_番号)
            Me.Label_一の建築物ごとの内容.Text = "　6．一の建築物ごとの内容" & Convert.ToString(_番号)
        End Set
    End Property

    ''' <summary>
    ''' 「他の一の建築物ごとの内容を入力」ボタンClickイベント
    ''' </summary>
    Public Event_他の一の建築物ごとの内容を入力 As Action

    ''' <summary>
    ''' 棟概要の内容をコピー
    ''' </summary>
    Public Event_棟概要の内容をコピー As Func(Of Integer?, Entity.確認申請書_建築物_建築物別概要)

    ''' <summary>
    ''' 読込
    ''' </summary>
    Private Sub 入力フォーム_一の建築物ごとの内容_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Index 0 acts as "no building chosen": the copy handler exits for any index of 0 or
        ' below, so real buildings start at index 1.
        Me.ComboBox_棟名選択.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' 当オブジェクトで入力できる情報を取得します.
    ''' </summary>
    ''' <returns>内容</returns>
    Public Overrides Function GetValues() As Entity.建築工事届_一の建築物ごとの内容
        Dim result As New Entity.建築工事届_一の建築物ごとの内容
        With result
            .番号 = Me.番号
            .用途.多用途 = Me.CheckBox_用途_多用途.Checked
            ' The first checked radio button decides the use code (1 to 6, or 9 for other). If
            ' none is checked, 用途種別 stays as the new entity created it. The same codes are matched
            ' in SetValues.
            If (Me.RadioButton_用途_事務所等.Checked) Then
                .用途.用途種別 = "1"
            ElseIf (Me.RadioButton_用途_物品販売業を営む店舗等.Checked) Then
                .用途.用途種別 = "2"
            ElseIf (Me.RadioButton_用途_工場_作業場.Checked) Then
                .用途.用途種別 = "3"
            ElseIf (Me.RadioButton_用途_倉庫.Checked) Then
                .用途.用途種別 = "4"
            ElseIf (Me.RadioButton_用途_学校.Checked) Then
                .用途.用途種別 = "5"
            ElseIf (Me.RadioButton_用途_病院_診療所.Checked) Then
                .用途.用途種別 = "6"
            ElseIf (Me.RadioButton_用途_その他.Checked) Then
                .用途.用途種別 = "9"
            End If
            .工事部分の構造.木造 = Me.CheckBox_工事部分の構造_木造.Checked
            .工事部分の構造.鉄骨鉄筋コンクリート造 = Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.Checked
            .工事部分の構造.鉄筋コンクリート造 = Me.CheckBox_工事部分の構造_鉄筋コンクリート造.Checked
            .工事部分の構造.鉄骨造 = Me.CheckBox_工事部分の構造_鉄骨造.Checked
            .工事部分の構造.コンクリートブロック造 = Me.CheckBox_工事部分の構造_コンクリートブロック造.Checked
            .工事部分の構造.その他 = Me.CheckBox_工事部分の構造_その他.Checked
            .工事の予定期間 = TextBox_工事の予定期間.IntegerValue
            .工事部分の床面積の合計 = Me.TextBox_床面積の合計.DecimalValue
            .建築工事費予定額 = Me.TextBox_建築工事費予定額.IntegerValue
            .地上の階数 = Me.TextBox_地上の階数.IntegerValue
            .地下の階数 = Me.TextBox_地下の階数.IntegerValue
        End With

        Return result
    End Function

    ''' <summary>
    ''' 当オブジェクトに情報を設定します.
    ''' </summary>
    ''' <param name="entity">設定項目</param>
    Public Overrides Sub SetValues(ByVal entity As CALMETRO.Entity.建築工事届_一の建築物ごとの内容)
        With entity
            Me.番号 = .番号
            ' A null flag in the entity is shown as unchecked, so reading the form back turns it
            ' into an explicit False.
            Me.CheckBox_用途_多用途.Checked = If(.用途.多用途, False)
            ' Any other code, including null, checks no button and leaves the previous radio
            ' selection on screen.
            Select Case .用途.用途種別
                Case "1"
                    Me.RadioButton_用途_事務所等.Checked = True
                Case "2"
                    Me.RadioButton_用途_物品販売業を営む店舗等.Checked = True
                Case "3"
                    Me.RadioButton_用途_工場_作業場.Checked = True
                Case "4"
                    Me.RadioButton_用途_倉庫.Checked = True
                Case "5"
                    Me.RadioButton_用途_学校.Checked = True
                Case "6"
                    Me.RadioButton_用途_病院_診療所.Checked = True
                Case "9"
                    Me.RadioButton_用途_その他.Checked = True
            End Select
            Me.CheckBox_工事部分の構造_木造.Checked = If(.工事部分の構造.木造, False)
            Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.Checked = If(.工事部分の構造.鉄骨鉄筋コンクリート造, False)
            Me.CheckBox_工事部分の構造_鉄筋コンクリート造.Checked = If(.工事部分の構造.鉄筋コンクリート造, False)
            Me.CheckBox_工事部分の構造_鉄骨造.Checked = If(.工事部分の構造.鉄骨造, False)
            Me.CheckBox_工事部分の構造_コンクリートブロック造.Checked = If(.工事部分の構造.コンクリートブロック造, False)
            Me.CheckBox_工事部分の構造_その他.Checked = If(.工事部分の構造.その他, False)
            ' Numbers are written as plain text, and GetValues parses them back through the text
            ' boxes' numeric properties.
            Me.TextBox_工事の予定期間.Text = Convert.ToString(.工事の予定期間)
            Me.TextBox_床面積の合計.Text = Convert.ToString(.工事部分の床面積の合計)
            Me.TextBox_建築工事費予定額.Text = Convert.ToString(.建築工事費予定額)
            Me.TextBox_地上の階数.Text = Convert.ToString(.地上の階数)
            Me.TextBox_地下の階数.Text = Convert.ToString(.地下の階数)
        End With
    End Sub

    ''' <summary>
    ''' 「他の一の建築物ごとの内容を入力」ボタンClickイベント
    ''' </summary>
    Private Sub Button_他の一の建築物ごとの内容を入力_Click(sender As System.Object, e As System.EventArgs) Handles Button_他の一の建築物ごとの内容を入力.Click
        Try
            ' If the host has not assigned the delegate, the click does nothing. Any exception the
            ' host throws is passed to OnError.
            If Me.Event_他の一の建築物ごとの内容を入力 IsNot Nothing Then
                Me.Event_他の一の建築物ごとの内容を入力.Invoke()
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 棟情報反映
    ''' </summary>
    Private Sub Button_一の建築物ごとの内容_棟概要の内容をコピー_Click(sender As System.Object, e As System.EventArgs) Handles Button_棟情報をコピー.Click
        Try
            If Me.Event_棟概要の内容をコピー IsNot Nothing Then
                ' The combo index is passed unchanged to the host. For example, choosing the
                ' second listed item (index 1) requests building 1, while index 0 or no selection
                ' (-1) stops here.
                Dim Number As Integer = Me.ComboBox_棟名選択.SelectedIndex
                If (0 >= Number) Then
                    Exit Sub
                End If
                Dim ent As Entity.確認申請書_建築物_建築物別概要 = Me.Event_棟概要の内容をコピー.Invoke(Number)
                ' Values are copied only when the summary is marked as new construction. The floor
                ' area comes from the applicant portion of the total, and the above-ground count
                ' excludes basement storeys.
                If (ent.工事種別.新築) Then
                    Me.TextBox_床面積の合計.Text = ent.床面積.合計.申請部分.ToString()
                    Me.TextBox_地上の階数.Text = ent.階数.地階を除く階数.ToString()
                    Me.TextBox_地下の階数.Text = ent.階数.地階の階数.ToString()
                End If
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 棟名選択コンボボックスに項目を追加
    ''' </summary>
    ''' <param name="itemLista">項目リスト</param>
    Public Sub SetItemToSelectComboBox(ByVal itemLista As System.Collections.Generic.List(Of String))
        ' Items are appended without clearing the list, so calling this twice lists every building
        ' twice.
        For Each item As String In itemLista
            Me.ComboBox_棟名選択.Items.Add(item)
        Next
    End Sub
End Class
