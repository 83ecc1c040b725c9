' Reads install paths for five external programs from HKLM registry values, enables a button for
' each path whose file exists, and starts that program when its button is clicked. The Load
' handler must run first: it fills the _Registry fields, and the click handlers only read them.
' For AST and EKT, a current value name is tried before an older one, and the button's Tag records
' which was found, so the click handler knows whether to pass an argument. Hover handlers switch
' button styles, and two link labels open URLs taken from the application settings.
Imports System.IO
Imports System.Configuration
Imports Microsoft.Win32

Public Class DRAVAREL
    'レジストリの場所
    Const _KeyAST32 As String = "SOFTWARE\ERI\DRAVAREL"
    Const _KeyEKT32 As String = "SOFTWARE\ERI\DRAVAREL"
    Const _KeyRCT32 As String = "SOFTWARE\ERI\DRAVAREL"
    Const _KeyBELS32 As String = "SOFTWARE\ERI\DRAVAREL"
    Const _KeyENE32 As String = "SOFTWARE\ERI\DRAVAREL"
    ''' <summary>
    ''' The five 32 keys hold one identical string, as do the five 64 keys, so products differ only
    ''' by value name. The 64 keys reach the same data through the Wow6432Node branch, which lets a
    ''' lookup succeed whichever registry view the process opens.
    ''' </summary>
    Const _KeyAST64 As String = "SOFTWARE\Wow6432Node\ERI\DRAVAREL"
    Const _KeyEKT64 As String = "SOFTWARE\Wow6432Node\ERI\DRAVAREL"
    Const _KeyRCT64 As String = "SOFTWARE\Wow6432Node\ERI\DRAVAREL"
    Const _KeyBELS64 As String = "SOFTWARE\Wow6432Node\ERI\DRAVAREL"
    Const _KeyENE64 As String = "SOFTWARE\Wow6432Node\ERI\DRAVAREL"

    '[以前の定義]Name
    Const _ValueAST_OLD As String = "ZALLALOR"
    ''' <summary>
    ''' The _OLD names are read only when neither current-name path exists, and they set Tag to
    ''' True.
    ''' </summary>
    Const _ValueAST As String = "ZALLALOR LAUNCHER"
    Const _ValueEKT_OLD As String = "ZALRETRA"
    Const _ValueEKT As String = "ZALRETRA LAUNCHER"

    '[現在の定義]Name
    Const _ValueRCT As String = "CALMETRO"
    Const _ValueBELS As String = "WELDATIA"
    Const _ValueENE As String = "JALMETRO"

    ''' <summary>
    ''' This key names the setting for the latest-version link; the other link's setting key is
    ''' written inline in the link handler.
    ''' </summary>
    Const _DownloadUrlKey As String = "DravaRelDownloadUrl"

    'イニシャル
    Dim _RegistryAST As String
    ''' <summary>
    ''' These fields are set only in Load, and only to paths whose file existed. A field stays
    ''' Nothing while its button stays disabled.
    ''' </summary>
    Dim _RegistryEKT As String
    Dim _RegistryRCT As String
    Dim _RegistryBELS As String
    Dim _RegistryENE As String

    Private Sub MELRALOR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every button starts disabled, so only verified programs become clickable. If an
            ' exception stops Load partway, every button not yet reached stays disabled.
            ButtonAST.Enabled = False
            ButtonRCT.Enabled = False
            ButtonEKT.Enabled = False
            ButtonBELS.Enabled = False
            ButtonENE.Enabled = False
            '[現在の定義]32bit/64bitに関わらず取得
            Dim vAST As String = GetRegistry(_KeyAST32, _ValueAST)
            Dim vEKT As String = GetRegistry(_KeyEKT32, _ValueEKT)
            Dim vRCT As String = GetRegistry(_KeyRCT32, _ValueRCT)
            Dim vBELS As String = GetRegistry(_KeyBELS32, _ValueBELS)
            Dim vENE As String = GetRegistry(_KeyENE32, _ValueENE)

            '[現在の定義]32bit/64binにあるレジストリを取得
            Dim v64AST As String = GetRegistry(_KeyAST64, _ValueAST)
            Dim v64EKT As String = GetRegistry(_KeyEKT64, _ValueEKT)
            Dim v64RCT As String = GetRegistry(_KeyRCT64, _ValueRCT)
            Dim v64BELS As String = GetRegistry(_KeyBELS64, _ValueBELS)
            Dim v64ENE As String = GetRegistry(_KeyENE64, _ValueENE)

            '[現在の定義]ZALLALOR LAUNCHER のレジストリの有無
            If vAST <> String.Empty AndAlso SearchFile(vAST) Then
                _RegistryAST = vAST
                ButtonAST.Enabled = True
                ' False marks a path found under the current value name, so ButtonAST_Click starts
                ' it with the "AST" argument.
                ButtonAST.Tag = False
            ElseIf v64AST <> String.Empty AndAlso SearchFile(v64AST) Then
                _RegistryAST = v64AST
                ButtonAST.Enabled = True
                ButtonAST.Tag = False
            Else
                '[以前の定義]ZALLALOR のレジストリの有無
                vAST = GetRegistry(_KeyAST32, _ValueAST_OLD)
                v64AST = GetRegistry(_KeyAST64, _ValueAST_OLD)

                If vAST <> String.Empty AndAlso SearchFile(vAST) Then
                    _RegistryAST = vAST
                    ButtonAST.Enabled = True
                    ButtonAST.Tag = True
                ElseIf v64AST <> String.Empty AndAlso SearchFile(v64AST) Then
                    _RegistryAST = v64AST
                    ButtonAST.Enabled = True
                    ButtonAST.Tag = True
                End If
            End If

            'CALMETRO のレジストリの有無
            If vRCT <> String.Empty AndAlso SearchFile(vRCT) Then
                ' RCT, BELS and ENE have no older value name and no Tag, so each is tried only in
                ' the 32 and then the 64 location.
                _RegistryRCT = vRCT
                ButtonRCT.Enabled = True
            ElseIf v64RCT <> String.Empty AndAlso SearchFile(v64RCT) Then
                _RegistryRCT = v64RCT
                ButtonRCT.Enabled = True
            End If

            '[現在の定義]ZALRETRA LAUNCHER のレジストリの有無
            If vEKT <> String.Empty AndAlso SearchFile(vEKT) Then
                _RegistryEKT = vEKT
                ButtonEKT.Enabled = True
                ButtonEKT.Tag = False
            ElseIf v64EKT <> String.Empty AndAlso SearchFile(v64EKT) Then
                _RegistryEKT = v64EKT
                ButtonEKT.Enabled = True
                ButtonEKT.Tag = False
            Else
                '[以前の定義]ZALRETRA のレジストリの有無
                vEKT = GetRegistry(_KeyEKT32, _ValueEKT_OLD)
                v64EKT = GetRegistry(_KeyEKT64, _ValueEKT_OLD)

                If vEKT <> String.Empty AndAlso SearchFile(vEKT) Then
                    _RegistryEKT = vEKT
                    ButtonEKT.Enabled = True
                    ButtonEKT.Tag = True
                ElseIf v64EKT <> String.Empty AndAlso SearchFile(v64EKT) Then
                    _RegistryEKT = v64EKT
                    ButtonEKT.Enabled = True
                    ButtonEKT.Tag = True
                End If
            End If

            'BELS
            'WELDATIA のレジストリの有無
            If vBELS <> String.Empty AndAlso SearchFile(vBELS) Then
                _RegistryBELS = vBELS
                ButtonBELS.Enabled = True
            ElseIf v64BELS <> String.Empty AndAlso SearchFile(v64BELS) Then
                _RegistryBELS = v64BELS
                ButtonBELS.Enabled = True
            End If

            '省エネ
            'JALMETRO のレジストリの有無
            If vENE <> String.Empty AndAlso SearchFile(vENE) Then
                _RegistryENE = vENE
                ButtonENE.Enabled = True
            ElseIf v64ENE <> String.Empty AndAlso SearchFile(v64ENE) Then
                _RegistryENE = v64ENE
                ButtonENE.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 申請書書式作成ツール（共同住宅等）の実行
    ''' </summary>
    Private Sub ButtonRCT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRCT.Click
        Try
            ' The path existed when the form loaded. If the file is removed later, Process.Start
            ' throws, and the message is shown instead.
            Process.Start(_RegistryRCT)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 性能証明書発行申請支援ツール・BELS・現場確認支援ツールの実行
    ''' </summary>
    Private Sub ButtonAST_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAST.Click
        Try
            Dim btn As Button = CType(sender, Button)

            ' Tag True means the path came from the older value name, for example "ZALLALOR", so
            ' the program starts bare. Tag False or Nothing means it came from "ZALLALOR
            ' LAUNCHER", which is started with "AST" as its command-line argument.
            If btn.Tag IsNot Nothing AndAlso CType(btn.Tag, Boolean) Then
                '以前の挙動
                Process.Start(_RegistryAST)
            Else
                '新しい挙動
                Process.Start(New ProcessStartInfo(_RegistryAST, "AST"))

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 性能証明発行申請書作成ツール（戸建住宅等）の実行
    ''' </summary>
    Private Sub ButtonEKT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEKT.Click
        Try
            Dim btn As Button = CType(sender, Button)

            ' The same rule as for AST applies: Tag True starts the path found under "ZALRETRA"
            ' with no argument, and otherwise "EKT" is passed.
            If btn.Tag IsNot Nothing AndAlso CType(btn.Tag, Boolean) Then
                '以前の挙動
                Process.Start(_RegistryEKT)
            Else
                '新しい挙動
                Process.Start(New ProcessStartInfo(_RegistryEKT, "EKT"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonBELS_Click(sender As Object, e As EventArgs) Handles ButtonBELS.Click
        Try
            Process.Start(_RegistryBELS)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonENE_Click(sender As Object, e As EventArgs) Handles ButtonENE.Click
        Try
            Process.Start(_RegistryENE)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_MouseEnter(sender As Object, e As EventArgs) Handles ButtonAST.MouseEnter, ButtonRCT.MouseEnter, ButtonEKT.MouseEnter, ButtonENE.MouseEnter, ButtonBELS.MouseEnter
        Try
            Dim myButton As Button = TryCast(sender, Button)
            ' Hovering gives the button focus and the raised Standard style. Button_MouseLeave
            ' restores Flat, and Refresh repaints the form at once so the change shows
            ' immediately.
            myButton.Focus()
            myButton.FlatStyle = FlatStyle.Standard
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) Handles ButtonAST.MouseLeave, ButtonRCT.MouseLeave, ButtonEKT.MouseLeave, ButtonENE.MouseLeave, ButtonBELS.MouseLeave
        Try
            Dim myButton As Button = TryCast(sender, Button)
            ' Focus is not moved back on leave, so the last hovered button keeps focus.
            myButton.FlatStyle = FlatStyle.Flat
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkLabel_最新版のダウンロード_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_最新版のダウンロード.LinkClicked, LinkLabel_申請書式のダウンロード.LinkClicked
        Try
            Dim _url As String = ""
            ' One handler serves both links. The sender is compared by reference to pick which
            ' appSettings key to read.
            If sender Is LinkLabel_最新版のダウンロード Then
                _url = ConfigurationManager.AppSettings(_DownloadUrlKey)
            Else
                _url = ConfigurationManager.AppSettings("DocumentDownloadUrl")
            End If

            ' A missing or empty setting makes the click do nothing, and no message is shown.
            If String.IsNullOrEmpty(_url) Then
                Return
            End If
            Process.Start(_url)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function GetRegistry(keyRegistry As String, valueRegistry As String) As String
        Try
            ' OpenSubKey returns Nothing for a missing key, and GetValue returns Nothing for a
            ' missing value. Either case raises the NullReferenceException caught below and yields
            ' an empty string. Any other exception, such as denied access, propagates to Load's
            ' Catch.
            Using reg As RegistryKey = Registry.LocalMachine.OpenSubKey(keyRegistry)
                GetRegistry = reg.GetValue(valueRegistry).ToString
            End Using
        Catch ex As NullReferenceException
            GetRegistry = String.Empty
        End Try

    End Function

    ''' <summary>
    ''' ファイルの存在するか否かを確認する関数
    ''' </summary>
    ''' <param name="Path">検索をかけるファイルのパス</param>
    ''' <returns>存在する時・・True,存在しない時・・False</returns>
    Private Function SearchFile(ByVal Path As String) As Boolean
        ' File.Exists returns False for Nothing, an empty string, or a path the process cannot
        ' access, so an empty registry result never enables a button.
        Return (File.Exists(Path))
    End Function

End Class
