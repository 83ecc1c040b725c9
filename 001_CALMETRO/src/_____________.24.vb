' A Windows Forms panel for entering a structure summary. GetValues copies the controls into a new
' Entity.工作物の概要 and SetValues copies one back. Change handlers keep the construction-kind
' checkboxes consistent with one another. Choosing a kind code in the combo box looks up its name
' in the XML selection list and fills the name box. SetValues does not touch 番号, so GetValues
' returns whatever number was last assigned through the property.
Imports System.Xml.XPath

Public Class 入力フォーム_工作物の概要
    Inherits 入力フォーム_工作物の概要_Base

    Public Property 番号 As Integer?
        Get
            Return _番号
        End Get
        Set(ByVal value As Integer?)
            _番号 = value
            ' Assigning the number also refreshes its display label, so the label and the stored
            ' value stay in step.
            Me.Label_番号_表示.Text = Convert.ToString(_番号)
        End Set
    End Property
    Dim _番号 As Integer?

    Public Overrides Function GetValues() As Entity.工作物の概要
        Dim val As New Entity.工作物の概要
        With val
            .番号 = 番号
            .種類区分コード = ComboBox_種類_種類区分コード.Text
            .種類名称 = TextBox_種類_種類名称.Text
            .高さ = TextBox_高さ.DecimalValue
            .構造 = TextBox_構造.Text

            ' An unchecked box stores Nothing rather than False, so each flag holds either True or
            ' no value. SetValues turns a missing value back into an unchecked box.
            If CheckBox_工事種別_新築.Checked Then
                .工事種別.新築 = True
            Else
                .工事種別.新築 = Nothing
            End If
            If CheckBox_工事種別_増築.Checked Then
                .工事種別.増築 = True
            Else
                .工事種別.増築 = Nothing
            End If
            If CheckBox_工事種別_改築.Checked Then
                .工事種別.改築 = True
            Else
                .工事種別.改築 = Nothing
            End If
            If CheckBox_工事種別_その他.Checked Then
                .工事種別.その他 = True
            Else
                .工事種別.その他 = Nothing
            End If

            .工事種別_その他 = TextBox_工事種別_その他概要.Text
            .その他必要な事項 = TextBox_その他必要な事項.Text
        End With
        Return val
    End Function

    Public Overrides Sub SetValues(ByVal entity As Entity.工作物の概要)
        With entity
            ComboBox_種類_種類区分コード.Text = .種類区分コード
            TextBox_種類_種類名称.Text = .種類名称
            TextBox_高さ.Text = Convert.ToString(.高さ)
            TextBox_構造.Text = .構造

            ' The checkboxes are set before the その他 summary text. Changing them can raise the
            ' CheckedChanged handlers, which may clear that text, and the later assignment then
            ' restores the loaded text.
            CheckBox_工事種別_新築.Checked = If(.工事種別.新築.HasValue, .工事種別.新築.Value, False)
            CheckBox_工事種別_増築.Checked = If(.工事種別.増築.HasValue, .工事種別.増築.Value, False)
            CheckBox_工事種別_改築.Checked = If(.工事種別.改築.HasValue, .工事種別.改築.Value, False)
            CheckBox_工事種別_その他.Checked = If(.工事種別.その他.HasValue, .工事種別.その他.Value, False)

            TextBox_工事種別_その他概要.Text = .工事種別_その他
            TextBox_その他必要な事項.Text = .その他必要な事項
        End With

    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()
        '選択リストの設定
        ComboBox_種類_種類区分コード.SetListItems("工作物_用途区分")
    End Sub

