''' <summary>
''' A print dialog for a building-equipment application (not lifts) and its letter of authorisation:
''' Load reads the application XML at _xmlPath and enables the extra-sheet checkboxes only when the
''' XML has enough entries to overflow the main form. The click handlers keep the face and sheet
''' checkboxes in step. CreatePages then builds one page set for the application and one for the
''' letter. GetSelectedTypes decides which of those two sets become ReportObjects. Each of Load,
''' CreatePages and GetSelectedTypes reloads the XML file on its own, so the file must still exist
''' when printing.
''' </summary>
Public Class 印刷ダイアログ_確認申請書_昇降機以外の建築設備
    Inherits 印刷ダイアログ

    '二面の別紙・・・選択可能項目が二面の数と異なる為
    Private Const OutputStart_確認申請書_昇降機以外の建築設備_その他の設置者 As Integer = 1
    ''' <summary>
    ''' Minimum entry counts that enable each extra-sheet checkbox; for example, with 3 設計者 entries
    ''' the sheet stays disabled, and a 4th entry enables it.
    ''' </summary>
    Private Const OutputStart_確認申請書_昇降機以外の建築設備_その他の設計者 As Integer = 4
    Private Const OutputStart_確認申請書_昇降機以外の建築設備_その他の工事施工者 As Integer = 1
    Private Const OutputStart_確認申請書_昇降機以外の建築設備_特定工程工事終了予定年月日 As Integer = 3


    ''' <summary>
    ''' Only the third and later 委任者 entries need the extra sheet, so at least 3 entries enable its
    ''' checkbox.
    ''' </summary>
    Private Const OutputStart_委任状_その他の委任者 As Integer = 3 '三番目のテキストボックス


    ''' <summary>
    ''' The base constructor runs before InitializeComponent, so _xmlPath is set before the Load
    ''' handler reads it.
    ''' </summary>
    Public Sub New(outputType As GlobalConst.申請書作成種別, xmlPath As String)
        MyBase.new(outputType, xmlPath)
        Me.InitializeComponent()
    End Sub

    Private Sub 印刷ダイアログ_確認申請書_昇降機以外の建築設備_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' With no XML file, every sheet checkbox keeps its designer state and the
            ' application-file checkbox is not enabled.
            If Not System.IO.File.Exists(Me._xmlPath) Then Exit Sub

            'xml読み込み
            Me.CheckBox_申請ファイル.Enabled = True
            Dim printInfoXml As XElement = XElement.Load(Me._xmlPath)

            ' The master checkbox caption combines the form-type name, looked up from 申請区分 and
            ' 申請書種別, with the 区分 name in brackets.
            Me.CheckBox_確認申請書_昇降機以外の建築設備.Text = String.Format("{0}（{1}）",
                                            GlobalConst.Get申請書種別名(GlobalConst.Get申請区分(printInfoXml.<基本情報>.<申請区分>.Value), Convert.ToInt32(printInfoXml.<基本情報>.<申請書種別>.Value)),
                                            GlobalConst.Get区分名(Convert.ToInt32(printInfoXml.<基本情報>.<区分>.Value)))


            '第二面・・・要数枚チェック
            If printInfoXml.<確認申請書_昇降機以外の建築設備>.<第二面>.<その他の設置者>.<設置者>.Count >= OutputStart_確認申請書_昇降機以外の建築設備_その他の設置者 Then
                Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の設置者.Enabled = True
            End If
            If printInfoXml.<確認申請書_昇降機以外の建築設備>.<第二面>.<その他の設計者>.<設計者>.Count >= OutputStart_確認申請書_昇降機以外の建築設備_その他の設計者 Then
                Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_その他の設計者.Enabled = True
            End If
            If printInfoXml.<確認申請書_昇降機以外の建築設備>.<第二面>.<その他の工事施工者>.<工事施工者>.Count >= OutputStart_確認申請書_昇降機以外の建築設備_その他の工事施工者 Then
                Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の工事施工者.Enabled = True
            End If
            ' The date sheet needs both the check flag set to "1" and at least 3 date entries; 3
            ' entries with the flag at "0" leave it disabled.
            If printInfoXml.<確認申請書_昇降機以外の建築設備>.<第二面>.<特定工程工事終了予定年月日チェック>.Value = "1" AndAlso printInfoXml.<確認申請書_昇降機以外の建築設備>.<第二面>.<特定工程工事終了予定年月日>.<特定工程工事終了予定年月日>.Count >= OutputStart_確認申請書_昇降機以外の建築設備_特定工程工事終了予定年月日 Then
                Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の特定工程工事終了予定年月日.Enabled = True
            End If

            '委任状
            If printInfoXml.<委任状>.<その他の委任者>.<委任者>.Count >= OutputStart_委任状_その他の委任者 Then
                Me.CheckBox_委任状_別紙_その他の委任者.Enabled = True
            End If

        Catch ex As Exception
            ' Any failure while reading or converting the XML is passed to OnError, and the
            ' checkboxes enabled up to that point stay as they are.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether any checkbox other than the master and application-file boxes is ticked;
    ''' only controls placed directly on the form are scanned.
    ''' </summary>
    Protected Overrides Function CheckBoxCheck() As Boolean
        For Each cont As Control In Me.Controls
            If cont IsNot Me.CheckBox_確認申請書_昇降機以外の建築設備 AndAlso cont IsNot Me.CheckBox_申請ファイル AndAlso TypeOf cont Is CheckBox AndAlso DirectCast(cont, CheckBox).Checked Then
                Return True
            End If
        Next
        Return False
    End Function
    Protected Overrides Function CreatePages() As List(Of ReportObject)
        Dim printInfoXml As XElement = XElement.Load(Me._xmlPath)
        Dim applKbn As Integer = GlobalConst.Get申請区分(printInfoXml.<基本情報>.<申請区分>.Value)
        Dim applType As Integer = Convert.ToInt32(printInfoXml.<基本情報>.<申請書種別>.Value)
        ' pages1 holds the application pages and pages2 holds the letter pages, and each page is
        ' appended in the order of the blocks below.
        Dim pages1 As New GrapeCity.ActiveReports.Document.SectionDocument()
        Dim pages2 As New GrapeCity.ActiveReports.Document.SectionDocument()

        ''第一面(計画通知書)
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_第一面.Checked Then
            Dim rp As GrapeCity.ActiveReports.SectionReport = Nothing
            ' The face-one report is chosen from the 申請区分 and 申請書種別 pair, and rp stays Nothing for
            ' any other combination.
            Select Case applKbn
                Case GlobalConst.申請区分.建築確認
                    Select Case applType
                        Case GlobalConst.申請書種別.確認申請書
                            rp = New Reports.確認申請書_昇降機以外の建築設備_第1面
                        Case GlobalConst.申請書種別.計画変更確認申請書
                            rp = New Reports.計画変更確認申請書_昇降機以外の建築設備_第1面
                    End Select
                Case GlobalConst.申請区分.計画通知
                    Select Case applType
                        Case GlobalConst.申請書種別.確認申請書
                            rp = New Reports.計画通知書_昇降機以外の建築設備_第1面
                        Case GlobalConst.申請書種別.計画変更確認申請書
                            rp = New Reports.計画変更通知書_昇降機以外の建築設備_第1面
                    End Select
            End Select
            Me.AddReportPage(pages1, rp, "//確認申請書_昇降機以外の建築設備/第一面")
        End If

        If Me.CheckBox_確認申請書_昇降機以外の建築設備_第二面.Checked Then
            Dim rp2 As New Reports.確認申請書_昇降機以外の建築設備_第2面
            Me.AddReportPage(pages1, rp2, "//確認申請書_昇降機以外の建築設備/第二面")
        End If
        ' Each extra sheet is bound to the XML path of the repeated element it prints.
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の設置者.Checked Then
            Dim rp2 As New Reports.確認申請書_昇降機以外の建築設備_別紙_他の設置者
            Me.AddReportPage(pages1, rp2, "//確認申請書_昇降機以外の建築設備/第二面/その他の設置者/設置者")
        End If
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_その他の設計者.Checked Then
            Dim rp2 As New Reports.確認申請書_昇降機以外の建築設備_別紙_その他の設計者
            Me.AddReportPage(pages1, rp2, "//確認申請書_昇降機以外の建築設備/第二面/その他の設計者/設計者")
        End If
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の工事施工者.Checked Then
            Dim rp2 As New Reports.確認申請書_昇降機以外の建築設備_別紙_他の工事施工者
            Me.AddReportPage(pages1, rp2, "//確認申請書_昇降機以外の建築設備/第二面/その他の工事施工者/工事施工者")
        End If
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の特定工程工事終了予定年月日.Checked Then
            Dim rp2 As New Reports.確認申請書_昇降機以外の建築設備_別紙_特定工程工事終了予定日
            Me.AddReportPage(pages1, rp2, "//確認申請書_昇降機以外の建築設備/第二面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
        End If

        ''委任状
        If Me.CheckBox_委任状.Checked Then
            ' Letter pages go into pages2, so the letter is produced as a separate ReportObject
            ' from the application.
            Dim rp2 As New Reports.委任状
            Me.AddReportPage(pages2, rp2, "//委任状")
        End If
        If Me.CheckBox_委任状_別紙_その他の委任者.Checked Then
            Dim rp2 As New Reports.委任状_別紙_委任者
            Me.AddReportPage(pages2, rp2, "//委任状/その他の委任者/委任者")
        End If

        Dim pages As New List(Of ReportObject)
        ' Both application output types map to the same pages1, and only one of them is ever
        ' returned by GetSelectedTypes.
        For Each outputType As GlobalConst.申請書出力種別 In Me.GetSelectedTypes()
            Select Case outputType
                Case GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書
                    pages.Add(New ReportObject(outputType, pages1))
                Case GlobalConst.申請書出力種別.委任状
                    pages.Add(New ReportObject(outputType, pages2))
            End Select
        Next
        Return pages
    End Function
    ''' <summary>
    ''' Returns at most two output types: one for the application if any of its six boxes is ticked,
    ''' then the letter if either of its two boxes is ticked.
    ''' </summary>
    Protected Overrides Function GetSelectedTypes() As List(Of GlobalConst.申請書出力種別)
        Dim ret As New List(Of GlobalConst.申請書出力種別)

        '確認申請書(昇降機以外の設備 第一面・第二面)
        Dim base_checks1 As New List(Of NormalCheckBox)
        base_checks1.Add(Me.CheckBox_確認申請書_昇降機以外の建築設備_第一面)
        base_checks1.Add(Me.CheckBox_確認申請書_昇降機以外の建築設備_第二面)
        base_checks1.Add(Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の設置者)
        base_checks1.Add(Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_その他の設計者)
        base_checks1.Add(Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の工事施工者)
        base_checks1.Add(Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の特定工程工事終了予定年月日)

        If base_checks1.Any(Function(p) p.Checked) Then
            ' 申請書種別 is compared as text against the change-application value; a match yields
            ' output type 2, and any other value yields 1.
            Dim type As GlobalConst.申請書出力種別 =
                If(XElement.Load(Me._xmlPath).<基本情報>.<申請書種別>.Value = Convert.ToString(CInt(GlobalConst.申請書種別.計画変更確認申請書)), 2, 1)
            ret.Add(type)
        End If

        '委任状
        Dim base_checks3 As New List(Of NormalCheckBox)
        base_checks3.Add(Me.CheckBox_委任状)
        base_checks3.Add(Me.CheckBox_委任状_別紙_その他の委任者)

        If base_checks3.Any(Function(p) p.Checked) Then
            ret.Add(GlobalConst.申請書出力種別.委任状)
        End If

        Return ret
    End Function
    ''' <summary>
    ''' Ticking or unticking the master box copies its state to face one, face two and every enabled
    ''' extra sheet.
    ''' </summary>
    Private Sub CheckBox_確認申請書_昇降機以外の建築設備_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_昇降機以外の建築設備.Click
        Try

            Me.CheckBox_確認申請書_昇降機以外の建築設備_第一面.Checked = Me.CheckBox_確認申請書_昇降機以外の建築設備.Checked
            Me.CheckBox_確認申請書_昇降機以外の建築設備_第二面.Checked = Me.CheckBox_確認申請書_昇降機以外の建築設備.Checked
            Me.CheckedChange_確認申請書_昇降機以外の建築設備_第二面_別紙(Me.CheckBox_確認申請書_昇降機以外の建築設備.Checked)

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
    Private Sub CheckBox_確認申請書_昇降機以外の建築設備_第二面_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_昇降機以外の建築設備_第二面.Click
        Try
            ' Ticking face two also ticks its enabled extra sheets, but unticking it leaves those
            ' sheets unchanged.
            If Me.CheckBox_確認申請書_昇降機以外の建築設備_第二面.Checked Then
                Me.CheckedChange_確認申請書_昇降機以外の建築設備_第二面_別紙(True)
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_委任状_Click(sender As Object, e As EventArgs) Handles CheckBox_委任状.Click
        Try

            ' Ticking the letter also ticks its extra sheet when that sheet is enabled; unticking
            ' the letter leaves the sheet unchanged.
            If Me.CheckBox_委任状.Checked AndAlso Me.CheckBox_委任状_別紙_その他の委任者.Enabled Then
                Me.CheckBox_委任状_別紙_その他の委任者.Checked = True
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Disabled sheets are skipped, so a sheet whose data does not overflow keeps its current state
    ''' whatever value is passed in.
    ''' </summary>
    Private Sub CheckedChange_確認申請書_昇降機以外の建築設備_第二面_別紙(check As Boolean)
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の設置者.Enabled Then
            Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の設置者.Checked = check
        End If
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_その他の設計者.Enabled Then
            Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_その他の設計者.Checked = check
        End If
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の工事施工者.Enabled Then
            Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の工事施工者.Checked = check
        End If
        If Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の特定工程工事終了予定年月日.Enabled Then
            Me.CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の特定工程工事終了予定年月日.Checked = check
        End If
    End Sub

End Class
