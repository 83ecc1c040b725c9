Imports CALMETRO.Util.Error

''' <summary>
''' カレンダーダイアログクラス
''' </summary>
''' <remarks></remarks>
Public Class カレンダーダイアログ
    Inherits MasterDialog


    ''' <summary>
    ''' タイトルの初期値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const DefaultTitle As String = "カレンダー"

    ''' <summary>
    ''' 選択された日付
    ''' </summary>
    ''' <remarks></remarks>
    Private _calendarDate As DateTime

    ''' <summary>
    ''' 選択された日付を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property CalendarDate() As DateTime
        Get
            ' Holds the constructor's date until a day is clicked, so closing with Escape returns
            ' the default date unchanged. A caller cannot tell a cancel from a selection of that
            ' same date.
            Return _calendarDate
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="defaultDate"></param>
    ''' <remarks></remarks>
    Public Sub New(defaultDate As DateTime, Optional titleName As String = DefaultTitle)
        InitializeComponent()
        ' Stored before Load runs, because Load reads this field to position the calendar.
        _calendarDate = defaultDate
        Me.Text = titleName
    End Sub

#Region "イベントハンドラ"
    ''' <summary>
    ''' ダイアログの Loadイベントを処理します。
    ''' </summary>
    ''' <param name="sender">イベントの発生元を表す <see cref="Object"/>。</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs"/> 。</param>
    ''' <remarks></remarks>
    Private Sub CalendarDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Dates before the designer-set MinDate fall back to today. For example, an unset
            ' DateTime (0001/01/01) would otherwise be passed to SetDate.
            If _calendarDate < CalendarControl.MinDate Then
                ' デフォルトの日付が範囲外であればカレンダーの初期値は今日とする
                CalendarControl.SetDate(DateTime.Now)
            Else
                CalendarControl.SetDate(_calendarDate)
            End If
            ' Lets the form's KeyDown see Escape even while the calendar control has focus.
            KeyPreview = True
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' カレンダーコントロールのDateSelectedイベントを処理します。
    ''' </summary>
    ''' <param name="sender">イベントの発生元を表す <see cref="Object"/>。</param>
    ''' <param name="e">イベントデータを格納している <see cref="DateRangeEventArgs"/> 。</param>
    ''' <remarks></remarks>
    Private Sub CalendarControl_DateSelected(sender As Object, e As DateRangeEventArgs) Handles CalendarControl.DateSelected
        Try
            ' クリックした日付情報を持つ
            _calendarDate = Me.CalendarControl.SelectionRange.Start

            ' Closes on the first selection. Only SelectionRange.Start is kept, so a dragged range
            ' yields its first day.
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' キーが押された場合、キーイベントを処理します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub カレンダーダイアログ_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub
#End Region
End Class
