' Edits one 建築工事届_住宅部分の概要 record in a form built on 入力フォーム_住宅部分の概要_Base. SetValues copies a record
' into the controls, and GetValues reads the controls back into a new record. Both methods use the
' same "1"/"2"/"3" codes, so a record survives the round trip. Change handlers keep the sub-option
' panels and the four 戸数/床面積 rows enabled only while their parent choice is selected. The clear
' button resets every control, which fires those same handlers.
Imports CALMETRO.Entity

Public Class 入力フォーム_住宅部分の概要
    Inherits CALMETRO.入力フォーム_住宅部分の概要_Base

#Region "プロパティ"

    ''' <summary>
    ''' Holds the item number shown in the caption. GetValues copies it into the record, but
    ''' SetValues never reads it back, so the caller sets it separately.
    ''' </summary>
    Private _番号 As Integer?
    ''' <summary>
    ''' 項番取得、設定
    ''' </summary>
    Public Property 番号() As Integer?
        Get
            Return _番号
        End Get
        Set(ByVal value As Integer?)
            _番号 = value
            Me.Label_住宅部分の概要.Text = "　住宅部分の概要" & Convert.ToString(_番号)
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    Public Sub New()
        ' Passes an empty list, so the combo ends up holding only the blank entry.
        Me.New(New List(Of 建築工事届_一の建築物ごとの内容))
    End Sub

    Public Sub New(ByVal entityList As List(Of 建築工事届_一の建築物ごとの内容))
        MyBase.New()

        Me.InitializeComponent()
        Me.ComboBox_番号.Items.Clear()
        ' The blank first entry lets the user pick no number. GetValues then leaves 表示番号 unset.
        Me.ComboBox_番号.Items.Add(String.Empty)
        For Each entity As 建築工事届_一の建築物ごとの内容 In entityList
            ' Records that report IsEmpty are skipped, so only filled-in buildings can be chosen.
            If Not entity.IsEmpty Then
                Me.ComboBox_番号.Items.Add(entity.番号)
            End If
        Next

    End Sub

#End Region

#Region "publicメソッド"

    ''' <summary>
    ''' Builds a new record from the current control state. Only checked options are written;
    ''' unchecked radio sub-options and missing choices stay at whatever the new entity starts with.
    ''' </summary>
    Public Overrides Function GetValues() As 建築工事届_住宅部分の概要
        Dim entity As New 建築工事届_住宅部分の概要

        With entity
            .番号 = Me.番号
            ' An empty combo text skips 表示番号 entirely rather than converting an empty string.
            If Not String.IsNullOrEmpty(Me.ComboBox_番号.Text) Then
                .表示番号 = CommonTools.ValInt(Me.ComboBox_番号.Text)
            End If

            ' 種類 "1" means 新設 and "2" means その他, the same codes SetValues tests. Only the
            ' sub-option under the checked main choice is read, and the first checked one wins.
            If Me.RadioButton_新設とその他の別_新設.Checked Then
                .新設とその他の別.種類 = "1"
                If Me.RadioButton_新設とその他の別_新設_新築.Checked Then
                    .新設とその他の別.新設.新築 = True
                ElseIf Me.RadioButton_新設とその他の別_新設_増築.Checked Then
                    .新設とその他の別.新設.増築 = True
                ElseIf Me.RadioButton_新設とその他の別_新設_改築.Checked Then
                    .新設とその他の別.新設.改築 = True
                End If
            ElseIf Me.RadioButton_新設とその他の別_その他.Checked Then
                .新設とその他の別.種類 = "2"
                If Me.RadioButton_新設とその他の別_その他_増築.Checked Then
                    .新設とその他の別.その他.増築 = True
                ElseIf Me.RadioButton_新設とその他の別_その他_改築.Checked Then
                    .新設とその他の別.その他.改築 = True
                End If
            End If

            .資金.民間資金 = Me.CheckBox_資金_民間資金.Checked
            .資金.公営 = Me.CheckBox_資金_公営.Checked
            .資金.独立行政法人住宅金融支援機構 = Me.CheckBox_資金_独立行政法人住宅金融支援機構.Checked
            .資金.独立行政法人都市再生機構 = Me.CheckBox_資金_独立行政法人都市再生機構.Checked
            .資金.その他 = Me.CheckBox_資金_その他.Checked

            ' Exactly one 建築工法 flag becomes True, and only if one radio is checked. If none is
            ' checked, all three stay at their defaults.
            If Me.RadioButton_建築工法_在来工法.Checked Then
                .建築工法.在来工法 = True
            ElseIf Me.RadioButton_建築工法_プレハブ工法.Checked Then
                .建築工法.プレハブ工法 = True
            ElseIf Me.RadioButton_建築工法_枠組壁工法.Checked Then
                .建築工法.枠組壁工法 = True
            End If

            ' Maps the two radio groups to codes "1" to "3" in the order shown. SetValues reverses
            ' these same mappings.
            If Me.RadioButton_住宅の種類_専用住宅.Checked Then
                .種類.種類1 = "1"
            ElseIf Me.RadioButton_住宅の種類_併用住宅.Checked Then
                .種類.種類1 = "2"
            ElseIf Me.RadioButton_住宅の種類_その他の住宅.Checked Then
                .種類.種類1 = "3"
            End If

            If Me.RadioButton_住宅の建て方_一戸建住宅.Checked Then
                .種類.種類2 = "1"
            ElseIf Me.RadioButton_住宅の建て方_長屋建住宅.Checked Then
                .種類.種類2 = "2"
            ElseIf Me.RadioButton_住宅の建て方_共同住宅.Checked Then
                .種類.種類2 = "3"
            End If

            .利用関係.持家 = Me.CheckBox_利用関係_持家.Checked
            .利用関係.貸家 = Me.CheckBox_利用関係_貸家.Checked
            .利用関係.給与住宅 = Me.CheckBox_利用関係_給与住宅.Checked
            .利用関係.分譲住宅 = Me.CheckBox_利用関係_分譲住宅.Checked

            ' Row n of 戸数 and of 床面積 belongs to the n-th 利用関係 checkbox (持家=1, 貸家=2, 給与住宅=3,
            ' 分譲住宅=4). Disabled rows are still read here.
            .戸数.戸数1 = Me.TextBox_戸数_1.IntegerValue
            .戸数.戸数2 = Me.TextBox_戸数_2.IntegerValue
            .戸数.戸数3 = Me.TextBox_戸数_3.IntegerValue
            .戸数.戸数4 = Me.TextBox_戸数_4.IntegerValue

            .工事部分の床面積の合計.工事部分の床面積の合計1 = Me.TextBox_工事部分の床面積の合計_1.DecimalValue
            .工事部分の床面積の合計.工事部分の床面積の合計2 = Me.TextBox_工事部分の床面積の合計_2.DecimalValue
            .工事部分の床面積の合計.工事部分の床面積の合計3 = Me.TextBox_工事部分の床面積の合計_3.DecimalValue
            .工事部分の床面積の合計.工事部分の床面積の合計4 = Me.TextBox_工事部分の床面積の合計_4.DecimalValue
        End With

        Return entity
    End Function

    ''' <summary>
    ''' Loads a record into the controls. Nullable flags are treated as unchecked when they have no
    ''' value.
    ''' </summary>
    Public Overrides Sub SetValues(ByVal entity As 建築工事届_住宅部分の概要)

        With entity
            Me.ComboBox_番号.Text = .表示番号.ToString()
            ' Selecting the main radio first fires the shared CheckedChanged handler, which
            ' enables the matching panel. The explicit clearing of the other group's sub-radios
            ' keeps the result the same however that handler runs.
            If .新設とその他の別.種類 = "1" Then
                Me.RadioButton_新設とその他の別_新設.Checked = True
                Me.RadioButton_新設とその他の別_新設_新築.Checked = If(.新設とその他の別.新設.新築.HasValue, .新設とその他の別.新設.新築.Value, False)
                Me.RadioButton_新設とその他の別_新設_増築.Checked = If(.新設とその他の別.新設.増築.HasValue, .新設とその他の別.新設.増築.Value, False)
                Me.RadioButton_新設とその他の別_新設_改築.Checked = If(.新設とその他の別.新設.改築.HasValue, .新設とその他の別.新設.改築.Value, False)
                Me.RadioButton_新設とその他の別_その他_増築.Checked = False
                Me.RadioButton_新設とその他の別_その他_改築.Checked = False
            ' A 種類 other than "1" or "2" leaves both groups exactly as they were.
            ElseIf .新設とその他の別.種類 = "2" Then
                Me.RadioButton_新設とその他の別_その他.Checked = True
                Me.RadioButton_新設とその他の別_その他_増築.Checked = If(.新設とその他の別.その他.増築.HasValue, .新設とその他の別.その他.増築.Value, False)
                Me.RadioButton_新設とその他の別_その他_改築.Checked = If(.新設とその他の別.その他.改築.HasValue, .新設とその他の別.その他.改築.Value, False)
                Me.RadioButton_新設とその他の別_新設_新築.Checked = False
                Me.RadioButton_新設とその他の別_新設_増築.Checked = False
                Me.RadioButton_新設とその他の別_新設_改築.Checked = False
            End If
            ' If(HasValue, Value, False) maps Nothing to unchecked, e.g. 公営 = Nothing unchecks
            ' CheckBox_資金_公営.
            Me.CheckBox_資金_民間資金.Checked = If(.資金.民間資金.HasValue, .資金.民間資金.Value, False)
            Me.CheckBox_資金_公営.Checked = If(.資金.公営.HasValue, .資金.公営.Value, False)
            Me.CheckBox_資金_独立行政法人住宅金融支援機構.Checked = If(.資金.独立行政法人住宅金融支援機構.HasValue, .資金.独立行政法人住宅金融支援機構.Value, False)
            Me.CheckBox_資金_独立行政法人都市再生機構.Checked = If(.資金.独立行政法人都市再生機構.HasValue, .資金.独立行政法人都市再生機構.Value, False)
            Me.CheckBox_資金_その他.Checked = If(.資金.その他.HasValue, .資金.その他.Value, False)

            ' Checks the first True flag in the order 在来, プレハブ, 枠組壁. If none is True, the current
            ' radio selection is left as it is.
            If .建築工法.在来工法 Then
                Me.RadioButton_建築工法_在来工法.Checked = True
            ElseIf .建築工法.プレハブ工法 Then
                Me.RadioButton_建築工法_プレハブ工法.Checked = True
            ElseIf .建築工法.枠組壁工法 Then
                Me.RadioButton_建築工法_枠組壁工法.Checked = True
            End If

            ' Unknown or empty codes match no Case and leave the existing radio selection
            ' unchanged.
            Select Case .種類.種類1
                Case "1"
                    Me.RadioButton_住宅の種類_専用住宅.Checked = True
                Case "2"
                    Me.RadioButton_住宅の種類_併用住宅.Checked = True
                Case "3"
                    Me.RadioButton_住宅の種類_その他の住宅.Checked = True
            End Select

            Select Case .種類.種類2
                Case "1"
                    Me.RadioButton_住宅の建て方_一戸建住宅.Checked = True
                Case "2"
                    Me.RadioButton_住宅の建て方_長屋建住宅.Checked = True
                Case "3"
                    Me.RadioButton_住宅の建て方_共同住宅.Checked = True
            End Select

            ' Each change here fires the matching CheckedChanged handler, which enables or
            ' disables row 1 to 4 before the text is filled in below.
            Me.CheckBox_利用関係_持家.Checked = If(.利用関係.持家.HasValue, .利用関係.持家.Value, False)
            Me.CheckBox_利用関係_貸家.Checked = If(.利用関係.貸家.HasValue, .利用関係.貸家.Value, False)
            Me.CheckBox_利用関係_給与住宅.Checked = If(.利用関係.給与住宅.HasValue, .利用関係.給与住宅.Value, False)
            Me.CheckBox_利用関係_分譲住宅.Checked = If(.利用関係.分譲住宅.HasValue, .利用関係.分譲住宅.Value, False)

            ' Convert.ToString writes an empty string for a Nothing count, so an absent value
            ' shows as a blank box.
            Me.TextBox_戸数_1.Text = Convert.ToString(.戸数.戸数1)
            Me.TextBox_戸数_2.Text = Convert.ToString(.戸数.戸数2)
            Me.TextBox_戸数_3.Text = Convert.ToString(.戸数.戸数3)
            Me.TextBox_戸数_4.Text = Convert.ToString(.戸数.戸数4)

            ' Floor areas use the same conversion, so a Nothing area also becomes blank text.
            Me.TextBox_工事部分の床面積の合計_1.Text = Convert.ToString(.工事部分の床面積の合計.工事部分の床面積の合計1)
            Me.TextBox_工事部分の床面積の合計_2.Text = Convert.ToString(.工事部分の床面積の合計.工事部分の床面積の合計2)
            Me.TextBox_工事部分の床面積の合計_3.Text = Convert.ToString(.工事部分の床面積の合計.工事部分の床面積の合計3)
            Me.TextBox_工事部分の床面積の合計_4.Text = Convert.ToString(.工事部分の床面積の合計.工事部分の床面積の合計4)
        End With

    End Sub

#End Region

#Region "privateメソッド"

    ''' <summary>
    ''' 新設とその他の別.新設・その他ラジオボタン.チェックが変更された時の動作
    ''' </summary>
    Private Sub RadioButton_新設とその他の別_新設_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_新設とその他の別_新設.CheckedChanged, RadioButton_新設とその他の別_その他.CheckedChanged

        Try
            ' Both panels are disabled first, then only the one under the checked main radio is
            ' re-enabled. One handler serves both radios, so each change leaves exactly one panel
            ' enabled, or none.
            Me.Panel_新設とその他の別_新設.Enabled = False
            Me.Panel_新設とその他の別_その他.Enabled = False

            If Me.RadioButton_新設とその他の別_新設.Checked Then
                Me.Panel_新設とその他の別_新設.Enabled = True
            ElseIf Not Me.RadioButton_新設とその他の別_新設.Checked Then
                Me.RadioButton_新設とその他の別_新設_新築.Checked = False
                Me.RadioButton_新設とその他の別_新設_増築.Checked = False
                Me.RadioButton_新設とその他の別_新設_改築.Checked = False
            End If

            If Me.RadioButton_新設とその他の別_その他.Checked Then
                Me.Panel_新設とその他の別_その他.Enabled = True
            ElseIf Not Me.RadioButton_新設とその他の別_その他.Checked Then
                Me.RadioButton_新設とその他の別_その他_増築.Checked = False
                Me.RadioButton_新設とその他の別_その他_改築.Checked = False
            End If

        Catch ex As Exception
            ' Errors are passed to OnError with True rather than thrown out of the UI event.
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 利用関係.持家チェックが変更された時の動作
    ''' </summary>
    Private Sub CheckBox_利用関係_持家_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_利用関係_持家.CheckedChanged

        Try
            ' When checked, focus is kept on the checkbox, and row 1 of 戸数 and 床面積 is enabled.
            ' Unchecking only disables the row; its text is kept.
            If Me.CheckBox_利用関係_持家.Checked Then
                Me.CheckBox_利用関係_持家.Focus()
                Me.Panel_戸数_1.Enabled = True
                Me.Panel_工事部分の床面積の合計_1.Enabled = True
            Else
                Me.Panel_戸数_1.Enabled = False
                Me.Panel_工事部分の床面積の合計_1.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 利用関係.貸家チェックが変更された時の動作
    ''' </summary>
    Private Sub CheckBox_利用関係_貸家_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_利用関係_貸家.CheckedChanged

        Try
            ' Controls row 2 in the same way as 持家 does row 1, but without moving focus.
            If Me.CheckBox_利用関係_貸家.Checked Then
                Me.Panel_戸数_2.Enabled = True
                Me.Panel_工事部分の床面積の合計_2.Enabled = True
            Else
                Me.Panel_戸数_2.Enabled = False
                Me.Panel_工事部分の床面積の合計_2.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 利用関係.給与住宅チェックが変更された時の動作
    ''' </summary>
    Private Sub CheckBox_利用関係_給与住宅_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_利用関係_給与住宅.CheckedChanged

        Try
            ' Controls row 3 of 戸数 and 床面積.
            If Me.CheckBox_利用関係_給与住宅.Checked Then
                Me.Panel_戸数_3.Enabled = True
                Me.Panel_工事部分の床面積の合計_3.Enabled = True
            Else
                Me.Panel_戸数_3.Enabled = False
                Me.Panel_工事部分の床面積の合計_3.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 利用関係.分譲住宅チェックが変更された時の動作
    ''' </summary>
    Private Sub CheckBox_利用関係_分譲住宅_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_利用関係_分譲住宅.CheckedChanged

        Try
            ' Controls row 4 of 戸数 and 床面積.
            If Me.CheckBox_利用関係_分譲住宅.Checked Then
                Me.Panel_戸数_4.Enabled = True
                Me.Panel_工事部分の床面積の合計_4.Enabled = True
            Else
                Me.Panel_戸数_4.Enabled = False
                Me.Panel_工事部分の床面積の合計_4.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' クリアボタンクリック
    ''' </summary>
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click

        Try
            ' An empty combo text makes GetValues skip 表示番号.
            Me.ComboBox_番号.Text = String.Empty

            ' Unchecking a main radio fires the shared handler, which disables both sub-panels.
            ' The sub-radios are also cleared here directly.
            Me.RadioButton_新設とその他の別_新設.Checked = False
            Me.RadioButton_新設とその他の別_新設_新築.Checked = False
            Me.RadioButton_新設とその他の別_新設_増築.Checked = False
            Me.RadioButton_新設とその他の別_新設_改築.Checked = False
            Me.RadioButton_新設とその他の別_その他.Checked = False
            Me.RadioButton_新設とその他の別_その他_増築.Checked = False
            Me.RadioButton_新設とその他の別_その他_改築.Checked = False

            Me.CheckBox_資金_民間資金.Checked = False
            Me.CheckBox_資金_公営.Checked = False
            Me.CheckBox_資金_独立行政法人住宅金融支援機構.Checked = False
            Me.CheckBox_資金_独立行政法人都市再生機構.Checked = False
            Me.CheckBox_資金_その他.Checked = False

            Me.RadioButton_建築工法_在来工法.Checked = False
            Me.RadioButton_建築工法_プレハブ工法.Checked = False
            Me.RadioButton_建築工法_枠組壁工法.Checked = False

            Me.RadioButton_住宅の種類_専用住宅.Checked = False
            Me.RadioButton_住宅の種類_併用住宅.Checked = False
            Me.RadioButton_住宅の種類_その他の住宅.Checked = False

            Me.RadioButton_住宅の建て方_一戸建住宅.Checked = False
            Me.RadioButton_住宅の建て方_長屋建住宅.Checked = False
            Me.RadioButton_住宅の建て方_共同住宅.Checked = False

            ' Unchecking each checkbox fires its handler, so all four 戸数/床面積 rows end up disabled
            ' before their text is emptied below.
            Me.CheckBox_利用関係_持家.Checked = False
            Me.CheckBox_利用関係_貸家.Checked = False
            Me.CheckBox_利用関係_給与住宅.Checked = False
            Me.CheckBox_利用関係_分譲住宅.Checked = False

            ' Empty text is what SetValues produces for Nothing values, so a cleared form looks
            ' like an empty record.
            Me.TextBox_戸数_1.Text = String.Empty
            Me.TextBox_戸数_2.Text = String.Empty
            Me.TextBox_戸数_3.Text = String.Empty
            Me.TextBox_戸数_4.Text = String.Empty

            Me.TextBox_工事部分の床面積の合計_1.Text = String.Empty
            Me.TextBox_工事部分の床面積の合計_2.Text = String.Empty
            Me.TextBox_工事部分の床面積の合計_3.Text = String.Empty
            Me.TextBox_工事部分の床面積の合計_4.Text = String.Empty

        Catch ex As Exception
            OnError(ex, True)
        End Try
  
    End Sub
#End Region

End Class
