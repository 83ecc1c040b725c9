''' <summary>
''' 標準ラベル
''' </summary>
''' <remarks>Style chooses the look: a plain label, a heading bar, or the look of the parent.</remarks>
Public Class NormalLabel
    Inherits Label

    ''' <summary>
    ''' ラベルの表示スタイル
    ''' </summary>
    Public Enum EnumStyle
        ''' <summary>通常の項目名</summary>
        Normal
        ''' <summary>見出し（白文字・SlateBlue の帯）</summary>
        Title
        ''' <summary>親コントロールの配色に従う</summary>
        Parent
    End Enum

    Private _style As EnumStyle = EnumStyle.Normal

    ''' <summary>
    ''' 表示スタイル。Title は見出しの配色にし、Parent は背景を親コントロールに合わせる。
    ''' </summary>
    Public Property Style() As EnumStyle
        Get
            Return _style
        End Get
        Set(ByVal value As EnumStyle)
            _style = value
            Select Case value
                Case EnumStyle.Title
                    Me.BackColor = Color.SlateBlue
                    Me.ForeColor = Color.White
                Case EnumStyle.Parent
                    Me.ResetBackColor()
            End Select
        End Set
    End Property

    ''' <summary>
    ''' 表示中の数値を取得する
    ''' </summary>
    ''' <returns>Text as a number, group separators allowed; Nothing when Text is blank or not a number.</returns>
    Public Function GetDecimalValue() As Decimal?
        Dim value As Decimal
        If Decimal.TryParse(Me.Text, Globalization.NumberStyles.Number, Nothing, value) Then
            Return value
        End If
        Return Nothing
    End Function
End Class
