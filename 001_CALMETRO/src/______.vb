' Builds a notification list of upcoming inspection schedules and lets the user open a property or
' extend a schedule's display deadline. On load, SearchXml reads the inspection schedule index and
' the property index, keeps schedules whose display deadline is today or later and whose scheduled
' date falls within the configured number of days, and adds at most one 中間検査 row and one 完了検査 row
' per 物件ID and 区分 group. DayCheck and SetWarningColumnsBackCollar colour rows whose scheduled date
' is near. The cell click handler reads the hidden key cells of the clicked row, either opens the
' application list for the property or writes a new 表示期限日 back to the schedule index file and
' updates that row in place.
Imports System.Xml.XPath

Public Class お知らせ画面

    Private Sub InformationUserControl_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Column 3 gets a two-line header because SearchXml fills that column with the scheduled
        ' date and the display deadline separated by a line break.
        Try
            'ヘッダー文字列を変更する。
            InfomationDataGridView.HeaderTextChange(3, "予定年月日" & ControlChars.NewLine & "（表示期限日）")
            '一覧表示する内容を取得する。
            SearchXml()
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' セルがクリックされた場合に発生するイベントです。
    ''' </summary>
    ''' <param name="sender">イベントのソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub InfomationDataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InfomationDataGridView.CellContentClick

        Try
            '対象データがない場合は行わない
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Return

            'クリックされたセルのタイプがボタンかどうかチェック
            Select Case e.ColumnIndex
                Case 選択.Index
                    Dim s物件ID As String = InfomationDataGridView.Rows(e.RowIndex).Cells(物件ID.Name).Value.ToString().Trim()

                    ' 物件のロック状態をチェックする。
                    Dim fileController As New IndexFileController()
                    ' The property is opened only if the lock check reports neither Locked nor
                    ' NotFound; both of those cases show a warning and stop.
                    Dim checkResult As IndexFileController.LockResult = fileController.CheckLocked物件(s物件ID)
                    If checkResult = IndexFileController.LockResult.Locked Then
                        MessageBox.Show("他のユーザーが物件を編集中です。", Name, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                    ElseIf checkResult = IndexFileController.LockResult.NotFound Then
                        MessageBox.Show("物件データが存在しません。" & ControlChars.NewLine &
                                        "他のユーザーが物件を削除した可能性があります。" & ControlChars.NewLine &
                                        "物件を再検索してください。", Name, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                    End If

                    '申請一覧画面を表示
                    Dim uc As New 申請書一覧画面(s物件ID)
                    uc.ReturnButton.Visible = False
                    ' ParentForm must be a メインメニュー, otherwise DirectCast throws and the Catch
                    ' below handles it through OnError.
                    DirectCast(ParentForm, メインメニュー).frameChange(uc)

                Case 延長.Index
                    '表示期限日の値がある場合
                    If InfomationDataGridView.Rows(e.RowIndex).Cells(表示期限日.Name).Value IsNot Nothing Then
                        ' The stored deadline is an eight-digit yyyyMMdd number, and the
                        ' "0000/00/00" digit pattern inserts slashes into it so that Date.Parse
                        ' can read it.
                        Dim d表示期限日 As Date = Date.Parse(Format(CommonTools.ValInt(InfomationDataGridView.Rows(e.RowIndex).Cells(表示期限日.Name).Value.ToString), "0000/00/00"))
                        'カレンダーフォーム表示
                        Dim dialog As New カレンダーダイアログ(d表示期限日, "カレンダー:表示期限日")
                        ' A new deadline is saved only when the date chosen in the dialog differs
                        ' from the current one.
                        dialog.ShowDialog()
                        'カレンダーフォーム閉じる時にとった時間を
                        'お知らせ情報一覧 フォームに表示します。
                        If dialog.CalendarDate <> d表示期限日 Then
                            '検査予定インデックスの表示期限日を変更
                            Dim sPath As String = AppSettings.GetFilePath_検査予定インデックス()
                            Dim sRecordPath As String = String.Empty
                            Dim s区分 As String = InfomationDataGridView.Rows(e.RowIndex).Cells(区分.Name).Value.ToString()
                            Dim s申請書ID As String = InfomationDataGridView.Rows(e.RowIndex).Cells(申請書ID.Name).Value.ToString()
                            Dim s番号 As String = InfomationDataGridView.Rows(e.RowIndex).Cells(番号.Name).Value.ToString()

                            Dim xDoc As XDocument = Nothing
                            ' The record is found by its 区分, 申請書ID and 番号 together; if the file or
                            ' the record is missing, neither the file nor the grid is changed.
                            If System.IO.File.Exists(sPath) Then
                                xDoc = XDocument.Load(sPath)
                                Dim subtb As XElement = xDoc.XPathSelectElement(String.Format("検査予定一覧/検査予定[区分='{0}' and 申請書ID='{1}' and 番号='{2}']", s区分, s申請書ID, s番号))
                                If subtb IsNot Nothing Then
                                    ' The deadline is stored as a yyyyMMdd string so that
                                    ' SearchXml's plain string comparisons against today's date
                                    ' stay in chronological order.
                                    subtb.Element("表示期限日").Value = dialog.CalendarDate.Date.ToString("yyyyMMdd")
                                    xDoc.Save(sPath)

                                With InfomationDataGridView
                                    .Rows(e.RowIndex).Cells(表示期限日.Name).Value = dialog.CalendarDate.Date.ToString("yyyyMMdd")
                                    ' The combined display cell is rebuilt from the unchanged
                                    ' scheduled date and the new deadline so that it matches the
                                    ' hidden cells.
                                    .Rows(e.RowIndex).Cells(予定年月日_表示期限日.Name).Value = CommonTools.DateFormat(.Rows(e.RowIndex).Cells(予定年月日.Name).Value.ToString) & ControlChars.NewLine & CommonTools.DateFormatCustom(.Rows(e.RowIndex).Cells(表示期限日.Name).Value.ToString)
                                    .Refresh()
                                End With
                                End If
                            End If
                        End If
                        ' The dialog is disposed on every path once a deadline value exists,
                        ' whether or not a change was saved.
                        dialog.Dispose()
                        dialog = Nothing
                    End If

            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try


    End Sub

    ''' <summary>
    ''' 警告する項目かをチェックする
    ''' </summary>
    ''' <param name="DefaultDate">予定年月日</param>
    ''' <returns>警告行かの判定結果</returns>
    ''' <remarks>お知らせ警告対象かチェック</remarks>
    Private Function DayCheck(DefaultDate As Date) As Boolean
        'Dataの初期化
        DayCheck = False
        ' For example, with InformationHighlightDays set to 3, any scheduled date up to three days
        ' from today returns True, and so do dates already in the past.
        Dim Days As Integer = AppSettings.UserConfig.InformationHighlightDays
        ' Only the date part is kept, so the time of day does not affect the comparison.
        Dim DefaultCheckDate As Date = Date.Now.AddDays(Days).Date

        '予定年月日が警告日数後の日付以前だったら警告
        If DefaultDate <= DefaultCheckDate Then
            DayCheck = True
        End If
    End Function
    ''' <summary>
    ''' DataGridViewの警告行の背景色を設定する
    ''' </summary>
    ''' <param name="ColumnsIndex">列のインデックス番号</param>
    ''' <remarks>お知らせの警告行ならば、指定の行の色を変更する</remarks>
    Private Sub SetWarningColumnsBackCollar(ColumnsIndex As Integer)
        '警告背景色を作成
        Dim sWarningColors As New DataGridViewCellStyle
        ' A single style object is assigned to every cell in the row, so every cell coloured here
        ' shares the same style instance.
        sWarningColors.BackColor = GlobalConst.WarningCellBackColor
        sWarningColors.SelectionBackColor = GlobalConst.WarningCellBackColor

        'お知らせ警告が対象ならば、警告行に背景色を変更
        For i As Integer = 0 To InfomationDataGridView.Columns.Count - 1
            ' The grid indexer takes (column, row), so ColumnsIndex is used as the row index here.
            ' Button cells keep their default look.
            If InfomationDataGridView(i, ColumnsIndex).OwningColumn.CellType IsNot GetType(System.Windows.Forms.DataGridViewButtonCell) Then
                InfomationDataGridView(i, ColumnsIndex).Style = sWarningColors
            End If
        Next
    End Sub

    '2015 1月　検査予定インデックスから、検索条件を満たすレコードを表示する
    ''' <summary>
    ''' DataGridViewにXMLの内容を表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SearchXml()

        'XMLスキーマ修正したため
        Dim xResults As IEnumerable(Of XElement)
        Dim xApplications As IEnumerable(Of XElement)
        ' xRow follows the index of the next row to add, because the grid is cleared before the
        ' loop and rows are only appended.
        Dim xRow As Integer = 0
        '今日の日付
        Dim DefaultDate As Date = Date.Now
        ' InformationDisplayDays sets how many days ahead of today a scheduled date can be and
        ' still be listed.
        Dim days As Double = CommonTools.ValDouble(AppSettings.UserConfig.InformationDisplayDays)

        ' Both index files are loaded in full on every search; a missing or invalid file throws to
        ' the caller, and the Load handler passes it to OnError.
        Dim xInspectionSchedule As XElement = XElement.Load(AppSettings.GetFilePath_検査予定インデックス)
        Dim xBukken As XElement = XElement.Load(AppSettings.GetFilePath_物件インデックス)

        '①検査予定インデックスから、表示期限日が今日以降で、予定年月日が今日からconfig内容日後までの
        ' お知らせ表示対象の物件の申請書IDを持つ検査予定を、物件ID・区分ごとにまとめて取得する。
        Dim xGroups = From tb In xInspectionSchedule.<検査予定> _
                      Where (From subtb1 In xInspectionSchedule.<検査予定> _
                             Join subtb2 In xBukken.<物件> _
                             On subtb1.<物件ID>.Value Equals subtb2.<物件ID>.Value _
                             Where (subtb1.<表示期限日>.Value >= DefaultDate.ToString("yyyyMMdd")) _
                             AndAlso (subtb1.<予定年月日>.Value <= DateAdd(DateInterval.Day, days, DefaultDate).ToString("yyyyMMdd")) _
                             AndAlso (subtb2.<お知らせ表示フラグ>.Value = "1") _
                             Select subtb1.<申請書ID>.Value).Contains(tb.<申請書ID>.Value) _
                      Group tb By 物件ID = tb.<物件ID>.Value, 区分 = tb.<区分>.Value Into GroupTable = Group _
                      Select 物件ID, 区分, GroupTable

        ' The xGroups query is deferred and only runs when the loop below enumerates it. Its inner
        ' join against the property index is built again for each 検査予定 element, and it keeps only
        ' schedules whose 申請書ID belongs to a property with お知らせ表示フラグ "1" and which fall within the
        ' date window.
        InfomationDataGridView.Rows.Clear()

        With InfomationDataGridView

            ' Each group contains every schedule sharing one 物件ID and 区分, including ones outside
            ' the window, so the date filters are applied again below.
            For Each xTmpItem In xGroups

                ' Sorting by 申請日 and then 作成日, both descending, makes xApplications(0) the most
                ' recently applied record. Both lookups below are limited to its 申請書ID.
                xApplications = From tb In xTmpItem.GroupTable _
                                Where (tb.<表示期限日>.Value >= DefaultDate.ToString("yyyyMMdd")) _
                                AndAlso (tb.<予定年月日>.Value <= DateAdd(DateInterval.Day, days, DefaultDate).ToString("yyyyMMdd")) _
                                Order By tb.<申請日>.Value Descending, tb.<作成日>.Value Descending

                ' This yields at most one 中間検査 row per group, the one with the earliest 予定年月日.
                xResults = From tb In xTmpItem.GroupTable _
                           Where (tb.<業務>.Value = GlobalConst.Get検査業務名(GlobalConst.申請書種別.中間検査申請書)) _
                           AndAlso (tb.<申請書ID>.Value = xApplications(0).<申請書ID>.Value) _
                           AndAlso (tb.<表示期限日>.Value >= DefaultDate.ToString("yyyyMMdd")) _
                           AndAlso (tb.<予定年月日>.Value <= DateAdd(DateInterval.Day, days, DefaultDate).ToString("yyyyMMdd")) _
                           Order By tb.<予定年月日>.Value

                'DataGridViewにConfigの条件を満たす行(Row)を追加する。
                If xResults.Count <> 0 Then

                    .Rows.Add()
                    .Rows(xRow).Cells("物件名").Value = xResults(0).<物件名>.Value
                    .Rows(xRow).Cells("区分").Value = xResults(0).<区分>.Value
                    .Rows(xRow).Cells("業務").Value = xResults(0).<業務>.Value
                    .Rows(xRow).Cells("予定年月日_表示期限日").Value = CommonTools.DateFormat(xResults(0).<予定年月日>.Value.ToString) & ControlChars.NewLine & CommonTools.DateFormatCustom(xResults(0).<表示期限日>.Value)
                    .Rows(xRow).Cells("特定工程").Value = xResults(0).<特定工程>.Value
                    .Rows(xRow).Cells("物件ID").Value = xResults(0).<物件ID>.Value
                    .Rows(xRow).Cells("表示期限日").Value = xResults(0).<表示期限日>.Value
                    .Rows(xRow).Cells("予定年月日").Value = xResults(0).<予定年月日>.Value
                    .Rows(xRow).Cells("申請書ID").Value = xResults(0).<申請書ID>.Value
                    .Rows(xRow).Cells("番号").Value = xResults(0).<番号>.Value
                    'ボタン表示
                    .Rows(xRow).Cells("選択").Value = "選択"
                    .Rows(xRow).Cells("延長").Value = "延長"
                    ' Rows are read-only because editing is done only through the 選択 and 延長
                    ' buttons.
                    .Rows(xRow).ReadOnly = True

                    '行の色を変える（予定年月日が近い場合）
                    If DayCheck(Date.Parse(CommonTools.DateFormat(xResults(0).<予定年月日>.Value.ToString))) Then
                        SetWarningColumnsBackCollar(xRow)
                    End If
                    xRow += 1

                End If

                ' This is a second, separate row for the 完了検査 schedule of the same
                ' application, so a group can add up to two rows.
                xResults = From tb In xTmpItem.GroupTable _
                           Where (tb.<業務>.Value = GlobalConst.Get検査業務名(GlobalConst.申請書種別.完了検査申請書)) _
                           AndAlso (tb.<申請書ID>.Value = xApplications(0).<申請書ID>.Value) _
                           AndAlso (tb.<表示期限日>.Value >= DefaultDate.ToString("yyyyMMdd")) _
                           AndAlso (tb.<予定年月日>.Value <= DateAdd(DateInterval.Day, days, DefaultDate).ToString("yyyyMMdd")) _
                           Order By tb.<予定年月日>.Value

                If xResults.Count <> 0 Then

                    .Rows.Add()
                    .Rows(xRow).Cells("物件名").Value = xResults(0).<物件名>.Value
                    .Rows(xRow).Cells("区分").Value = xResults(0).<区分>.Value
                    .Rows(xRow).Cells("業務").Value = xResults(0).<業務>.Value
                    .Rows(xRow).Cells("予定年月日_表示期限日").Value = CommonTools.DateFormat(xResults(0).<予定年月日>.Value.ToString) & ControlChars.NewLine & CommonTools.DateFormatCustom(xResults(0).<表示期限日>.Value)
                    .Rows(xRow).Cells("特定工程").Value = xResults(0).<特定工程>.Value
                    .Rows(xRow).Cells("物件ID").Value = xResults(0).<物件ID>.Value
                    .Rows(xRow).Cells("表示期限日").Value = xResults(0).<表示期限日>.Value
                    .Rows(xRow).Cells("予定年月日").Value = xResults(0).<予定年月日>.Value
                    .Rows(xRow).Cells("申請書ID").Value = xResults(0).<申請書ID>.Value
                    .Rows(xRow).Cells("番号").Value = xResults(0).<番号>.Value
                    'ボタン表示
                    .Rows(xRow).Cells("選択").Value = "選択"
                    .Rows(xRow).Cells("延長").Value = "延長"
                    .Rows(xRow).ReadOnly = True

                    '行の色を変える（予定年月日が近い場合）
                    If DayCheck(Date.Parse(CommonTools.DateFormat(xResults(0).<予定年月日>.Value.ToString))) Then
                        SetWarningColumnsBackCollar(xRow)
                    End If
                    ' The 完了検査 row uses the same cell layout and warning rule as the 中間検査 row
                    ' above, so changes to one block need to be made in the other as well.
                    xRow += 1

                End If
            Next

            'DataGridViewを予定年月日順にソートする
            .Sort(.Columns(予定年月日.Name), System.ComponentModel.ListSortDirection.Ascending)

            '一覧表示の最新化を行う。
            .Refresh()

            '選択行がある場合は最上部に移動
            If .RowCount > 0 Then
                ' After sorting, the view is scrolled to the top and the first row becomes the
                ' current, selected row.
                .FirstDisplayedScrollingRowIndex = 0
                .CurrentCell = InfomationDataGridView(0, 0)
                .Rows(0).Selected = True
            End If
        End With

    End Sub

End Class
