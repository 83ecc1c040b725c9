' Hosts one screen at a time in MasterPanel: either the menu selection screen or an
' application-form editing screen, chosen from the 申請書種別 and 区分 of a 申請書_基本情報. Before a screen is
' replaced, InputChangeCheck asks the user whether unsaved input may be discarded. LockChange then
' releases the outgoing screen's property lock through IndexFileController and takes one for the
' incoming screen. GetUseControl decides which container holds the active screen, depending on
' what sits at MasterPanel index 0. Menu handlers open dialogs, the help PDF and configured web
' pages, and send unexpected exceptions to OnError with True.
Imports CALMETRO.Entity
Imports System.Runtime.InteropServices
Imports System.Configuration

Public Class メインメニュー
    Inherits MasterForm
    ''' <summary>
    ''' Declared from wininet.dll; returns whether the machine reports an internet connection, and
    ''' is checked before the QA and release note URLs are launched.
    ''' </summary>
    <DllImport("wininet.dll")> _
    Private Shared Function InternetGetConnectedState(ByRef lpdwFlags As Integer, _
    ByVal dwReserved As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Instance obtained from 物件検索.GetInstance; NewRequestOpen clears it when a brand-new property
    ''' is created.
    ''' </summary>
    Private _info物件検索 As 物件検索 = 物件検索.GetInstance()

    'フォームコントロールイベント
    Private Sub メインメニュー_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Text = GlobalConst.ApplicationName
            ' When the CapsNet setting is on, the icon changes and the QA item, its separator and
            ' the release note item are hidden, so their click handlers are not reachable from the
            ' menu.
            If AppSettings.GetCapsNetEnabled Then
                Me.Icon = My.Resources.CAPS_NETIcon
                Me.QAMenuItem.Visible = False
                Me.ToolStripSeparator1.Visible = False
                Me.ReleaseNoteMenuItem.Visible = False
            End If
            ' Uses the integer overload with 0 and no input check, so the form starts on the menu
            ' selection screen.
            Me.MasterPanelChange(0)         ' メニュー選択画面
        Catch ex As Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try

    End Sub

    Private Sub MainFrame_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' A close caused by Application.Exit skips both the unsaved-input check and the
            ' unlock; every other close reason goes through them.
            If e.CloseReason = CloseReason.ApplicationExitCall Then
                Return
            End If

            ' With no active screen there is no unsaved input to confirm and no lock to release,
            ' so closing proceeds.
            If GetUseControl.Controls Is Nothing OrElse _
                    GetUseControl.Controls.Count = 0 Then
                Return
            End If

            Dim ctrl As Control = GetUseControl.Controls(0)

            ' If the user declines to discard changes, the close is cancelled and the property
            ' stays locked.
            If InputChangeCheck(ctrl) Then
                e.Cancel = True
                Return
            End If

            ' Only screens implementing 物件更新IF hold a property lock; this does the same unlock as
            ' LockChange(control, False) for the last active screen.
            If TypeOf ctrl Is 物件更新IF Then
                Dim propertyId As String = DirectCast(ctrl, 物件更新IF).物件ID
                Dim control As New IndexFileController
                control.Unlock物件(propertyId, False)
            End If

        Catch ex As System.Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' 終了メニュークリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EndMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndMenuItem.Click
        Try

            '画面を閉じる。
            Me.Close()

        Catch ex As Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' オプションメニュークリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OptionMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionMenuItem.Click
        Try

            'オプション設定ダイアログを開く
            Dim OptionDialog As New オプションダイアログ(オプションダイアログ.CallType.Normal)
            ' Shown modally with this form as owner; Dispose runs after the dialog returns.
            OptionDialog.ShowDialog(Me)
            OptionDialog.Dispose()

        Catch ex As Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' 申請書新規作成メニュークリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NewFileMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFileMenuItem.Click
        Try
            ' CloseValidateDialog is called on a freshly created RequestInputControl before the
            ' new-request flow starts with an empty 物件ID.
            Dim control = New RequestInputControl
            control.CloseValidateDialog()
            NewRequestOpen()
        Catch ex As Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' バージョン情報メニュークリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub VersionInfoMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionInfoMenuItem.Click
        Try
            'バージョン情報ダイアログを表示
            Dim VersionInfoDialog As New バージョン情報ダイアログ
            VersionInfoDialog.ShowDialog()
            VersionInfoDialog.Dispose()
            Me.Refresh()
        Catch ex As Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try
    End Sub

    ''' <summary>
    ''' ヘルプメニュークリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Try
            'PDFを開く
            Dim sFileName As String = IO.Path.Combine(AppSettings.GetAppPath(), "建築確認申請書作成ツール.pdf")

            ' The inner Try turns any failure to start the PDF, such as a missing file or no
            ' associated viewer, into a message, so it never reaches OnError and does not end the
            ' application.
            Try
                Process.Start(sFileName)
            Catch
                MessageBox.Show("ヘルプファイルを開くことができません。", "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        Catch ex As Exception

            ' 内部エラーが発生した場合、アプリケーションを終了する。
            ' （外部機関とのデータ交換プログラムでは致命的な不具合を避ける必要がある）
            Call OnError(ex, True)

        End Try
    End Sub

    Private Sub QAMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QAMenuItem.Click
        Dim flags As Integer
        Try
            ' Only the Boolean result is used; flags is not read. When no connection is reported,
            ' a message names the page instead of launching the URL.
            If InternetGetConnectedState(flags, 0) = False Then
                MessageBox.Show(String.Format("インターネットに接続していないため、{0}を表示できません。", "よくあるお問合せ"), "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' The URL is read from the app.config key named by GlobalConst.ConfigQADownloadUrl
                ' and opened by the shell's default handler.
                Process.Start(ConfigurationManager.AppSettings(GlobalConst.ConfigQADownloadUrl))
            End If
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub ReleaseNoteMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReleaseNoteMenuItem.Click
        Dim flags As Integer
        Try
            If InternetGetConnectedState(flags, 0) = False Then
                MessageBox.Show(String.Format("インターネットに接続していないため、{0}を表示できません。", "修正履歴"), "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' Same pattern as the QA handler, using the key named by
                ' GlobalConst.ConfigReleaseNoteDownloadUrl.
                Process.Start(ConfigurationManager.AppSettings(GlobalConst.ConfigReleaseNoteDownloadUrl))
            End If
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    '機能
    Public Sub NewRequestOpen(Optional 物件ID As String = "")
        ' If the user keeps unsaved input on the current screen, the new-request dialog is not
        ' opened at all.
        If Not GetUseControl.Controls Is Nothing AndAlso _
            GetUseControl.Controls.Count > 0 Then
            If InputChangeCheck(GetUseControl.Controls(0)) = True Then
                Return
            End If
        End If
        Dim NewRequestDialog As New 申請書新規作成ダイアログ(物件ID)

        ' When the menu screen is shown, MenuActiveControl(True, dialog) runs before the modal
        ' dialog, and MenuActiveControl(False, Nothing) runs after a cancel, so the two calls are
        ' paired around the dialog.
        If TypeOf (Me.MasterPanel.Controls(0)) Is メニュー選択画面 Then
            Dim menu As メニュー選択画面 = Me.MasterPanel.Controls(0)
            menu.MenuActiveControl(True, NewRequestDialog)
        End If

        NewRequestDialog.ShowDialog()

        ' The dialog's 物件申請書作成 result is read before Dispose; Nothing means the dialog produced no
        ' startup data and the else branch restores the menu.
        Dim スタートUp As 物件申請書作成 = NewRequestDialog.物件申請書作成
        NewRequestDialog.Dispose()
        NewRequestDialog = Nothing

        If Not スタートUp Is Nothing Then
            ' An empty 物件ID means a new property. Its ID becomes a 14-digit yyyyMMddHHmmss
            ' timestamp, and the shared search state is cleared.
            If 物件ID = String.Empty Then
                物件ID = Date.Now.ToString("yyyyMMddHHmmss")
                _info物件検索.Clear()
            End If
            ' The 申請書ID is also a timestamp with one-second resolution, so for a new property it
            ' usually equals the 物件ID generated just above.
            Dim 申請書ID = Date.Now.ToString("yyyyMMddHHmmss")
            ' 新規フラグ is True, and 作成日 and 更新日 are left as Nothing. The three numeric codes come
            ' from the startup result through CommonTools.ValInt, and バージョン is the running
            ' application version.
            Dim 新規基本情報 As New 申請書_基本情報 With {.新規フラグ = True, .物件ID = 物件ID, .物件名 = スタートUp.物件名, .申請書ID = 申請書ID, .申請区分 = CommonTools.ValInt(スタートUp.申請区分), .区分 = CommonTools.ValInt(スタートUp.区分), .申請書種別 = CommonTools.ValInt(スタートUp.申請書種別), .バージョン = GlobalConst.ApplicationVersion, .作成日 = Nothing, .更新日 = Nothing}
            ' No input check is requested here, because one already ran at the top of this method.
            Me.MasterPanelChange(新規基本情報)
        Else
            If TypeOf (Me.MasterPanel.Controls(0)) Is メニュー選択画面 Then
                Dim menu As メニュー選択画面 = Me.MasterPanel.Controls(0)
                menu.MenuActiveControl(False, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entity overload. It runs the optional unsaved-input check, releases the current screen's
    ''' lock, then removes and disposes MasterPanel's controls. It adds the screen matching the
    ''' entity's codes, then docks and locks it.
    ''' </summary>
    Public Sub MasterPanelChange(entity基本情報 As 申請書_基本情報, Optional inputCheckFlg As Boolean = False)
        If inputCheckFlg Then
            If Not GetUseControl.Controls Is Nothing AndAlso _
                GetUseControl.Controls.Count > 0 AndAlso _
                InputChangeCheck(GetUseControl.Controls(0)) Then
                Return
            End If
        End If

        ' The outgoing lock is released before disposal, because the lock key is the 物件ID read
        ' from the screen itself.
        If Me.MasterPanel.Controls.Count > 0 AndAlso _
                Not GetUseControl.Controls Is Nothing AndAlso _
                GetUseControl.Controls.Count > 0 Then

            LockChange(GetUseControl.Controls(0), False)
        End If

        For Each ctrl As Control In Me.MasterPanel.Controls
            Me.MasterPanel.Controls.Remove(ctrl)
            ctrl.Dispose()
        Next

        ' 申請書種別 0 returns to the menu. Codes 1 and 4 both branch on 区分 1 to 5 to the same five
        ' 確認申請書 screens, and 2, 3 and 5 each map to one screen; for example, 種別 4 with 区分 2 shows
        ' 申請書作成画面_確認申請書_昇降機. Any unmatched code leaves MasterPanel empty, so the Count check below
        ' skips docking and locking.
        Select Case entity基本情報.申請書種別
            Case 0
                Me.MasterPanel.Controls.Add(New メニュー選択画面)
            Case 1
                Select Case entity基本情報.区分
                    Case 1
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_建築物(entity基本情報))
                    Case 2
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_昇降機(entity基本情報))
                    Case 3
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_工作物(entity基本情報))
                    Case 4
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_工作物2(entity基本情報))
                    Case 5
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_昇降機以外の建築設備(entity基本情報))
                End Select
            Case 2
                Me.MasterPanel.Controls.Add(New 申請書作成画面_中間検査申請書(entity基本情報))
            Case 3
                Me.MasterPanel.Controls.Add(New 申請書作成画面_完了検査申請書(entity基本情報))
            Case 4
                Select Case entity基本情報.区分
                    Case 1
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_建築物(entity基本情報))
                    Case 2
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_昇降機(entity基本情報))
                    Case 3
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_工作物(entity基本情報))
                    Case 4
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_工作物2(entity基本情報))
                    Case 5
                        Me.MasterPanel.Controls.Add(New 申請書作成画面_確認申請書_昇降機以外の建築設備(entity基本情報))
                End Select
            Case 5
                Me.MasterPanel.Controls.Add(New 申請書作成画面_仮使用認定申請書(entity基本情報))
        End Select

        ' LockChange takes a lock only if the new screen implements 物件更新IF; the menu screen gets
        ' none.
        If Me.MasterPanel.Controls.Count > 0 Then
            Me.MasterPanel.Controls(0).Dock = DockStyle.Fill

            LockChange(Me.MasterPanel.Controls(0), True)
        End If
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Integer overload that builds screens without an entity: 0 is the menu, and 2 and 3 are the
    ''' inspection screens built with parameterless constructors. ID 4 or any unmatched value leaves
    ''' MasterPanel empty.
    ''' </summary>
    Public Sub MasterPanelChange(ControlID As Integer, Optional InputCheckFlg As Boolean = False)

        If InputCheckFlg = True Then
            If Not GetUseControl.Controls Is Nothing AndAlso _
                GetUseControl.Controls.Count > 0 AndAlso _
                InputChangeCheck(GetUseControl.Controls(0)) Then
                Return
            End If
        End If

        If Me.MasterPanel.Controls.Count > 0 Then
            If Not GetUseControl.Controls Is Nothing AndAlso _
                GetUseControl.Controls.Count > 0 Then

                LockChange(GetUseControl.Controls(0), False)
            End If
        End If

        For Each ctrl As Control In Me.MasterPanel.Controls

            Me.MasterPanel.Controls.Remove(ctrl)
            ctrl.Dispose()
        Next

        Select Case ControlID
            Case 0
                Me.MasterPanel.Controls.Add(New メニュー選択画面)
                Exit Select

                ' 中間検査申請書[2]
            Case 2
                Me.MasterPanel.Controls.Add(New 申請書作成画面_中間検査申請書)
                Exit Select

                ' 完了検査申請書[3]
            Case 3
                Me.MasterPanel.Controls.Add(New 申請書作成画面_完了検査申請書)
                Exit Select

            Case 4
                Exit Select

        End Select

        If Me.MasterPanel.Controls.Count > 0 Then
            Me.MasterPanel.Controls(0).Dock = DockStyle.Fill

            LockChange(Me.MasterPanel.Controls(0), True)
        End If

    End Sub

    ''' <summary>
    ''' Swaps the control inside the container that GetUseControl returns. Each existing child is
    ''' checked, unlocked and disposed, then SelectionFrame is docked, added and locked. If the user
    ''' keeps a child's changes, the method returns before SelectionFrame is added.
    ''' </summary>
    Public Sub frameChange(SelectionFrame As UserControl)

        For Each ctrl As Control In GetUseControl.Controls
            If InputChangeCheck(ctrl) = True Then
                Return
            End If

            LockChange(ctrl, False)
            GetUseControl.Controls.Remove(ctrl)
            ctrl.Dispose()
        Next

        SelectionFrame.Dock = DockStyle.Fill
        GetUseControl.Controls.Add(SelectionFrame)
        LockChange(SelectionFrame, True)

    End Sub

    ''' <summary>
    ''' Returns True only when a マスタ設定画面 or RequestInputControl reports unsaved input through
    ''' InputInfo and the user then answers No; any other control type counts as unchanged.
    ''' </summary>
    Private Function InputChangeCheck(CheckControl As Control) As Boolean
        Dim result As Boolean = False
        If TypeOf (CheckControl) Is マスタ設定画面 Then
            result = DirectCast(CheckControl, マスタ設定画面).InputInfo
        ElseIf TypeOf (CheckControl) Is RequestInputControl Then
            ' 開いているページの入力はページの Leave で申請書に移るので、メニューへフォーカスを移してから比べる
            DirectCast(CheckControl, RequestInputControl).ControlMenuDataGridView.Focus()
            result = DirectCast(CheckControl, RequestInputControl).InputInfo
        Else
            result = False
        End If

        If result = True Then
            ' The default button is No (Button2), so pressing Enter keeps the changes and blocks
            ' the navigation.
            If MessageBox.Show("変更された情報があります。保存せずに破棄しますか？", "変更確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                result = False
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' メニュー画面の下に利用するUserControlを返却します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUseControl() As Control
        ' For the menu screen, the active screen is the menu's own first child. For a
        ' RequestInputControl, MasterPanel itself is returned, so callers' Controls(0) is that
        ' control. Otherwise the screen at index 0 is returned. MasterPanel must hold at least one
        ' control, because index 0 is read unguarded.
        Dim rtn As Control
        If TypeOf Me.MasterPanel.Controls(0) Is メニュー選択画面 Then
            rtn = Me.MasterPanel.Controls(0).Controls(0)
        ElseIf TypeOf Me.MasterPanel.Controls(0) Is RequestInputControl Then
            rtn = Me.MasterPanel
        Else
            rtn = Me.MasterPanel.Controls(0)
        End If
        Return rtn
    End Function

    ''' <summary>
    ''' アクセスロックの付与、解除を行います。
    ''' </summary>
    ''' <param name="control"></param>
    ''' <param name="lock"></param>
    ''' <remarks></remarks>
    Private Sub LockChange(control As Control, lock As Boolean)
        ' Controls that do not implement 物件更新IF, and Nothing, are ignored. Otherwise a new
        ' IndexFileController locks or unlocks by the control's 物件ID, and Unlock物件 is passed False
        ' as its second argument.
        If Not control Is Nothing AndAlso TypeOf (control) Is 物件更新IF Then
            Dim indexFileControl As New IndexFileController
            Dim propertyId As String = DirectCast(control, 物件更新IF).物件ID
            If lock Then
                indexFileControl.Lock物件(propertyId)
            Else
                indexFileControl.Unlock物件(propertyId, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Public overload that lets other screens lock or release the active screen's property without
    ''' navigating, behind the same guard MasterPanelChange uses.
    ''' </summary>
    Public Sub LockChange(lock As Boolean)
        If Me.MasterPanel.Controls.Count > 0 AndAlso _
                Not GetUseControl.Controls Is Nothing AndAlso _
                GetUseControl.Controls.Count > 0 Then

            LockChange(GetUseControl.Controls(0), lock)
        End If
    End Sub
End Class
