''' <summary>
''' Windows Forms panel that copies one independent-part summary of a building between its controls
''' and a CALMETRO.Entity object. The parent application record must be assigned through the
''' 申請書_確認申請書_建築物 property before SetValues runs, because SetValues reads that record's 第六面 list and
''' 第三面 work type. The property setter also shows or hides the change-summary inputs. GetValues
''' reads the controls into a new entity and carries through 番号, 棟番号, 独立部分の名称 and 削除フラグ, which have
''' no controls and live only in properties. The Load handler and the certified-program radio
''' handler manage which inputs are enabled.
''' </summary>
Public Class 入力フォーム_建築物独立部分概要
    Inherits 入力フォーム_建築物独立部分概要_Base

    ''' <summary>
    ''' These four values have no control; SetValues stores them here so that GetValues can write
    ''' them back unchanged.
    ''' </summary>
    Public Property 番号 As Integer?
    Public Property 棟番号 As Integer?
    Public Property 独立部分の名称 As String
    Public Property 削除フラグ As Boolean?

    Public Property 申請書_確認申請書_建築物 As CALMETRO.Entity.申請書_確認申請書_建築物
        Set(value As CALMETRO.Entity.申請書_確認申請書_建築物)
            _申請書_確認申請書_建築物 = value
            ' The change-summary inputs are shown only when the application type is the
            ' plan-change application; a missing record or missing 基本情報 hides them.
            If _申請書_確認申請書_建築物 IsNot Nothing AndAlso _申請書_確認申請書_建築物.基本情報 IsNot Nothing Then
                If _申請書_確認申請書_建築物.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                    '棟の変更概要（建築物）入力欄を表示
                    Label_変更概要.Visible = True
                    TextBox_変更概要.Visible = True
                    Label_変更概要_説明.Visible = True
                    ' The margin is changed only in the visible branch; hiding the inputs leaves
                    ' whatever margin was set earlier.
                    Label_備考_説明.Margin = New Padding(3, 0, 3, 10)
                Else
                    '棟の変更概要（建築物）入力欄を非表示
                    Label_変更概要.Visible = False
                    TextBox_変更概要.Visible = False
                    Label_変更概要_説明.Visible = False
                End If
            Else
                '棟の変更概要（建築物）入力欄を非表示
                Label_変更概要.Visible = False
                TextBox_変更概要.Visible = False
                Label_変更概要_説明.Visible = False
            End If
        End Set
        Get
            Return _申請書_確認申請書_建築物
        End Get
    End Property

    ''' <summary>
    ''' Backing field; SetValues and the Load handler read it directly rather than through the
    ''' property.
    ''' </summary>
    Private _申請書_確認申請書_建築物 As CALMETRO.Entity.申請書_確認申請書_建築物

    '<summary>
    'フォームの入力値を取得する
    '</summary>
    Public Overrides Function GetValues() As CALMETRO.Entity.確認申請書_建築物_建築物独立部分概要
        ' Each call builds a fresh entity, so edits to a returned object never reach the form.
        Dim e As New CALMETRO.Entity.確認申請書_建築物_建築物独立部分概要
        With e

            .番号 = 番号
            .棟番号 = 棟番号
            .独立部分の名称 = 独立部分の名称

            '　計
            '　　（一）延べ面積
            .延べ面積 = TextBox_延べ面積.DecimalValue

            '　　（二）建築物の高さ等
            .建築物の高さ等.階数_地上 = TextBox_建築物の高さ等_階数_地上.IntegerValue
            .建築物の高さ等.階数_地下 = TextBox_建築物の高さ等_階数_地下.IntegerValue
            .建築物の高さ等.最高の高さ = TextBox_建築物の高さ等_最高の高さ.DecimalValue
            .建築物の高さ等.最高の軒の高さ = TextBox_建築物の高さ等_最高の軒の高さ.DecimalValue
            .建築物の高さ等.構造_主要 = ComboBox_建築物の高さ等_構造.Text
            .建築物の高さ等.構造_一部 = ComboBox_建築物の高さ等_構造_一部.Text

            '　　（三）特定構造計算基準又は特定増改築構造計算基準の別
            .特定構造計算基準又は特定増改築構造計算基準の別.特定構造計算基準 = RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.Checked
            .特定構造計算基準又は特定増改築構造計算基準の別.特定増改築構造計算基準 = RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.Checked

            '　　（四）構造計算の区分
            .構造計算の区分.建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 = RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Checked
            .構造計算の区分.建築基準法施行令第81条第2項第1号イに掲げる構造計算 = RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Checked
            .構造計算の区分.建築基準法施行令第81条第2項第1号ロに掲げる構造計算 = RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Checked
            .構造計算の区分.建築基準法施行令第81条第2項第2号イに掲げる構造計算 = RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Checked
            .構造計算の区分.建築基準法施行令第81条第3項に掲げる構造計算 = RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Checked

            '　　（五）構造計算に用いたプログラム
            .構造計算に用いたプログラム.名称 = TextBox_構造計算に用いたプログラム_名称.Text

            '　　大臣認定番号...ほか区分
            If RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Checked Then
                ' Only the checked branch writes; if neither program radio is checked, 大臣認定番号 and
                ' both 区分 flags keep the entity's defaults.
                .構造計算に用いたプログラム.大臣認定番号 = TextBox_構造計算に用いたプログラム_大臣認定番号.Text
                .構造計算に用いたプログラム.区分.認定を受けたプログラム = RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Checked
            ElseIf RadioButton_構造計算に用いたプログラム_その他のプログラム.Checked Then
                .構造計算に用いたプログラム.大臣認定番号 = String.Empty
                .構造計算に用いたプログラム.区分.その他のプログラム = RadioButton_構造計算に用いたプログラム_その他のプログラム.Checked
            End If

            '　　（六）建築基準法施行令第137条の２各号に定める基準の区分
            .建築基準法施行令第137条の2各号に定める基準の区分 = ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Text

            '　　（七）備考
            .備考.備考 = TextBox_備考.Text
            '　　（八）変更概要
            .備考.変更概要 = TextBox_変更概要.Text

            .削除フラグ = 削除フラグ
        End With
        Return e
    End Function

    '<summary>
    'フォームに値を設定する
    '</summary>
    Public Overrides Sub SetValues(entity As CALMETRO.Entity.確認申請書_建築物_建築物独立部分概要)
        With entity
            Me.番号 = .番号
            Me.棟番号 = .棟番号
            Me.独立部分の名称 = .独立部分の名称

            ' Counts the 第六面 entries that share this 棟番号; e.g. 棟番号 2, 番号 3 with two parts in 棟 2
            ' displays "2-3", while a single part displays just "2".
            If (From p In _申請書_確認申請書_建築物.確認申請書_建築物.第六面 Where p.棟番号.Value = 棟番号.Value Select p).Count > 1 Then
                Label_番号_表示.Text = String.Format("{0}-{1}", 棟番号, 番号)
            Else
                Label_番号_表示.Text = 棟番号.Value.ToString
            End If


            '　計
            '　　（一）延べ面積
            TextBox_延べ面積.Text = .延べ面積.ToString

            '　　（二）建築物の高さ等
            ComboBox_建築物の高さ等_構造.Text = .建築物の高さ等.構造_主要
            ComboBox_建築物の高さ等_構造_一部.Text = .建築物の高さ等.構造_一部
            TextBox_建築物の高さ等_最高の高さ.DecimalValue = .建築物の高さ等.最高の高さ
            TextBox_建築物の高さ等_最高の軒の高さ.DecimalValue = .建築物の高さ等.最高の軒の高さ
            TextBox_建築物の高さ等_階数_地上.IntegerValue = .建築物の高さ等.階数_地上
            TextBox_建築物の高さ等_階数_地下.IntegerValue = .建築物の高さ等.階数_地下

            '　　（三）特定構造計算基準又は特定増改築構造計算基準の別
            If .特定構造計算基準又は特定増改築構造計算基準の別.特定構造計算基準 Then
                RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.Checked = True
            ElseIf .特定構造計算基準又は特定増改築構造計算基準の別.特定増改築構造計算基準 Then
                RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.Checked = True
            End If

            '　　（四）構造計算の区分
            If .構造計算の区分.建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 Then
                RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Checked = True
            ElseIf .構造計算の区分.建築基準法施行令第81条第2項第1号イに掲げる構造計算 Then
                RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Checked = True
            ElseIf .構造計算の区分.建築基準法施行令第81条第2項第1号ロに掲げる構造計算 Then
                RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Checked = True
            ElseIf .構造計算の区分.建築基準法施行令第81条第2項第2号イに掲げる構造計算 Then
                RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Checked = True
            ElseIf .構造計算の区分.建築基準法施行令第81条第3項に掲げる構造計算 Then
                RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Checked = True
            End If

            '　　（五）構造計算に用いたプログラム
            TextBox_構造計算に用いたプログラム_名称.Text = .構造計算に用いたプログラム.名称
            ' Checking the certified radio fires its CheckedChanged handler, which enables the
            ' number box before its text is filled on the next line.
            If .構造計算に用いたプログラム.区分.認定を受けたプログラム Then
                RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Checked = True
                TextBox_構造計算に用いたプログラム_大臣認定番号.Text = .構造計算に用いたプログラム.大臣認定番号
            ElseIf .構造計算に用いたプログラム.区分.その他のプログラム Then
                RadioButton_構造計算に用いたプログラム_その他のプログラム.Checked = True
                TextBox_構造計算に用いたプログラム_大臣認定番号.Text = String.Empty
            End If

            '　　（六）建築基準法施行令第137条の２各号に定める基準の区分
            If _申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.新築 IsNot Nothing AndAlso
                _申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.新築.Value = True Then
                '新築の場合はフォームの初期値を使用
            Else
                ' The stored value is written only for non-new-build work; for new builds the
                ' combo keeps the default from the constructor's list and is disabled by the Load
                ' handler.
                ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Text = .建築基準法施行令第137条の2各号に定める基準の区分
            End If

            '　　（七）備考
            TextBox_備考.Text = .備考.備考
            '　　（八）変更概要
            TextBox_変更概要.Text = .備考.変更概要

            '　　（九）削除フラグ
            削除フラグ = .削除フラグ
        End With
    End Sub

    ''' <summary>
    ''' Both structure combos load the same list key, so the main and partial structure share one
    ''' set of choices.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.ComboBox_建築物の高さ等_構造.SetListItems("建築物_建築物別概要_構造")
        Me.ComboBox_建築物の高さ等_構造_一部.SetListItems("建築物_建築物別概要_構造")
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.SetListItems("建築物_建築基準法施行令第137条の2各号に掲げる範囲の区分")
    End Sub

    Private Sub 入力フォーム_建築物独立部分概要_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If any link in the chain is missing, the handler returns early and the 137条の2 combo
            ' stays enabled.
            If _申請書_確認申請書_建築物 Is Nothing OrElse
                _申請書_確認申請書_建築物.確認申請書_建築物 Is Nothing OrElse
                _申請書_確認申請書_建築物.確認申請書_建築物.第三面 Is Nothing OrElse
                _申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別 Is Nothing Then
                Return
            End If

            '新築の場合、「建築基準法施行令第137条の2各号に掲げる範囲の区分」の項目を入力不可にする
            If _申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.新築 IsNot Nothing Then
                If _申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.新築.Value = True Then
                    ' This runs only at form load, so the parent record has to be assigned before
                    ' the form is first shown for the combo to be disabled.
                    Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Enabled = False
                End If
            End If
        Catch ex As Exception
            ' Exceptions are handed to the base class's OnError instead of propagating out of the
            ' event.
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Only the certified-program radio is wired here; when it becomes unchecked, the number box is
    ''' cleared and disabled, matching the String.Empty that GetValues writes for other programs.
    ''' </summary>
    Private Sub RadioButton_構造計算に用いたプログラム_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.CheckedChanged
        Try
            With CType(sender, NormalRadioButton)
                If .Checked Then
                    TextBox_構造計算に用いたプログラム_大臣認定番号.Enabled = True
                Else
                    TextBox_構造計算に用いたプログラム_大臣認定番号.Text = String.Empty
                    TextBox_構造計算に用いたプログラム_大臣認定番号.Enabled = False
                End If
            End With
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub
End Class
