' A Windows Forms panel that moves a structure summary between its controls and an Entity.工作物の概要:
' GetValues reads the controls into a new entity and SetValues writes an entity back into them.
' TextChanged handlers keep the area and count total labels up to date, and GetValues reads those
' labels rather than recomputing. CheckedChanged handlers keep 新築 exclusive of the other three
' work kinds, and picking a use code fills its name from the selection-list XML, cut to 100
' Shift_JIS bytes.
Option Explicit On

Imports System.Xml.XPath
Imports JalteVex8


Public Class 入力フォーム_工作物の概要2
    Inherits 入力フォーム_工作物の概要2_Base


#Region "プロパティ"

    ''' <summary>
    ''' Backing field; the setter also mirrors it into the display label, where Nothing shows as an
    ''' empty string.
    ''' </summary>
    Private _番号 As Integer?
    ''' <summary>番号</summary>
    Public Property 番号() As Integer?
        Get
            Return _番号
        End Get
        Set(ByVal Value As Integer?)
            _番号 = Value
            Me.Label_番号_表示.Text = Convert.ToString(_番号)
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Builds a fresh entity on every call, so callers never share state with the form.
    ''' </summary>
    Public Overrides Function GetValues() As Entity.工作物の概要
        Dim result As New Entity.工作物の概要

        With result
            .番号 = Me.番号

            '【イ．】
            .用途区分コード = Me.ComboBox_用途_用途区分コード.Text
            .用途名称 = Me.TextBox_用途_用途名称.Text

            '【ロ．】
            .高さ = Me.TextBox_高さ.DecimalValue

            '【ハ．】
            If Me.CheckBox_工事種別_新築.Checked Then .工事種別.新築 = True Else .工事種別.新築 = Nothing
            ' An unchecked box is stored as Nothing rather than False; SetValues maps Nothing back
            ' to unchecked through If(x, False).
            If Me.CheckBox_工事種別_増築.Checked Then .工事種別.増築 = True Else .工事種別.増築 = Nothing
            If Me.CheckBox_工事種別_改築.Checked Then .工事種別.改築 = True Else .工事種別.改築 = Nothing
            If Me.CheckBox_工事種別_その他.Checked Then .工事種別.その他 = True Else .工事種別.その他 = Nothing
            .工事種別_その他 = Me.TextBox_工事種別_その他概要.Text

            '【ニ．】
            .築造面積_申請部分 = Me.TextBox_築造面積_申請部分.DecimalValue
            .築造面積_申請以外の部分 = Me.TextBox_築造面積_申請以外の部分.DecimalValue
            ' Totals come from the labels that the ShowResult handlers last wrote, so they reflect
            ' the latest edit of either part field.
            .築造面積_合計 = Me.Label_築造面積_合計.GetDecimalValue

            '【ホ．】
            .工作物の数_申請部分 = Me.TextBox_工作物の数_申請部分.DecimalValue
            .工作物の数_申請以外の部分 = Me.TextBox_工作物の数_申請以外の部分.DecimalValue
            .工作物の数_合計 = Me.Label_工作物の数_合計.GetDecimalValue

            '【ヘ．】
            .その他必要な事項 = Me.TextBox_その他必要な事項.Text

        End With

        Return result

    End Function

    ''' <summary>
    ''' 番号 and the two totals are not written here; assigning the part fields raises TextChanged,
    ''' which rebuilds the total labels.
    ''' </summary>
    Public Overrides Sub SetValues(ByVal values As Entity.工作物の概要)
        With values
            '【イ．】
            Me.ComboBox_用途_用途区分コード.Text = .用途区分コード
            ' Written after the code, so if setting the code raises SelectedIndexChanged, the
            ' looked-up name is replaced by the stored one.
            Me.TextBox_用途_用途名称.Text = .用途名称

            '【ロ．】
            Me.TextBox_高さ.Text = Convert.ToString(.高さ)

            '【ハ．】
            Me.CheckBox_工事種別_新築.Checked = If(.工事種別.新築, False)
            Me.CheckBox_工事種別_増築.Checked = If(.工事種別.増築, False)
            Me.CheckBox_工事種別_改築.Checked = If(.工事種別.改築, False)
            Me.CheckBox_工事種別_その他.Checked = If(.工事種別.その他, False)
            ' Written after the check boxes, so the その他 handler clearing this box when その他 turns
            ' off cannot erase the stored text.
            Me.TextBox_工事種別_その他概要.Text = .工事種別_その他

            '【ニ．】
            Me.TextBox_築造面積_申請部分.Text = Convert.ToString(.築造面積_申請部分)
            Me.TextBox_築造面積_申請以外の部分.Text = Convert.ToString(.築造面積_申請以外の部分)

            '【ホ．】
            Me.TextBox_工作物の数_申請部分.Text = Convert.ToString(.工作物の数_申請部分)
            Me.TextBox_工作物の数_申請以外の部分.Text = Convert.ToString(.工作物の数_申請以外の部分)

            '【ヘ．】
            Me.TextBox_その他必要な事項.Text = .その他必要な事項

        End With
    End Sub

