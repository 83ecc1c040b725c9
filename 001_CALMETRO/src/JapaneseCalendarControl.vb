''' <summary>
''' 和暦日付入力コントロール
''' </summary>
''' <remarks>
''' The date is typed into CalendarJpTextBox, in the era ("令和6年4月1日", "令和元年5月1日") or in the
''' Western calendar ("2024/4/1", "20240401"), and is shown in the era once the box is left
''' (EraTools.DateToEraFormString). CalendarJpLabel beside it shows the Western year.
''' </remarks>
Public Class JapaneseCalendarControl
    Inherits UserControl

    ''' <summary>
    ''' 日付の入力欄
    ''' </summary>
    Friend WithEvents CalendarJpTextBox As NormalTextBox

    ''' <summary>
    ''' 入力された日付の西暦年を表示するラベル
    ''' </summary>
    Friend CalendarJpLabel As NormalLabel

    ''' <summary>
    ''' 日付の文字列が変更されたときに発生する
    ''' </summary>
    Public Event CalendarTextChange As EventHandler

    '和暦の書式（JapaneseCalendar を使う ja-JP）
    Private Shared ReadOnly _eraCulture As Globalization.CultureInfo = CreateEraCulture()

    Public Sub New()
        MyBase.New()
        Me.CalendarJpTextBox = New NormalTextBox With {.Location = New Point(0, 0), .Width = 150}
        Me.CalendarJpLabel = New NormalLabel With {.Location = New Point(153, 3), .AutoSize = True}
        Me.Controls.Add(Me.CalendarJpTextBox)
        Me.Controls.Add(Me.CalendarJpLabel)
        Me.Size = New Size(253, 19)
    End Sub

    ''' <summary>
    ''' 入力された日付を取得する
    ''' </summary>
    ''' <returns>The date, or Nothing when the box is blank or holds no valid date.</returns>
    Public Function GetValue() As Date?
        Dim text As String = Me.CalendarJpTextBox.Text.Replace(" ", String.Empty).Replace("　", String.Empty)
        Dim value As Date
        If text.Length = 0 Then Return Nothing
        If Date.TryParseExact(text.Replace("元年", "1年"), "ggy年M月d日", _eraCulture, Globalization.DateTimeStyles.None, value) Then Return value
        If CommonTools.ValDate(text) <> Date.MinValue Then Return CommonTools.ValDate(text)
        If Date.TryParse(text, value) Then Return value.Date
        Return Nothing
    End Function

    ''' <summary>
    ''' 日付を和暦で表示する（Nothing と和暦で表せない日付は空欄）
    ''' </summary>
    Public Sub SetValue(ByVal value As Date?)
        If value.HasValue AndAlso value.Value >= _eraCulture.Calendar.MinSupportedDateTime Then
            Me.CalendarJpTextBox.Text = EraTools.DateToEraFormString(value.Value)
        Else
            Me.CalendarJpTextBox.Text = String.Empty
        End If
    End Sub

    Private Sub CalendarJpTextBox_TextChanged(sender As Object, e As EventArgs) Handles CalendarJpTextBox.TextChanged
        Dim value As Date? = GetValue()
        Me.CalendarJpLabel.Text = If(value.HasValue, String.Format("（西暦{0}年）", value.Value.Year), String.Empty)
        RaiseEvent CalendarTextChange(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' 入力欄を離れたら、読めた日付を和暦の表記に揃える
    ''' </summary>
    Private Sub CalendarJpTextBox_Leave(sender As Object, e As EventArgs) Handles CalendarJpTextBox.Leave
        Dim value As Date? = GetValue()
        If value.HasValue Then SetValue(value)
    End Sub

    Private Shared Function CreateEraCulture() As Globalization.CultureInfo
        Dim culture As New Globalization.CultureInfo("ja-JP")
        culture.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar()
        Return culture
    End Function
End Class
