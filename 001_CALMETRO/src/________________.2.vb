' The form is a print-selection dialog for 仮使用認定申請書 and 委任状. On load it reads the XML file at
' _xmlPath, captions the master checkbox from 申請区分 and 申請書種別, and enables the two 別紙 checkboxes
' only when the XML holds enough extra entries. Click handlers copy a checked state down to the
' page checkboxes, touching a 別紙 box only while it is enabled. CreatePages fills one
' SectionDocument per group from the checked boxes, and GetSelectedTypes decides which groups
' become ReportObjects.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Public Class 印刷ダイアログ_仮使用認定申請書

    ''' <summary>
    ''' 出力開始位置[仮使用認定申請書] -その他の建築主、設置者又は築造状
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OutputStart_仮使用認定申請書_他の建築主_設置者又は築造主 As Integer = 1

    ''' <summary>
    ''' 出力開始位置[委任状] -その他の委任者
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OutputStart_委任状_その他の委任者 As Integer = 3


    Public Sub New(ByVal outputType As CALMETRO.GlobalConst.申請書作成種別, ByVal xmlPath As String)
        ' The base constructor runs first, so _xmlPath is set before Load and CreatePages read it.
        MyBase.New(outputType, xmlPath)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' “仮使用認定申請書” フォームの Load イベント。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 印刷ダイアログ_仮使用認定申請書_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'Xmlデータの存在チェック
            If Not System.IO.File.Exists(_xmlPath) Then
                Exit Sub
            End If

            Dim xmlDoc As System.Xml.Linq.XElement = System.Xml.Linq.XElement.Load(_xmlPath)

            '申請区分の取得
            Dim k_App As Integer = GlobalConst.Get申請区分(xmlDoc.Elements("基本情報").Elements("申請区分").Value)
            ' A non-numeric 申請書種別 throws here, and the Catch block below reports it through
            ' OnError.
            Dim k_Type As Integer = Convert.ToInt32(xmlDoc.Elements("基本情報").Elements("申請書種別").Value)
            Me.CheckBox_仮使用認定申請書.Text = GlobalConst.Get申請書種別名(k_App, k_Type)

            'その他の委任者
            Dim parent As System.Collections.Generic.IEnumerable(Of System.Xml.Linq.XElement) = xmlDoc.Elements("委任状").Elements("その他の委任者")
            ' Elements on a sequence gathers 委任者 children from every matched その他の委任者 node, so the
            ' count spans all of them.
            Dim child As System.Collections.Generic.IEnumerable(Of System.Xml.Linq.XElement) = parent.Elements("委任者")

            If (child.Count >= OutputStart_委任状_その他の委任者) Then
                Me.CheckBox_委任状_別紙_その他の委任者.Enabled = True
            End If

            parent = xmlDoc.Elements("仮使用認定申請書").Elements("第二面").Elements("その他の建築主_設置者又は築造主")
            child = parent.Elements("建築主_設置者又は築造主")

            ' An empty or absent node gives a count of 0, which is below the threshold of 1, so
            ' the checkbox is left untouched.
            If child.Count >= OutputStart_仮使用認定申請書_他の建築主_設置者又は築造主 Then
                Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Enabled = True
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' チェックの状況に応じたフラグを返します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CheckBoxCheck() As Boolean

        ' Only direct children of the form are visited. The master box and 申請ファイル are skipped, so
        ' only a page or 別紙 box can make the result True.
        For Each ctrl As Control In Me.Controls
            If ctrl Is Me.CheckBox_仮使用認定申請書 OrElse ctrl Is Me.CheckBox_申請ファイル Then
                Continue For
            End If
            If TypeOf (ctrl) Is CheckBox Then
                If CType(ctrl, CheckBox).Checked Then
                    Return True
                End If
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' 選択されたレポートページをリストで返します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function CreatePages() As List(Of ReportObject)
        ' The XML is read again here because Load keeps no parsed copy. k chooses the first-page
        ' layout: 1 gives the plain report, and 2 gives the 計画通知 variant.
        Dim k As Integer = GlobalConst.Get申請区分(System.Xml.Linq.XElement.Load(_xmlPath).Elements("基本情報").Elements("申請区分").Value)
        '第一面、第二面
        Dim firstGroup As New SectionDocument
        '委任状
        Dim secondGroup As New SectionDocument

        Dim repo As SectionReport = Nothing

        If CheckBox_仮使用認定申請書_第一面.Checked Then
            repo = Nothing
            Select Case k
                Case 1
                    repo = New Reports.仮使用認定申請書_第1面
                Case 2
                    repo = New Reports.仮使用認定申請書_計画通知_第1面
            End Select
            ' Pages join their group in the order of these checks, each with a path naming its
            ' node in the XML tree.
            AddReportPage(firstGroup, repo, "//仮使用認定申請書/第一面")
        End If
        If CheckBox_仮使用認定申請書_第二面.Checked Then
            Dim repo2 As New Reports.仮使用認定申請書_第2面
            AddReportPage(firstGroup, repo2, "//仮使用認定申請書/第二面")
        End If
        If CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Checked Then
            Dim repo2 As New Reports.仮使用認定申請書_別紙_他の建築主_設置者又は築造主等の概要
            AddReportPage(firstGroup, repo2, "//仮使用認定申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主")
        End If
        If CheckBox_委任状.Checked Then
            Dim repo2 As New Reports.委任状
            AddReportPage(secondGroup, repo2, "//委任状")
        End If
        If CheckBox_委任状_別紙_その他の委任者.Checked Then
            Dim repo2 As New Reports.委任状_別紙_委任者
            AddReportPage(secondGroup, repo2, "//委任状/その他の委任者/委任者")

        End If

        Dim pages As New List(Of ReportObject)
        ' A group with no checked box is not listed by GetSelectedTypes, so its empty
        ' SectionDocument is simply dropped.
        For Each type As GlobalConst.申請書出力種別 In GetSelectedTypes()
            Select Case type
                Case GlobalConst.申請書出力種別.仮使用認定申請書
                    pages.Add(New ReportObject(type, firstGroup))
                Case GlobalConst.申請書出力種別.委任状
                    pages.Add(New ReportObject(type, secondGroup))
            End Select
        Next

        Return pages
    End Function

    ''' <summary>
    ''' 選択された申請書出力種別をリストで返します。
    ''' </summary>
    Protected Overrides Function GetSelectedTypes() As List(Of GlobalConst.申請書出力種別)
        Dim selected As New List(Of GlobalConst.申請書出力種別)

        ' the first group
        Dim firstGroupBoxes As New List(Of NormalCheckBox)
        firstGroupBoxes.Add( _
            Me.CheckBox_仮使用認定申請書_第一面)
        firstGroupBoxes.Add( _
            Me.CheckBox_仮使用認定申請書_第二面)
        firstGroupBoxes.Add(Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主)
        ' Any one of the three boxes puts 仮使用認定申請書 in the result, so the type appears at most
        ' once.
        If firstGroupBoxes.Any(Function(b As NormalCheckBox) b.Checked) Then
            selected.Add(GlobalConst.申請書出力種別.仮使用認定申請書)
        End If

        ' the second group
        Dim secondGroupBoxes As New List(Of NormalCheckBox)
        secondGroupBoxes.Add( _
            Me.CheckBox_委任状)
        secondGroupBoxes.Add( _
            Me.CheckBox_委任状_別紙_その他の委任者)
        If secondGroupBoxes.Any(Function(b As NormalCheckBox) b.Checked) Then
            selected.Add(GlobalConst.申請書出力種別.委任状)
        End If

        Return selected
    End Function

    Private Sub CheckBox_仮使用認定申請書_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_仮使用認定申請書.Click
        Try
            'すべてのコントロールを選択する。
            Me.CheckBox_仮使用認定申請書_第一面.Checked = Me.CheckBox_仮使用認定申請書.Checked
            'すべてのコントロールを選択する。
            Me.CheckBox_仮使用認定申請書_第二面.Checked = Me.CheckBox_仮使用認定申請書.Checked
            CheckedChange_仮使用認定申請書_第二面_別紙(Me.CheckBox_仮使用認定申請書.Checked)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    Private Sub CheckBox_仮使用認定申請書_第二面_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_仮使用認定申請書_第二面.Click
        Try
            ' Only checking propagates here; unchecking 第二面 leaves the 別紙 state as it was.
            If CheckBox_仮使用認定申請書_第二面.Checked Then
                CheckedChange_仮使用認定申請書_第二面_別紙(True)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_委任状_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_委任状.Click
        Try
            ' The Enabled test keeps a 別紙 that Load did not enable from ever being checked this
            ' way.
            If Me.CheckBox_委任状.Checked AndAlso Me.CheckBox_委任状_別紙_その他の委任者.Enabled Then
                Me.CheckBox_委任状_別紙_その他の委任者.Checked = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckedChange_仮使用認定申請書_第二面_別紙(ByVal check As Boolean)
        ' A disabled 別紙 is never changed, so it cannot be selected when the XML has no entries for
        ' it.
        If Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Enabled Then
            Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Checked = check
        End If
    End Sub

End Class
