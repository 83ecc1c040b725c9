' Shows the results of a consistency check in three text boxes (byte-length overflow errors, other
' errors and warnings) and decides whether an application form may be created. The caller fills
' the boxes through SetMessages or ClearMessages and supplies the check and print actions through
' the two delegate fields, both called with the stored output type. While the dialog is open,
' buttons in the owner's AppMenuPanel are disabled, and their earlier Enabled states are restored
' when it closes.
Imports System.Text.RegularExpressions

Public Class 整合性チェックエラーダイアログ

    Private _outputType As GlobalConst.申請書作成種別

    Public Property OutputType() As GlobalConst.申請書作成種別
        Get
            Return _outputType
        End Get
        Set(ByVal value As GlobalConst.申請書作成種別)
            _outputType = value
        End Set
    End Property

    ''' <summary>
    ''' Set by the caller. The re-check button invokes the check delegate. The create button invokes
    ''' the print delegate after this dialog has closed.
    ''' </summary>
    Public 整合性チェック As Func(Of GlobalConst.申請書作成種別, Boolean)
    Public 印刷ダイアログ表示 As Action(Of GlobalConst.申請書作成種別)

    ''' <summary>
    ''' Maps each menu button's name to its Enabled value. It is captured once, on the first
    ''' SetMenuButtonEnabled call at load, and used again on close.
    ''' </summary>
    Private _menuButtonInitEnabled As Dictionary(Of String, Boolean)

    ''' <summary>
    ''' ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub 整合性チェックエラーダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.KeyPreview = True
            Me.Icon = If(AppSettings.GetCapsNetEnabled, My.Resources.CAPS_NETIcon, My.Resources.ERIIcon)
            ' Reads Me.Owner, so the dialog must be shown with an owner; otherwise the exception
            ' is passed to ErrorCatch.
            SetMenuButtonEnabled(False)

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ダイアログクローズ時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub 整合性チェックエラーダイアログ_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SetMenuButtonEnabled(True)

    End Sub

    ''' <summary>
    ''' ESCキー処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub 整合性チェックエラーダイアログ_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Fires even when a text box has focus, because KeyPreview is set in Load.
        If (e.KeyData = Keys.Escape) Then
            Close()
            Dispose()
        End If

    End Sub

    ''' <summary>
    ''' 再チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CheckButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckButton.Click
        ' The Boolean result of the check delegate is not used here; the delegate is expected to
        ' refresh the messages itself.
        Try
            整合性チェック(_outputType)
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 作成ボタン押下
    ''' </summary>
    Private Sub CreateButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateButton.Click
        Try
            ' This box holds only non-length errors. Create can be pressed with such errors only
            ' after the checkbox is ticked, so the user is warned once more.
            If Not String.IsNullOrEmpty(ErrorMessageTextBox.Text) Then
                ' 必須エラーがある場合の警告ダイアログ
                Using dia = New 確認メッセージダイアログ("必須エラーが残ったまま申請された場合、" & ControlChars.NewLine & "引受できない事がありますのでご注意ください。" & ControlChars.NewLine & "※申請される際には必須エラーを解消してください。", _
                                                          "進む", "戻る")
                    dia.ShowDialog(Me)
                    If dia.DialogResult <> System.Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End Using
            End If

            ' Closing first runs FormClosed, which restores the menu buttons before the print
            ' dialog appears.
            Me.Close()
            印刷ダイアログ表示(_outputType)
            Me.Dispose()

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub CreateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCheckBox.CheckedChanged
        ' The checkbox lets the user create the form even when ordinary errors remain.
        CreateButton.Enabled = CreateCheckBox.Checked

    End Sub

    ''' <summary>
    ''' 機能メニューのボタンの使用中フラグを設定します
    ''' </summary>
    ''' <param name="enabled">設定値</param>
    Private Sub SetMenuButtonEnabled(ByVal enabled As Boolean)
        ' Searches the owner's whole control tree by name. If no panel is found, nothing is
        ' changed.
        Dim appMenuPanel = Me.Owner.Controls.Find("AppMenuPanel", True).FirstOrDefault
        If appMenuPanel Is Nothing Then
            Return
        End If

        Dim buttonList As New List(Of Button)()
        For Each ctl As Control In appMenuPanel.Controls

            If TypeOf ctl Is Button Then
                buttonList.Add(CType(ctl, Button))
            End If
        Next

        If _menuButtonInitEnabled Is Nothing Then
            ' ボタンの初期状態を取得
            _menuButtonInitEnabled = New Dictionary(Of String, Boolean)

            For Each btn In buttonList
                _menuButtonInitEnabled.Add(btn.Name, btn.Enabled)
            Next

        End If

        If enabled Then
            For Each btn In buttonList
                If _menuButtonInitEnabled.ContainsKey(btn.Name) Then
                    btn.Enabled = _menuButtonInitEnabled.Item(btn.Name)
                End If
            Next

        Else
            For Each btn In buttonList
                ' Button_保存 keeps its current state while the other buttons are disabled.
                If btn.Name <> "Button_保存" Then
                    btn.Enabled = False
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' メッセージ表示
    ''' </summary>
    ''' <param name="errorMessages">エラーメッセージ</param>
    ''' <param name="warningMessages">確認メッセージ</param>
    Public Sub SetMessages(ByVal errorMessages As String, ByVal warningMessages As String)
        ' Splits on CRLF or LF and drops empty lines, so trailing line breaks add no entries.
        Dim errorMessageList = errorMessages.Split(New String() {ControlChars.NewLine, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        ' Built as an anchored regex, so a line matches only as a whole. For example,
        ' "氏名が最大20バイトに対して25バイト入力されています。" goes to the length-error list.
        Dim pattern = System.String.Format("{0}が最大{1}バイトに対して{2}バイト入力されています。", "^(.+?)", "(\d+)", "(\d+)") & "$"
        Dim maxLengthErrorMessageList = New List(Of String)
        Dim normalErrorMessageList = New List(Of String)
        For Each errorMessage In errorMessageList
            If Regex.IsMatch(errorMessage, pattern) Then
                maxLengthErrorMessageList.Add(errorMessage)
            Else
                normalErrorMessageList.Add(errorMessage)
            End If
        Next

        Dim maxLengthErrorMessages = String.Join(vbCrLf, maxLengthErrorMessageList)
        errorMessages = String.Join(vbCrLf, normalErrorMessageList)
        ' Removes trailing CR and LF characters so no blank last line is shown.
        warningMessages = warningMessages.TrimEnd(vbCrLf.ToCharArray())

        MaxLengthErrorMessageTextBox.Text = maxLengthErrorMessages
        ErrorMessageTextBox.Text = errorMessages
        WarningMessageTextBox.Text = warningMessages

        ' フォーカスとスクロールバー位置設定
        If maxLengthErrorMessages.Length > 0 Then
            ' Focus goes to the first non-empty box, in the order length errors, ordinary errors,
            ' warnings. If all are empty, the create button gets focus.
            Me.MaxLengthErrorMessageTextBox.Focus()
            Me.MaxLengthErrorMessageTextBox.Select(0, 0)
            Me.MaxLengthErrorMessageTextBox.ScrollToCaret()

        ElseIf errorMessages.Length > 0 Then
            Me.ErrorMessageTextBox.Focus()
            Me.ErrorMessageTextBox.Select(0, 0)
            Me.ErrorMessageTextBox.ScrollToCaret()

        ElseIf warningMessages.Length > 0 Then
            Me.WarningMessageTextBox.Focus()
            Me.WarningMessageTextBox.Select(0, 0)
            Me.WarningMessageTextBox.ScrollToCaret()

        Else
            Me.CreateButton.Focus()

        End If

        Me.CreateCheckBox.Checked = False
        ' With length errors, both controls are disabled and creation is blocked. With only
        ' ordinary errors, the button stays disabled until the box is ticked. With no errors, the
        ' button is enabled.
        Me.CreateCheckBox.Enabled = (maxLengthErrorMessages.Length = 0)
        Me.CreateButton.Enabled = (maxLengthErrorMessages.Length = 0) AndAlso (errorMessages.Length = 0)

    End Sub

    ''' <summary>
    ''' メッセージをクリアする
    ''' </summary>
    Public Sub ClearMessages()

        Me.MaxLengthErrorMessageTextBox.Text = String.Empty
        Me.ErrorMessageTextBox.Text = String.Empty
        Me.WarningMessageTextBox.Text = String.Empty

        Me.CreateCheckBox.Checked = False
        Me.CreateCheckBox.Enabled = False
        ' After clearing, creation is allowed directly and the override checkbox stays disabled.
        Me.CreateButton.Enabled = True
        Me.CreateButton.Focus()

    End Sub

End Class