#Region "イベント処理"
    ''' <summary>
    ''' This is a public Action field, not a VB Event. Callers assign it directly, and a click does
    ''' nothing while it is Nothing.
    ''' </summary>
    Public Event_工作物の概要を入力 As Action
    Private Sub Button_工作物の概要を入力_Click(sender As Object, e As EventArgs) Handles Button_工作物の概要を入力.Click
        Try
            If Event_工作物の概要を入力 IsNot Nothing Then
                Event_工作物の概要を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 新築 excludes the other three kinds. Checking it disables them, and unchecking it enables them
    ''' again.
    ''' </summary>
    Private Sub CheckBox_工事種別_新築_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_工事種別_新築.CheckedChanged
        Try
            If CheckBox_工事種別_新築.Checked = True Then
                Me.CheckBox_工事種別_増築.Enabled = False
                Me.CheckBox_工事種別_改築.Enabled = False
                Me.CheckBox_工事種別_その他.Enabled = False
            Else
                Me.CheckBox_工事種別_増築.Enabled = True
                Me.CheckBox_工事種別_改築.Enabled = True
                Me.CheckBox_工事種別_その他.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' This is the reverse of the 新築 rule: 新築 stays disabled while any of 増築, 改築 or その他 is checked.
    ''' When その他 is unchecked, its summary box is also disabled and emptied.
    ''' </summary>
    Private Sub CheckBox_工事種別_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_工事種別_増築.CheckedChanged, CheckBox_工事種別_改築.CheckedChanged, CheckBox_工事種別_その他.CheckedChanged
        Try
            If CheckBox_工事種別_増築.Checked = True _
                OrElse CheckBox_工事種別_改築.Checked = True _
                OrElse CheckBox_工事種別_その他.Checked = True Then
                Me.CheckBox_工事種別_新築.Enabled = False
            Else
                Me.CheckBox_工事種別_新築.Enabled = True
            End If

            If CheckBox_工事種別_その他.Checked = True Then
                Me.TextBox_工事種別_その他概要.Enabled = True
            Else
                Me.TextBox_工事種別_その他概要.Enabled = False
                Me.TextBox_工事種別_その他概要.Text = String.Empty
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ComboBox_種類_種類区分コード_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_種類_種類区分コード.SelectedIndexChanged
        Try
            ' The name is cleared first, so a missing list file or an unmatched code leaves the
            ' name box blank.
            TextBox_種類_種類名称.Text = String.Empty

            Dim path As String = AppSettings.GetFilePath_選択リスト()
            If System.IO.File.Exists(path) = False Then
                Return
            End If
            Dim xml As System.Xml.Linq.XDocument = System.Xml.Linq.XDocument.Load(path)
            ' The query selects the Item under 工作物_用途区分_名称 whose ID attribute equals the combo box
            ' text.
            Dim xe As System.Xml.Linq.XElement = xml.XPathSelectElement( _
                                          String.Format("選択リスト/工作物_用途区分_名称/Item[@ID='{0}']", ComboBox_種類_種類区分コード.Text))
            If xe IsNot Nothing Then
                ' The looked-up name is cut to 100 Shift_JIS bytes before it is shown.
                Me.TextBox_種類_種類名称.Text = WordCutB(xe.Value, 100)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Cuts word to at most lenB Shift_JIS bytes without splitting a full-width character, counting
    ''' 2 bytes per full-width character and 1 otherwise. For example, with lenB 5 and "あいう" (6
    ''' bytes), the count reaches 4 after "あい". Because one byte remains and "う" needs two, the
    ''' result is "あい".
    ''' </summary>
    Private Function WordCutB(ByVal word As String, ByVal lenB As Integer) As String
        Dim lenByte As Integer = _
            System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(word)
        Dim sb As New System.Text.StringBuilder

        If lenByte > lenB Then
            Dim byteCount As Integer = 0
            Dim c As String
            For i As Integer = 0 To word.Length - 1
                c = word.Substring(i, 1)
                '1文字が何バイトか調べる
                If Me.IsZenkaku(c) Then
                    byteCount += 2
                Else
                    byteCount += 1
                End If
                sb.Append(c)

                ' The loop stops at exactly lenB bytes. It also stops one byte short when the next
                ' character is full-width, because adding it would go past the limit.
                If byteCount = lenB Then
                    Exit For
                ElseIf byteCount + 1 = lenB Then
                    c = word.Substring(i + 1, 1)
                    If Me.IsZenkaku(c) Then
                        Exit For
                    End If
                End If
            Next i
        Else
            sb.Append(word)
        End If
        Return sb.ToString()
    End Function

    Private Function IsZenkaku(ByVal strMoji As String) As Boolean
        ' A character counts as full-width when its Shift_JIS byte count is twice its length: "あ"
        ' gives 2 bytes for 1 character, and "A" gives 1.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strMoji) = strMoji.Length * 2 Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

End Class
