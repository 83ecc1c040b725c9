''' <summary>
''' 標準カレンダー（カレンダーダイアログで使用）
''' </summary>
Public Class NormalMonthCalendar
    Inherits MonthCalendar
End Class