#Region "イベント"

    ''' <summary>
    ''' The use-code list is filled after InitializeComponent because the combo box does not exist
    ''' before that call.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.ComboBox_用途_用途区分コード.SetListItems("工作物2_用途区分")
    End Sub


    ''' <summary>【工作物の概要】を入力するボタンをクリックしたときの処理</summary>
    Public Event_工作物の概要を入力 As Action
    ''' <summary>
    ''' Forwards the click to whatever delegate the owner assigned; with none assigned the click
    ''' does nothing, and any exception goes to OnError.
    ''' </summary>
    Private Sub Button_工作物の概要を入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_工作物の概要を入力.Click
        Try
            If Me.Event_工作物の概要を入力 IsNot Nothing Then
                Me.Event_工作物の概要を入力.Invoke()
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>築造面積の合計</summary>
    Private Sub ShowResult_築造面積(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_築造面積_申請以外の部分.TextChanged, TextBox_築造面積_申請部分.TextChanged
        Try
            Dim decimalValue As Decimal '計算用変数
            ' The total is blanked only when both parts are blank; otherwise the parts go through
            ' ValDecimal and are added.
            If Me.TextBox_築造面積_申請部分.Text <> String.Empty OrElse Me.TextBox_築造面積_申請以外の部分.Text <> String.Empty Then
                decimalValue = CommonTools.ValDecimal(Me.TextBox_築造面積_申請部分.Text) + CommonTools.ValDecimal(Me.TextBox_築造面積_申請以外の部分.Text)
                ' With N2, parts worth 12.5 and 3 display as "15.50".
                Me.Label_築造面積_合計.Text = decimalValue.ToString("N2")

            Else
                Me.Label_築造面積_合計.Text = String.Empty
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>工作物の数の合計</summary>
    Private Sub ShowResult_工作物の数(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_工作物の数_申請以外の部分.TextChanged, TextBox_工作物の数_申請部分.TextChanged
        Try
            Dim decimalValue As Decimal '計算用変数
            If Me.TextBox_工作物の数_申請部分.Text <> String.Empty OrElse Me.TextBox_工作物の数_申請以外の部分.Text <> String.Empty Then
                decimalValue = CommonTools.ValDecimal(Me.TextBox_工作物の数_申請部分.Text) + CommonTools.ValDecimal(Me.TextBox_工作物の数_申請以外の部分.Text)
                ' Counts use plain ToString, so parts worth 2 and 3 display as "5" with no fixed
                ' decimals.
                Me.Label_工作物の数_合計.Text = decimalValue.ToString()

            Else
                Me.Label_工作物の数_合計.Text = String.Empty
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>工事種別新築チェック</summary>
    Private Sub CheckBox_工事種別_新築_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_工事種別_新築.CheckedChanged
        Try
            ' Together with the handler below, this keeps 新築 and the other three kinds from being
            ' checked at the same time.
            If Me.CheckBox_工事種別_新築.Checked = True Then
                Me.CheckBox_工事種別_増築.Enabled = False
                Me.CheckBox_工事種別_改築.Enabled = False
                Me.CheckBox_工事種別_その他.Enabled = False
            Else
                Me.CheckBox_工事種別_増築.Enabled = True
                Me.CheckBox_工事種別_改築.Enabled = True
                Me.CheckBox_工事種別_その他.Enabled = True
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>工事種別増築・改築・その他チェック</summary>
    Private Sub CheckBox_工事種別_増築_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_工事種別_その他.CheckedChanged, CheckBox_工事種別_改築.CheckedChanged, CheckBox_工事種別_増築.CheckedChanged
        Try
            If Me.CheckBox_工事種別_増築.Checked = True OrElse Me.CheckBox_工事種別_改築.Checked = True OrElse Me.CheckBox_工事種別_その他.Checked = True Then
                Me.CheckBox_工事種別_新築.Enabled = False
            Else
                Me.CheckBox_工事種別_新築.Enabled = True
            End If

            ' The description box is editable only while その他 is checked, and unchecking empties it
            ' so no stale text reaches GetValues.
            If Me.CheckBox_工事種別_その他.Checked = True Then
                Me.TextBox_工事種別_その他概要.Enabled = True
            Else
                Me.TextBox_工事種別_その他概要.Enabled = False
                Me.TextBox_工事種別_その他概要.Text = String.Empty
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>用途区分の選択変更時に用途名称を設定</summary>
    Private Sub ComboBox_用途_用途区分コード_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_用途_用途区分コード.SelectedIndexChanged
        Try
            ' The name is cleared first, so a missing file or an unmatched code leaves it blank
            ' instead of showing the previous name.
            Me.TextBox_用途_用途名称.Text = String.Empty
            Dim XMLFile As String = AppSettings.GetFilePath_選択リスト()
            Dim doc As XDocument
            If System.IO.File.Exists(XMLFile) Then
                doc = XDocument.Load(XMLFile)
            Else
                Return
            End If
            ' Looks up the Item whose ID attribute equals the combo text and uses only the first
            ' match.
            Dim query As XElement = doc.XPathSelectElement(String.Format("選択リスト/工作物2_用途区分_名称/Item[@ID='{0}']", Me.ComboBox_用途_用途区分コード.Text))

            If query Is Nothing = False Then
                Me.TextBox_用途_用途名称.Text = WordCutB(query.Value, 100)
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Copies characters while keeping a running Shift_JIS byte count (2 for two-byte, 1 otherwise)
    ''' and stops at lenB. If only one byte remains and the next character is two-byte, it stops
    ''' early. For example, with lenB 100 and 99 bytes used, a following two-byte character gives a
    ''' 99-byte result. Text within the limit is returned whole.
    ''' </summary>
    Private Function WordCutB(ByVal word As String, ByVal lenB As Integer) As String
        '長さ調節
        Dim tmpByte As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(word)
        Dim returnString As New System.Text.StringBuilder
        If tmpByte > lenB Then
            Dim countB As Integer = 0
            Dim moji As String
            For i As Integer = 0 To word.Length - 1
                moji = word.Substring(i, 1)
                If IsZenkaku(moji) Then
                    countB += 2
                Else
                    countB += 1
                End If
                returnString.Append(moji)
                If countB = lenB Then
                    'ぴったり指定の長さに達した
                    Exit For
                ElseIf countB + 1 = lenB Then
                    '次が全角だったら超えるのでその前で切る
                    Dim sMoji As String = word.Substring(i + 1, 1)
                    If IsZenkaku(sMoji) Then
                        Exit For
                    End If
                End If
            Next i
        Else
            returnString.Append(word)
        End If
        Return returnString.ToString
    End Function
    ''' <summary>
    ''' A single character counts as two-byte when its Shift_JIS byte count is twice its length,
    ''' which means 2 bytes for one character.
    ''' </summary>
    Private Function IsZenkaku(ByVal strMoji As String) As Boolean
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strMoji) = strMoji.Length * 2 Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

End Class
