' Lets the user rename one 物件, identified by the ID given to the constructor. On load, the current
' name is read from the 物件インデックス file into the text box. On ChangeButton, the new name is
' validated and then written into every matching entry of three index files. It is also written
' into the 基本情報 of each XML file under that 物件's data folder. The dialog returns DialogResult.OK
' only after all those saves have succeeded.
Imports System.Xml.XPath

Public Class 物件名変更ダイアログ
    ''' <summary>
    ''' Set only by the one-argument constructor. With the parameterless constructor it stays
    ''' Nothing.
    ''' </summary>
    Private _物件ID As String
    Public ReadOnly Property 物件名 As String
        Get
            Return Me.TextBox_物件名.Text
        End Get
    End Property
    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    Sub New(ByVal 物件ID As String)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        _物件ID = 物件ID
    End Sub
    Private Sub 物件名変更ダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ActiveControl = Me.TextBox_物件名
            Dim 物件インデックスパス = AppSettings.GetFilePath_物件インデックス()
            ' Only the first 物件 whose 物件ID child equals the ID is used. If none matches, the text
            ' box keeps its designer text.
            Dim エレメント = XElement.Load(物件インデックスパス).XPathSelectElement(String.Format("物件[物件ID = '{0}']", _物件ID))
            If エレメント IsNot Nothing Then Me.TextBox_物件名.Text = エレメント.<物件名>.Value
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ChangeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeButton.Click
        Try
            Dim 物件名 = Me.TextBox_物件名.Text
            If 物件名.Trim = String.Empty Then
                MessageBox.Show(String.Format("{0}が未入力です。", Me.Label_物件名.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件名.Focus()
                Exit Sub
            End If
            ' MaxLength is used here as a byte limit, checked with CommonTools.ByteCount, on top
            ' of the character limit the text box itself applies to typing.
            If CommonTools.ByteCount(物件名) > Me.TextBox_物件名.MaxLength Then
                MessageBox.Show(String.Format("{0}が長すぎます。{0}は{1}バイト以内にしてください。", Me.Label_物件名.Text, Me.TextBox_物件名.MaxLength.ToString), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件名.Focus()
                Exit Sub
            End If
            '物件インデックス更新
            Dim インデックスファイルパス = AppSettings.GetFilePath_物件インデックス()
            Dim インデックスElement As XElement = XElement.Load(インデックスファイルパス)
            ' Entering the name this 物件 already has is rejected, so no file is rewritten for an
            ' unchanged name.
            If インデックスElement.<物件>.Where(Function(p) p.<物件ID>.Value = _物件ID AndAlso p.<物件名>.Value = 物件名).Count > 0 Then
                MessageBox.Show(String.Format("同一の物件名が設定されています。", Me.Label_物件名.Text, Me.TextBox_物件名.MaxLength.ToString), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件名.Focus()
                Exit Sub
            End If
            ' A name already used by a different 物件 is allowed, but only if the user answers Yes.
            If インデックスElement.<物件>.Where(Function(p) p.<物件ID>.Value <> _物件ID AndAlso p.<物件名>.Value = 物件名).Count > 0 Then
                If MessageBox.Show("既に同一の物件名が登録されています。よろしいですか？", "物件名の重複チェック", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    Exit Sub
                End If
            End If
            ' Files are saved one after another: 物件インデックス, then the GetIndexFilePath index, then
            ' the 検査予定 index, then the data files. If a later step throws, OnError handles it, the
            ' earlier saves stay written, and the dialog stays open.
            For Each エレメント In インデックスElement.<物件>.Where(Function(p) p.<物件ID>.Value = _物件ID)
                エレメント.<物件名>.Value = 物件名
            Next
            インデックスElement.Save(インデックスファイルパス)
            Dim インデックス = XElement.Load(AppSettings.GetIndexFilePath)
            For Each エレメント In インデックス.<物件>.Where(Function(p) p.<物件ID>.Value = _物件ID)
                エレメント.<物件名>.Value = 物件名
            Next
            インデックス.Save(AppSettings.GetIndexFilePath)
            Dim 検査予定インデックスElement As XElement = XElement.Load(AppSettings.GetFilePath_検査予定インデックス)
            For Each エレメント In 検査予定インデックスElement.<検査予定>.Where(Function(p) p.<物件ID>.Value = _物件ID)
                エレメント.<物件名>.Value = 物件名
            Next
            検査予定インデックスElement.Save(AppSettings.GetFilePath_検査予定インデックス)
            'データファイル更新
            Dim 物件ディレクトリパス = IO.Path.Combine(AppSettings.UserConfig.DataPath, _物件ID)
            ' Every .xml file in the 物件ID folder and all its subfolders is rewritten.
            ' RemoveHiddenAttribute runs on each file before it is loaded and saved.
            For Each フィアル名 In IO.Directory.GetFiles(物件ディレクトリパス, "*.xml", IO.SearchOption.AllDirectories)
                CommonTools.RemoveHiddenAttribute(フィアル名)
                Dim XElement As XElement = XElement.Load(フィアル名)
                XElement.<基本情報>.<物件名>.Value = 物件名
                XElement.Save(フィアル名)
            Next
            MessageBox.Show("物件名を変更しました。", "物件名変更", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' This tells the caller the rename finished. CloseButton closes the dialog without
            ' setting OK.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
