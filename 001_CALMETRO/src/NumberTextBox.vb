''' <summary>
''' 数値入力用テキストボックス
''' </summary>
''' <remarks>
''' Only digits can be typed, a "." when DecimalDigit is above 0 (at most DecimalDigit places), and a
''' leading "-" when MinusPermit is True. An empty box has the value Nothing.
''' </remarks>
Public Class NumberTextBox
    Inherits NormalTextBox

    ''' <summary>
    ''' 小数点以下の桁数（0 は整数のみ）
    ''' </summary>
    Public Property DecimalDigit As Integer

    ''' <summary>
    ''' マイナス値の入力を許可するか
    ''' </summary>
    Public Property MinusPermit As Boolean

    ''' <summary>
    ''' 値を表示する際に小数点以下の末尾の0を除去するか（1.500 → 1.5）
    ''' </summary>
    Public Property TrimDecimalEndZero As Boolean

    ''' <summary>
    ''' 数値。設定すると Text をその値で書き直す（Nothing は空欄）。
    ''' </summary>
    Public Property DecimalValue As Decimal?
        Get
            Dim value As Decimal
            If Decimal.TryParse(Me.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, value) Then Return value
            Return Nothing
        End Get
        Set(value As Decimal?)
            If value.HasValue Then
                Dim shown As String = value.Value.ToString(Globalization.CultureInfo.CurrentCulture)
                Me.Text = If(Me.TrimDecimalEndZero, CommonTools.TrimDecimalEndZero(shown), shown)
            Else
                Me.Text = String.Empty
            End If
        End Set
    End Property

    ''' <summary>
    ''' 整数値（小数部は切り捨て）。設定すると Text をその値で書き直す。
    ''' </summary>
    Public Property IntegerValue As Integer?
        Get
            Dim value As Decimal? = Me.DecimalValue
            If value.HasValue Then Return CInt(Decimal.Truncate(value.Value))
            Return Nothing
        End Get
        Set(value As Integer?)
            Me.DecimalValue = value
        End Set
    End Property

    ''' <summary>
    ''' 入力後の文字列が規則に合わないキーを受け付けない
    ''' </summary>
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
        Dim newText As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength).Insert(Me.SelectionStart, e.KeyChar)
        e.Handled = Not IsNumberText(newText)
    End Sub

    ''' <summary>
    ''' 入力途中の文字列として許されるか（"-" や "1." も可）
    ''' </summary>
    Private Function IsNumberText(value As String) As Boolean
        Dim pattern As String = "^" & If(Me.MinusPermit, "-?", "") & "[0-9]*" &
            If(Me.DecimalDigit > 0, "(\.[0-9]{0," & Me.DecimalDigit & "})?", "") & "$"
        Return System.Text.RegularExpressions.Regex.IsMatch(value, pattern)
    End Function
End Class
