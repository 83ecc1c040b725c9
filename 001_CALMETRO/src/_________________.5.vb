' Builds the print dialog for an elevator confirmation application from a saved application XML
' file. On load, it reads the XML at _xmlPath, names the main checkbox after the application type
' and category, and enables each attachment checkbox only when its section holds enough entries.
' The click handlers copy a parent checkbox's state down to its child pages, touching only
' children that are enabled. CreatePages reloads the XML and adds the checked pages, in a fixed
' order, to one SectionDocument for the application and one for the power of attorney. It then
' pairs each document with the output types that GetSelectedTypes derives from the same
' checkboxes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Xml.Linq
Public Class 印刷ダイアログ_確認申請書_昇降機
    Inherits 印刷ダイアログ

    ''' <summary>
    ''' These are the minimum entry counts that enable each attachment checkbox on load; with 4 for
    ''' designers, three 設計者 entries leave that attachment disabled and four enable it.
    ''' </summary>
    Private Const OutputStart_確認申請書_昇降機_その他の設置者 As Integer = 1
    Private Const OutputStart_確認申請書_昇降機_その他の設計者 As Integer = 4
    Private Const OutputStart_確認申請書_昇降機_その他の工事施工者 As Integer = 1
    Private Const OutputStart_確認申請書_昇降機_特定工程工事終了予定年月日 As Integer = 3
    Private Const OutputStart_確認申請書_昇降機_その他の昇降機の概要 As Integer = 1

    ''' <summary>
    ''' With three or more 委任者 entries under その他の委任者, the delegator attachment becomes selectable.
    ''' </summary>
    Private Const OutputStart_委任状_その他の委任者 As Integer = 3

    ''' <summary>
    ''' Both arguments go to the base constructor before the designer creates the controls.
    ''' </summary>
    Public Sub New(ByVal outputType As GlobalConst.申請書作成種別, ByVal xmlPath As String)
        MyBase.New(outputType, xmlPath)

        'この呼び出しはデザイナで必要です。
        InitializeComponent()

        '初期化' を InitializeComponent() 呼び出しの後で追加します。

    End Sub

    ''' <summary>
    ''' フォームのロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 印刷ダイアログ_確認申請書_昇降機_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure while reading or converting the XML is passed to OnError instead of escaping
        ' the Load event.
        Try
            'XMLが無い場合
            If IO.File.Exists(_xmlPath) = False Then
                ' With no XML file, the method returns before enabling the application file
                ' checkbox, so every checkbox keeps its designer state.
                Return
            End If

            '申請ファイルを選択可能にする
            CheckBox_申請ファイル.Enabled = True

            'XMLを読み込み、昇降機の工事種別に合わせて帳票一覧を変更
            Dim xml = XElement.Load(_xmlPath)

            '申請区分
            Dim appKbn As Integer = GlobalConst.Get申請区分(xml.Elements("基本情報").Elements("申請区分").Value())
            ' The VB Value property reads the first matching element and yields Nothing when none
            ' exists, which Convert.ToInt32 turns into 0.
            Dim kubun As Integer = Convert.ToInt32(xml.Elements("基本情報").Elements("区分").Value)
            Dim corpsType As Integer = Convert.ToInt32(xml.Elements("基本情報").Elements("申請書種別").Value)
            ' The label takes the form "type name（category name）" with full-width parentheses,
            ' using the codes read above.
            CheckBox_確認申請書_昇降機.Text = String.Format("{0}（{1}）", GlobalConst.Get申請書種別名(appKbn, corpsType), GlobalConst.Get区分名(kubun))

            '複数台設置の機種概要（第二面追加）
            If xml.Elements("確認申請書_昇降機").Elements("第二面").
                Elements("その他の昇降機の概要").Elements("昇降機の概要").Count >= OutputStart_確認申請書_昇降機_その他の昇降機の概要 Then
                ' The threshold here is 1, so a single 昇降機の概要 entry is enough to offer the extra
                ' second-face page.
                CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Enabled = True
            End If

            '別紙（他の設置者）
            If xml.Elements("確認申請書_昇降機").Elements("第二面").
                Elements("その他の設置者").Elements("設置者").Count >= OutputStart_確認申請書_昇降機_その他の設置者 Then
                CheckBox_確認申請書_昇降機_別紙_他の設置者.Enabled = True
            End If

            '別紙（その他の設計者）
            If xml.Elements("確認申請書_昇降機").Elements("第二面").
                Elements("その他の設計者").Elements("設計者").Count >= OutputStart_確認申請書_昇降機_その他の設計者 Then
                CheckBox_確認申請書_昇降機_別紙_その他の設計者.Enabled = True
            End If

            '別紙（他の工事施工者）
            If xml.Elements("確認申請書_昇降機").Elements("第二面").
                Elements("その他の工事施工者").Elements("工事施工者").Count >= OutputStart_確認申請書_昇降機_その他の工事施工者 Then
                CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Enabled = True
            End If

            '別紙（他の特定工程工事終了予定年月日）
            If xml.Elements("確認申請書_昇降機").Elements("第二面").
                Elements("特定工程工事終了予定年月日チェック").Value() = "1" AndAlso
                    xml.Elements("確認申請書_昇降機").Elements("第二面").
                        Elements("特定工程工事終了予定年月日").Elements("特定工程工事終了予定年月日").Count >= OutputStart_確認申請書_昇降機_特定工程工事終了予定年月日 Then
                ' Both conditions must hold: with the flag "1" and only two dates, the checkbox
                ' stays disabled, and with five dates but no flag it also stays disabled.
                CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Enabled = True
            End If

            '別紙（その他の委任者）
            If xml.Elements("委任状").Elements("その他の委任者").Elements("委任者").Count >= OutputStart_委任状_その他の委任者 Then
                CheckBox_委任状_別紙_その他の委任者.Enabled = True
            End If

        Catch ex As Exception
            ' Nothing enabled before the failing line is rolled back.
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' チェックボックスのチェック状態をチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckBoxCheck() As Boolean
        ' Returns True when any page checkbox is checked, ignoring the parent checkbox, which only
        ' cascades, and the application file checkbox, which is not a page.
        Dim bReturnValue As Boolean = False
        'いずれかのチェックボックスにチェックが有る場合Trueを返す
        For Each targetControl As Control In Me.Controls
            If Not targetControl Is CheckBox_確認申請書_昇降機 AndAlso
               Not targetControl Is CheckBox_申請ファイル AndAlso
               TypeOf targetControl Is CheckBox Then
                Dim targetCheckBox As CheckBox = CType(targetControl, CheckBox)
                If targetCheckBox.Checked Then
                    bReturnValue = True
                    ' The first checked box settles the result, so the loop stops there.
                    Exit For
                End If
            End If
        Next
        Return bReturnValue
    End Function

    ''' <summary>
    ''' 選択されたチェックボックスにより作成するページを変更
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CreatePages() As List(Of ReportObject)
        '計画通知書・計画変更通知書か
        Dim xml = XElement.Load(_xmlPath)
        ' The XML is read again on every call, so the file must still exist when printing starts.
        Dim appKbn As Integer = GlobalConst.Get申請区分(xml.Elements("基本情報").Elements("申請区分").Value())
        Dim corpsType As Integer = Convert.ToInt32(xml.Elements("基本情報").Elements("申請書種別").Value)

        Dim sdocSyoko As New SectionDocument '確認申請書ページ
        Dim sdocItakuhujo As New SectionDocument '委任状ページ

        '確認申請書　第一面
        If CheckBox_確認申請書_昇降機_第一面.Checked = True Then
            Dim reportPage As SectionReport = Nothing
            ' Example: appKbn 2 with corpsType 4 selects the plan change notice page; any other
            ' pairing leaves reportPage as Nothing when it is passed on.
            Select Case appKbn
                Case 1
                    Select Case corpsType
                        Case 1
                            reportPage = New Reports.確認申請書_昇降機_第1面
                        Case 4
                            reportPage = New Reports.計画変更確認申請書_昇降機_第1面
                    End Select
                Case 2
                    Select Case corpsType
                        Case 1
                            reportPage = New Reports.計画通知書_昇降機_第1面
                        Case 4
                            reportPage = New Reports.計画変更通知書_昇降機_第1面
                    End Select
            End Select
            ' Pages are appended to sdocSyoko in the order of these blocks, which fixes the
            ' printed page order; the third argument is the path of the XML data the page is bound
            ' to.
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第一面")
        End If

        '確認申請書　第二面
        If CheckBox_確認申請書_昇降機_第二面.Checked = True Then
            Dim reportPage As New Reports.確認申請書_昇降機_第2面
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第二面")
        End If

        '複数台設置の機種概要（第二面追加）
        If CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Checked = True Then
            Dim reportPage As New Reports.確認申請書_昇降機_第2面_昇降機の概要
            ' This attachment path and the ones below end at the repeated entry element, not at
            ' its container.
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第二面/その他の昇降機の概要/昇降機の概要")
        End If

        '別紙（他の設置者）
        If CheckBox_確認申請書_昇降機_別紙_他の設置者.Checked = True Then
            Dim reportPage As New Reports.確認申請書_昇降機_別紙_その他の設置者
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第二面/その他の設置者/設置者")
        End If

        '別紙（その他の設計者）
        If CheckBox_確認申請書_昇降機_別紙_その他の設計者.Checked = True Then
            Dim reportPage As New Reports.確認申請書_昇降機_別紙_その他の設計者
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第二面/その他の設計者/設計者")
        End If

        '別紙（他の工事施工者）
        If CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Checked = True Then
            Dim reportPage As New Reports.確認申請書_昇降機_別紙_他の工事施工者
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第二面/その他の工事施工者/工事施工者")
        End If

        '別紙（他の特定工程工事終了予定年月日）
        If CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Checked = True Then
            Dim reportPage As New Reports.確認申請書_昇降機_別紙_特定工程工事終了予定日
            AddReportPage(sdocSyoko, reportPage, "//確認申請書_昇降機/第二面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
        End If

        '委任状
        If CheckBox_委任状.Checked = True Then
            Dim reportPage As New Reports.委任状
            ' Power of attorney pages go into their own document so they can be output as a
            ' separate type from the application.
            AddReportPage(sdocItakuhujo, reportPage, "//委任状")
        End If

        '委任状　別紙（その他の委任者）
        If CheckBox_委任状_別紙_その他の委任者.Checked = True Then
            Dim reportPage As New Reports.委任状_別紙_委任者
            AddReportPage(sdocItakuhujo, reportPage, "//委任状/その他の委任者/委任者")
        End If

        ' Each selected type is paired with its document; both application types share sdocSyoko,
        ' and with nothing checked the list is empty.
        Dim list As List(Of 印刷ダイアログ.ReportObject) = New List(Of 印刷ダイアログ.ReportObject)
        For Each [type] As GlobalConst.申請書出力種別 In GetSelectedTypes()
            Select Case [type]
                Case GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書
                    list.Add(New ReportObject([type], sdocSyoko))
                Case GlobalConst.申請書出力種別.委任状
                    list.Add(New ReportObject([type], sdocItakuhujo))
            End Select
        Next

        Return list
    End Function

    ''' <summary>
    ''' 選択された出力種別を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function GetSelectedTypes() As List(Of GlobalConst.申請書出力種別)
        ' The output types are derived from the same checkboxes CreatePages reads, so the two
        ' methods must agree on which boxes belong to which document.
        Dim pageTypes As New List(Of GlobalConst.申請書出力種別)

        '確認申請書のチェックボックスにチェックが有る場合、確認申請書を出力する
        Dim kakuninController As New List(Of NormalCheckBox)
        kakuninController.Add(CheckBox_確認申請書_昇降機_第一面)
        kakuninController.Add(CheckBox_確認申請書_昇降機_第二面)
        kakuninController.Add(CheckBox_確認申請書_昇降機_第二面_昇降機の概要)
        kakuninController.Add(CheckBox_確認申請書_昇降機_別紙_他の設置者)
        kakuninController.Add(CheckBox_確認申請書_昇降機_別紙_その他の設計者)
        kakuninController.Add(CheckBox_確認申請書_昇降機_別紙_他の工事施工者)
        kakuninController.Add(CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日)
        ' Any single checked application page, including an attachment alone, is enough to output
        ' the application type.
        If kakuninController.Any(Function(p As NormalCheckBox) p.Checked = True) Then
            Dim xml = XElement.Load(_xmlPath)
            ' A 申請書種別 of "4" selects the plan change confirmation type, and any other value
            ' selects the plain confirmation type; the comparison is on the text.
            Dim outputType As GlobalConst.申請書出力種別 = If(xml.Elements("基本情報").Elements("申請書種別").Value = Convert.ToString(4),
                GlobalConst.申請書出力種別.計画変更確認申請書, GlobalConst.申請書出力種別.確認申請書)
            pageTypes.Add(outputType)
        End If

        '委任状のチェックボックスにチェックが有る場合、委任状を出力する
        Dim itakuJyoController As New List(Of NormalCheckBox)
        itakuJyoController.Add(CheckBox_委任状)
        itakuJyoController.Add(CheckBox_委任状_別紙_その他の委任者)
        If itakuJyoController.Any(Function(p As NormalCheckBox) p.Checked = True) Then
            ' The power of attorney type is added after the application type, so list order
            ' follows that sequence.
            pageTypes.Add(GlobalConst.申請書出力種別.委任状)
        End If
        Return pageTypes
    End Function

    ''' <summary>
    ''' クリックイベント　確認申請書
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBox_確認申請書_昇降機_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_昇降機.Click
        Try
            '第一面にチェック
            CheckBox_確認申請書_昇降機_第一面.Checked = CheckBox_確認申請書_昇降機.Checked

            '第二面にチェック
            CheckBox_確認申請書_昇降機_第二面.Checked = CheckBox_確認申請書_昇降機.Checked

            '第二面別紙
            CheckedChange_確認申請書_昇降機_第二面_別紙(CheckBox_確認申請書_昇降機.Checked)

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' クリックイベント　確認申請書第二面
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBox_確認申請書_昇降機_第二面_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_昇降機_第二面.Click
        Try
            '第二面にチェックがついている場合
            If CheckBox_確認申請書_昇降機_第二面.Checked Then
                '第二面別紙
                CheckedChange_確認申請書_昇降機_第二面_別紙(True)
            End If

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' クリックイベント　委任状
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckBox_委任状_Click(sender As Object, e As EventArgs) Handles CheckBox_委任状.Click
        Try
            ' This handler also only checks: it selects the attachment when the box becomes
            ' checked and the attachment is enabled, and unchecking 委任状 leaves the attachment
            ' alone.
            If CheckBox_委任状.Checked AndAlso
                CheckBox_委任状_別紙_その他の委任者.Enabled Then
                '別紙にチェック
                CheckBox_委任状_別紙_その他の委任者.Checked = True
            End If

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' 連動チェック　確認申請書第二面　別紙
    ''' </summary>
    ''' <param name="check"></param>
    ''' <remarks></remarks>
    Private Sub CheckedChange_確認申請書_昇降機_第二面_別紙(ByVal check As Boolean)

        ' Disabled boxes are skipped so that attachments judged unnecessary at load stay unchecked
        ' and are never printed by a cascade.
        If CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Enabled Then
            '複数台設置の機種概要（第二面追加）にチェック
            CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Checked = check
        End If
        If CheckBox_確認申請書_昇降機_別紙_他の設置者.Enabled Then
            '別紙（他の設置者）にチェック
            CheckBox_確認申請書_昇降機_別紙_他の設置者.Checked = check
        End If
        If CheckBox_確認申請書_昇降機_別紙_その他の設計者.Enabled Then
            '別紙（その他の設計者）にチェック
            CheckBox_確認申請書_昇降機_別紙_その他の設計者.Checked = check
        End If
        If CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Enabled Then
            '別紙（他の工事施工者）にチェック
            CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Checked = check
        End If
        If CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Enabled Then
            '別紙（他の特定工程工事終了予定年月日）にチェック
            CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Checked = check
        End If

    End Sub

End Class
