' A menu panel that sits two levels inside a メインメニュー and asks it, through frameChange, to swap the
' screen shown in BodyPanel. On load it reads the shared 物件検索 instance: if a 物件ID is set it opens
' 申請書一覧画面 for that ID, otherwise the search screen, and then clears that state. Every control
' added to BodyPanel runs MenuActiveControl, which recolors the buttons for the screen at index 0
' and shows the import button only while that screen is 物件検索画面. The information button is tinted
' with a warning color when the XML index files list upcoming inspections.
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports CALMETRO.Entity

Public Class メニュー選択画面

    ''' <summary>
    ''' Set only in Load from Parent.Parent; every click handler calls through it, so clicks
    ''' arriving before Load would fail on Nothing.
    ''' </summary>
    Private _MyParent As メインメニュー

    ''' <summary>
    ''' Obtained from GetInstance, so a 物件ID or condition set by another screen on this shared
    ''' object is visible here.
    ''' </summary>
    Private _info物件検索 As 物件検索 = 物件検索.GetInstance()

    ''' <summary>
    ''' ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MasterMenuControl_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' If the grandparent is not a メインメニュー, CType throws and the catch below reports it
            ' through OnError.
            _MyParent = CType(Parent.Parent, メインメニュー)
            If (Not String.IsNullOrEmpty(_info物件検索.物件ID)) Then
                ' 画面遷移のために詳細画面へ
                _MyParent.frameChange(New 申請書一覧画面(_info物件検索.物件ID))
            Else
                _MyParent.frameChange(New CALMETRO.物件検索画面)
            End If
            ' Reset after navigating so a later load opens the search screen instead of reopening
            ' the same 申請書一覧画面.
            _info物件検索.画面選択 = False
            _info物件検索.物件ID = String.Empty

            ''インフォメーションボタンの背景色変更
            SetInformationUserButton()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' インフォメーションボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub InformationUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationUserButton.Click
        Try
            _MyParent.frameChange(New お知らせ画面)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 物件検索ボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SearchUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchUserButton.Click
        Try
            '物件検索条件初期化
            _info物件検索.Clear()
            ' Clear runs before the new search screen is constructed, so that screen starts from
            ' empty conditions.
            _MyParent.frameChange(New 物件検索画面)
            'インポートボタン表示
            Me.ImportButton.Visible = True
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 新規物件ボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NewRequestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewRequestButton.Click
        Try
            Me._MyParent.NewRequestOpen("")
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' マスタ設定ボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MasterUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasterUserButton.Click
        Try
            _MyParent.frameChange(New マスタ設定画面)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' インポートボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Try
            ' The dialog is built around the live search screen instance, so the click does
            ' nothing unless that screen is at BodyPanel index 0.
            If Me.BodyPanel.Controls Is Nothing OrElse Me.BodyPanel.Controls.Count = 0 Then Exit Sub
            Dim searchForm = TryCast(Me.BodyPanel.Controls(0), 物件検索画面)
            If searchForm Is Nothing Then Exit Sub
            Dim dialog As New 申請書インポートダイアログ(searchForm)
            ' Lights the Import button while the modal dialog is open; the DialogFlg branch picks
            ' the color from the dialog's type.
            MenuActiveControl(True, dialog)
            dialog.ShowDialog()
            dialog.Close()
            dialog.Dispose()
            dialog = Nothing

            ' After ShowDialog returns, the highlight is recomputed from whatever screen is now in
            ' BodyPanel.
            MenuActiveControl()

        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' ボディーパネルコントロール追加時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BodyPanel_ControlAdded(sender As Object, e As System.Windows.Forms.ControlEventArgs) Handles BodyPanel.ControlAdded

        Try
            ' frameChange adds a new screen here, so this keeps the highlight in sync without each
            ' button handler recoloring.
            MenuActiveControl()
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Resets all five buttons to inactive, then lights at most one, chosen by the dialog type or
    ''' by the type of BodyPanel's first control; a 申請書一覧画面 in the body matches no branch, so no
    ''' button is lit.
    ''' </summary>
    Public Sub MenuActiveControl(Optional ByVal DialogFlg As Boolean = False, Optional ByVal DialogControl As Control = Nothing)

        InformationUserButton.BackColor = GlobalConst.MenuUnActiveBackColor
        ' Reapplies the warning tint right after the reset; if the info screen is shown, the
        ' active color set further down replaces it.
        SetInformationUserButton()
        SearchUserButton.BackColor = GlobalConst.MenuUnActiveBackColor
        NewRequestButton.BackColor = GlobalConst.MenuUnActiveBackColor
        MasterUserButton.BackColor = GlobalConst.MenuUnActiveBackColor
        ImportButton.BackColor = GlobalConst.MenuUnActiveBackColor

        If DialogFlg Then
            ' Any other dialog type leaves every button inactive.
            If TypeOf DialogControl Is 申請書新規作成ダイアログ Then
                NewRequestButton.BackColor = GlobalConst.MenuActiveBackColor

            ElseIf TypeOf DialogControl Is 申請書インポートダイアログ Then
                ImportButton.BackColor = GlobalConst.MenuActiveBackColor

            End If
        Else


            If BodyPanel.Controls IsNot Nothing AndAlso BodyPanel.Controls.Count > 0 Then

                If TypeOf BodyPanel.Controls(0) Is CALMETRO.お知らせ画面 Then

                    InformationUserButton.BackColor = GlobalConst.MenuActiveBackColor
                    InformationUserButton.Focus()


                ElseIf TypeOf BodyPanel.Controls(0) Is CALMETRO.物件検索画面 Then

                    SearchUserButton.BackColor = GlobalConst.MenuActiveBackColor
                    SearchUserButton.Focus()

                ElseIf TypeOf BodyPanel.Controls(0) Is CALMETRO.マスタ設定画面 Then

                    MasterUserButton.BackColor = GlobalConst.MenuActiveBackColor
                    MasterUserButton.Focus()

                End If

            End If

        End If

        ' Runs on both branches, so while a dialog is open the import button's visibility still
        ' follows the body screen.
        If BodyPanel.Controls IsNot Nothing AndAlso BodyPanel.Controls.Count > 0 AndAlso TypeOf BodyPanel.Controls(0) Is 物件検索画面 Then
            ImportButton.Visible = True
        Else
            ImportButton.Visible = False
        End If

    End Sub

    Private Sub SetInformationUserButton()
        Dim tgtFile = AppSettings.GetFilePath_検査予定インデックス()
        ' If either index file is missing, the method leaves the button's current color unchanged.
        If File.Exists(tgtFile) = False Then Exit Sub
        Dim bukkenFile = AppSettings.GetFilePath_物件インデックス()
        If File.Exists(bukkenFile) = False Then Exit Sub

        Dim today = DateTime.Now()
        ' Dates are compared as fixed-width yyyyMMdd strings, which order like dates. With
        ' InformationHighlightDays = 7, an entry scheduled 5 days ahead qualifies and one 8 days
        ' ahead does not.
        Dim nextdays = DateTime.Now.AddDays(AppSettings.UserConfig.InformationHighlightDays).ToString("yyyyMMdd")
        Dim tgtXml = XElement.Load(tgtFile)
        Dim bukkenXml = XElement.Load(bukkenFile)
        ' Lists inspection entries that are still within their display deadline and due by
        ' nextdays, joined on 物件ID to a 物件 entry whose notice flag is "1".
        Dim kenList = From tb In tgtXml.Elements("検査予定")
                      Where (From subtb1 In tgtXml.Elements("検査予定")
                             Join subtb2 In bukkenXml.Elements("物件") On subtb1.Elements("物件ID").Value Equals subtb2.Elements("物件ID").Value
                             Where subtb1.Elements("表示期限日").Value >= today.ToString("yyyyMMdd") AndAlso
                                 subtb1.Elements("予定年月日").Value <= nextdays AndAlso
                                 subtb2.Elements("お知らせ表示フラグ").Value = "1"
                             Select subtb1.Elements("申請書ID").Value).Contains(tb.Elements("申請書ID").Value)
                      Group By 申請書ID = tb.Elements("申請書ID").Value Into GroupTable = Group
                      Select 申請書ID, GroupTable

        ' A single matching 申請書ID is enough. This method only ever sets the warning color; the
        ' return to the inactive color happens in MenuActiveControl.
        If kenList.Count > 0 Then
            InformationUserButton.BackColor = GlobalConst.WarningCellBackColor
        End If
    End Sub

End Class
