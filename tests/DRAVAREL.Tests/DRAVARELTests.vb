Imports System.Configuration
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' DRAVAREL の各ジョブを、プログラムが作るのと同じフォームで確認する。
''' レジストリは Mono が自前のファイルに持つ HKLM に書く。
''' </summary>
Public Class DRAVARELTests
    Implements IDisposable

    ''' <summary>
    ''' Values go under both this key and the Wow6432Node key, so the tests check that the form
    ''' reads both views.
    ''' </summary>
    Private Const Key32 As String = "SOFTWARE\ERI\DRAVAREL"
    Private Const Key64 As String = "SOFTWARE\Wow6432Node\ERI\DRAVAREL"
    ''' <summary>
    ''' A fresh directory per instance keeps one test's scripts and .out files from being read by
    ''' another test.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "dravarel_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_dir)
        ' Each test starts with no DRAVAREL values, so leftovers cannot enable buttons.
        ClearRegistry()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ClearRegistry()
        Directory.Delete(_dir, True)
    End Sub

    Private Shared Sub ClearRegistry()
        ' Passing False means a key that is already absent raises no error.
        Registry.LocalMachine.DeleteSubKeyTree(Key32, False)
        Registry.LocalMachine.DeleteSubKeyTree(Key64, False)
    End Sub

    Private Shared Sub SetValue(key As String, name As String, value As String)
        Using k = Registry.LocalMachine.CreateSubKey(key)
            k.SetValue(name, value)
        End Using
    End Sub

    ''' <summary>起動されると引数を &lt;name&gt;.out に書く小さな道具を作る。</summary>
    Private Function Tool(name As String) As String
        Dim p = Path.Combine(_dir, name & ".sh")
        ' The script writes "args:" and its arguments, and echo ends the line with a newline; a
        ' tool started with no arguments yields "args:".
        File.WriteAllText(p, "#!/bin/sh" & vbLf & "echo ""args:$*"" > '" & Path.Combine(_dir, name & ".out") & "'" & vbLf)
        ' Waiting for chmod ensures the script is executable before any test launches it.
        Process.Start("chmod", "+x '" & p & "'").WaitForExit()
        Return p
    End Function

    Private Function WaitOutput(name As String) As String
        Dim p = Path.Combine(_dir, name & ".out")
        ' This polls 30 times at 100 ms, about three seconds. Only a file ending in a newline
        ' counts, so a half-written file is not read. Nothing means the tool never ran.
        For i = 1 To 30
            If File.Exists(p) AndAlso File.ReadAllText(p).EndsWith(vbLf) Then Return File.ReadAllText(p).Trim()
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    Private Shared Function Open() As Global.DRAVAREL.DRAVAREL
        Dim f As New Global.DRAVAREL.DRAVAREL()
        f.Show()
        ' DoEvents lets the Load handler and pending messages finish before the assertions.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Load_EnablesOnlyButtonsWhoseRegistryValueNamesAnExistingFile()
        SetValue(Key32, "CALMETRO", Tool("rct"))
        SetValue(Key64, "WELDATIA", Tool("bels"))
        ' The file is missing, so ButtonENE stays disabled. In contrast, a missing "ZALRETRA
        ' LAUNCHER" does not disable ButtonEKT while "ZALRETRA" exists.
        SetValue(Key32, "JALMETRO", Path.Combine(_dir, "missing.exe"))
        SetValue(Key64, "ZALLALOR", Tool("ast"))
        SetValue(Key32, "ZALRETRA LAUNCHER", Path.Combine(_dir, "missing.exe"))
        SetValue(Key32, "ZALRETRA", Tool("ekt"))
        Using f = Open()
            Assert.True(f.ButtonRCT.Enabled)
            Assert.True(f.ButtonBELS.Enabled)
            Assert.False(f.ButtonENE.Enabled)
            Assert.True(f.ButtonAST.Enabled)
            Assert.Equal(True, f.ButtonAST.Tag)
            Assert.True(f.ButtonEKT.Enabled)
            Assert.Equal(True, f.ButtonEKT.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub Click_StartsToolWithArgumentOnlyUnderNewValueName()
        SetValue(Key32, "CALMETRO", Tool("rct"))
        ' Only this value name is expected to pass the argument "AST".
        SetValue(Key64, "ZALLALOR LAUNCHER", Tool("ast"))
        SetValue(Key32, "ZALRETRA", Tool("ekt"))
        Using f = Open()
            f.ButtonRCT.PerformClick()
            f.ButtonAST.PerformClick()
            f.ButtonEKT.PerformClick()
            Assert.Equal("args:", WaitOutput("rct"))
            Assert.Equal("args:AST", WaitOutput("ast"))
            Assert.Equal("args:", WaitOutput("ekt"))
        End Using
    End Sub

    <Fact>
    Public Sub Links_OpenTheConfiguredTarget_AndAnEmptySettingDoesNothing()
        ' このテストの App.config は DocumentDownloadUrl に引数を書く道具を、DravaRelDownloadUrl に空を置く。
        Dim target = ConfigurationManager.AppSettings("DocumentDownloadUrl")
        ' Opening the configured target runs this copy, which writes doc.out in _dir.
        File.Copy(Tool("doc"), target, True)
        ' The handler is non-public, so it is found by reflection. The sender picks which setting
        ' is opened.
        Dim handler = GetType(Global.DRAVAREL.DRAVAREL).GetMethod("LinkLabel_最新版のダウンロード_LinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        Using f = Open()
            handler.Invoke(f, {f.LinkLabel_最新版のダウンロード, Nothing})
            Assert.Null(WaitOutput("doc"))
            handler.Invoke(f, {f.LinkLabel_申請書式のダウンロード, Nothing})
            Assert.Equal("args:", WaitOutput("doc"))
        End Using
        ' The target lies outside _dir, so Dispose would not remove it.
        File.Delete(target)
    End Sub
End Class
