' Lets the user attach a vicinity map and a layout drawing to the application data, and for the
' 建築計画概要書 output type also edit two yes/no items of its second page. The constructor copies the
' entity values into the picture boxes and radio buttons, and the second-page tab's Leave handler
' writes the radio buttons back. Each insert button goes through FileOpenDialog and then FileCopy,
' which copies the picked image into the temp folder under a GUID name; the entity then records
' that copy's path and sets its temp flag. Preview passes GetReport and _出力帳票 through
' Event_Preview, and the receiver calls GetReport with an XML path to get the rendered pages,
' including the images at the stored paths.
Imports System.IO
Imports GrapeCity.ActiveReports.Document
''' <summary>
''' 申請書作成画面_見取図・配置図クラス
''' </summary>
Public Class 申請書作成画面_見取図_配置図

    ''' <summary>
    ''' Entity.見取図_配置図プロパティ
    ''' </summary>
    ''' <returns>Entity.見取図_配置図</returns>
    Public Property 見取図_配置図 As Entity.見取図_配置図
    ''' <summary>
    ''' Entity.建築計画概要書プロパティ
    ''' </summary>
    ''' <returns>Entity.建築計画概要書</returns>
    Public Property 建築計画概要書 As Entity.建築計画概要書

    ''' <summary>
    ''' 出力帳票
    ''' </summary>
    '''<Remarks>帳票切り替えに使用します。</Remarks>
    Private _出力帳票 As GlobalConst.申請書出力種別

    ''' <summary>
    ''' プレビューイベント
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument), GlobalConst.申請書出力種別)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Passes fresh empty entities and the 建築計画概要書 type, so the second-page tab is kept and the
        ' radio-button code reads a non-null entity.
        Me.New(New Entity.見取図_配置図, GlobalConst.申請書出力種別.建築計画概要書, New Entity.建築計画概要書)
    End Sub
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="見取図_配置図">Entity.見取図_配置図</param>
    ''' <param name="出力帳票">GlobalConst.申請書出力種別</param>
    ''' <param name="建築計画概要書">Entity.建築計画概要書</param>
    Public Sub New(ByVal 見取図_配置図 As Entity.見取図_配置図, _
                   ByVal 出力帳票 As GlobalConst.申請書出力種別, _
                   Optional ByVal 建築計画概要書 As Entity.建築計画概要書 = Nothing)
        ' 建築計画概要書 is optional and defaults to Nothing, so with the 建築計画概要書 type and no entity,
        ' reading 第二面 throws. That exception, like any other here, lands in OnError(ex, True).
        Try
            ' この呼び出しはデザイナーで必要です。
            InitializeComponent()

            ' All three values are stored before the controls are filled; _出力帳票 also decides which
            ' layout GetReport builds and is passed out on preview.
            Me.見取図_配置図 = 見取図_配置図
            _出力帳票 = 出力帳票
            Me.建築計画概要書 = 建築計画概要書

            ' 付近見取図_画像の存在する場合は表示する
            If Me.見取図_配置図.付近見取図.ファイル名 IsNot Nothing AndAlso _
             Me.見取図_配置図.付近見取図.ファイル名 <> String.Empty AndAlso _
             IO.File.Exists(Me.見取図_配置図.付近見取図.ファイル名) Then
                ' Only a non-empty path that exists on disk is shown; otherwise the picture stays
                ' blank and deleting is disabled.
                Me.PictureBox_付近見取図.ImageLocation = Me.見取図_配置図.付近見取図.ファイル名
                ' CheckFormImageSize returning True shows the image at its own size (Normal);
                ' False scales it to the box (Zoom).
                Me.PictureBox_付近見取図.SizeMode = If(CommonTools.CheckFormImageSize(Me.見取図_配置図.付近見取図.ファイル名), PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
            Else
                ' 付近見取図_削除ボタンを無効にする
                Me.Button_見取図_削除.Enabled = False
            End If

            ' 配置図_画像の存在する場合は表示する
            If Me.見取図_配置図.配置図.ファイル名 IsNot Nothing AndAlso _
             Me.見取図_配置図.配置図.ファイル名 <> String.Empty AndAlso _
             IO.File.Exists(Me.見取図_配置図.配置図.ファイル名) Then
                Me.PictureBox_配置図.ImageLocation = Me.見取図_配置図.配置図.ファイル名
                Me.PictureBox_配置図.SizeMode = If(CommonTools.CheckFormImageSize(Me.見取図_配置図.配置図.ファイル名), PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
            Else
                ' 配置図_削除ボタンを無効にする
                Me.Button_配置図_削除.Enabled = False
            End If

            ' Any type other than 建築計画概要書 removes the second-page tab, so its radio buttons are
            ' never shown and its Leave handler never writes to the entity.
            If 出力帳票 = GlobalConst.申請書出力種別.建築計画概要書 Then
                '建築計画概要書の場合は
                ' 帳票タブ名称を[第三面]に変更する
                Me.TabPage_見取図_配置図.Text = "第三面"

                'Entity.建築計画概要書を参照して設定
                If Me.建築計画概要書.第二面.建築基準法第12条第1項の規定による調査の要否 = True Then
                    'テキスト設定
                    Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.Checked = True
                ElseIf Me.建築計画概要書.第二面.建築基準法第12条第1項の規定による調査の要否 = False Then
                    'テキスト設定
                    Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.Checked = True
                End If

                'Entity.建築計画概要書を参照して設定
                If Me.建築計画概要書.第二面.建築基準法第12条第3項の規定による検査を要する防火設備の有無 = True Then
                    'テキスト設定
                    Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Checked = True
                ElseIf Me.建築計画概要書.第二面.建築基準法第12条第3項の規定による検査を要する防火設備の有無 = False Then
                    'テキスト設定
                    Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Checked = True
                End If

            Else
                '築造計画概要書の場合は
                ' 建築計画概要書第二面のタブを削除
                Me.TabControl.TabPages.Remove(TabPage_建築計画概要書_第二面)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' TabPage_建築計画概要書_第二面Leave
    ''' </summary>
    Private Sub TabPage_建築計画概要書_第二面_Leave(sender As Object, e As EventArgs) Handles TabPage_建築計画概要書_第二面.Leave
        ' Radio-button state reaches the entity only when focus leaves this tab. If neither button
        ' of a pair is checked, that entity value is left as it was.
        Try
            'Entity.建築計画概要書.建築基準法第12条第1項の規定による調査の要否の設定
            If RadioButton_建築基準法第12条第1項の規定による調査の要否_要.Checked = True Then
                建築計画概要書.第二面.建築基準法第12条第1項の規定による調査の要否 = True
            ElseIf RadioButton_建築基準法第12条第1項の規定による調査の要否_否.Checked = True Then
                建築計画概要書.第二面.建築基準法第12条第1項の規定による調査の要否 = False
            End If

            'Entity.建築計画概要書.建築基準法第12条第3項の規定による検査を要する防火設備の有無の設定
            If RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Checked = True Then
                建築計画概要書.第二面.建築基準法第12条第3項の規定による検査を要する防火設備の有無 = True
            ElseIf RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Checked = True Then
                建築計画概要書.第二面.建築基準法第12条第3項の規定による検査を要する防火設備の有無 = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Button_見取図_挿入Click
    ''' </summary>
    Private Sub Button_見取図_挿入_Click(sender As Object, e As EventArgs) Handles Button_見取図_挿入.Click
        Try
            ' FileCopy returns an empty string when the dialog is cancelled or the chosen file no
            ' longer exists, and then nothing changes.
            Dim 保存先ファイル As String = FileCopy()
            If 保存先ファイル <> String.Empty Then
                ' 付近見取図_画像の設定を行う
                Me.PictureBox_付近見取図.ImageLocation = 保存先ファイル
                Me.PictureBox_付近見取図.SizeMode = If(CommonTools.CheckFormImageSize(保存先ファイル), PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)

                ' The entity points at the temp copy, not the user's original, and the flag marks
                ' it as a temporary file.
                Me.見取図_配置図.付近見取図.ファイル名 = 保存先ファイル
                Me.見取図_配置図.付近見取図.一時ファイルフラグ = True
                ' 付近見取図_削除ボタンを有効にする
                Me.Button_見取図_削除.Enabled = True
            End If
        Catch ex As Exception
            ' Dialog and copy failures from FileOpenDialog and FileCopy surface here, because
            ' FileCopy does not catch them.
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Button_配置図_挿入Click
    ''' </summary>
    Private Sub Button_配置図_挿入_Click(sender As Object, e As EventArgs) Handles Button_配置図_挿入.Click
        Try
            Dim 保存先ファイル As String = FileCopy()
            If 保存先ファイル <> String.Empty Then
                ' 配置図_画像の設定を行う
                Me.PictureBox_配置図.ImageLocation = 保存先ファイル
                Me.PictureBox_配置図.SizeMode = If(CommonTools.CheckFormImageSize(保存先ファイル), PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)

                Me.見取図_配置図.配置図.ファイル名 = 保存先ファイル
                Me.見取図_配置図.配置図.一時ファイルフラグ = True
                ' 配置図_削除ボタンを有効にする
                Me.Button_配置図_削除.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Button_見取図_削除Click
    ''' </summary>
    Private Sub Button_見取図_削除_Click(sender As Object, e As EventArgs) Handles Button_見取図_削除.Click
        Try
            ' 削除してもよいか確認
            If MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", "付近見取図"), _
                               "見取図・配置図", _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Clearing happens only if the stored file still exists. If it has vanished from
                ' disk, the picture, path and enabled button stay as they are.
                If IO.File.Exists(Me.見取図_配置図.付近見取図.ファイル名) Then
                    ' 付近見取図_画像の設定を行う
                    Me.PictureBox_付近見取図.Image = Nothing
                    ' Both Image and ImageLocation are reset so the picture box holds no image and
                    ' will not reload one.
                    Me.PictureBox_付近見取図.ImageLocation = Nothing

                    ' Only the entity's reference is cleared; the temp copy on disk is not deleted
                    ' here. Assigning Nothing to the flag sets its type's default value.
                    Me.見取図_配置図.付近見取図.ファイル名 = Nothing
                    Me.見取図_配置図.付近見取図.一時ファイルフラグ = Nothing
                    ' 付近見取図_削除ボタンを無効にする
                    Me.Button_見取図_削除.Enabled = False
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Button_配置図_削除Click
    ''' </summary>
    Private Sub Button_配置図_削除_Click(sender As Object, e As EventArgs) Handles Button_配置図_削除.Click
        Try
            ' 削除してもよいか確認
            If MessageBox.Show(String.Format("{0} のデータを削除します。よろしいですか？", "配置図"), _
                               "見取図・配置図", _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Same rule as the vicinity map: no change unless the stored file exists.
                If IO.File.Exists(Me.見取図_配置図.配置図.ファイル名) Then
                    ' 配置図_画像の設定を行う
                    Me.PictureBox_配置図.Image = Nothing
                    ' Setting an empty location clears the box just as Nothing does in the
                    ' vicinity-map handler.
                    Me.PictureBox_配置図.ImageLocation = String.Empty

                    Me.見取図_配置図.配置図.ファイル名 = Nothing
                    Me.見取図_配置図.配置図.一時ファイルフラグ = Nothing
                    ' 配置図_削除ボタンを無効にする
                    Me.Button_配置図_削除.Enabled = False
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Button_注意事項Click
    ''' </summary>
    Private Sub Button_注意事項_Click(sender As Object, e As EventArgs) Handles Button_注意事項.Click
        Try
            ' The PDF is expected in the attachment folder returned by
            ' AppSettings.GetAttachmentPath.
            Dim CalcurationFilePath As String = Path.Combine(AppSettings.GetAttachmentPath, "建築計画概要書_注意事項.pdf")
            Try
                ' Process.Start opens the PDF with whatever program is associated with it.
                Process.Start(CalcurationFilePath)
            Catch ex As Exception
                ' A missing file or missing viewer gets this warning rather than OnError; the
                ' outer catch covers only failures in building the path.
                MessageBox.Show("PDFファイルを開くことができません。", "建築計画概要書_注意事項", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Button_概要書第三面の作成方法Click
    ''' </summary>
    Private Sub Button_概要書第三面の作成方法_Click(sender As Object, e As EventArgs) Handles Button_概要書第三面の作成方法.Click
        Try
            ' Same pattern as the notes button, pointing at the guide for writing the third page.
            Dim CalcurationFilePath As String = Path.Combine(AppSettings.GetAttachmentPath, "概要書第三面_作成方法.pdf")
            Try
                Process.Start(CalcurationFilePath)

            Catch ex As Exception
                MessageBox.Show("PDFファイルを開くことができません。", "概要書第三面の作成方法", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' 画像選択処理
    ''' </summary>
    ''' <returns>ファイルパス</returns>
    ''' <Remarks>オープンダイアログより選択された画像ファイルパスを返す</Remarks>
    Private Function FileOpenDialog() As String
        ' Stays empty when the dialog is cancelled or throws, so callers can test for an empty
        ' string.
        Dim ret As String = String.Empty
        Dim ofd As New OpenFileDialog
        Try
            ' オープンダイアログの設定を行う
            ofd.FileName = String.Empty
            ' Filter index 1 selects the combined entry, so every supported image type is listed
            ' at first.
            ofd.Filter = "すべての図(*.jpeg;*.jpg;*.bmp;*.png;*.tif;*.tiff)|*.jpeg;*.jpg;*.bmp;*.png;*.tif;*.tiff|JPEG 形式(*.jpeg;*.jpg)|*.jpeg;*.jpg|Windows ビットマップ(*.bmp)|*.bmp|PNG 形式(*.png)|*.png|TIFF 形式(*.tif;*.tiff)|*.tif;*.tiff"
            ofd.FilterIndex = 1
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            ofd.RestoreDirectory = True
            ofd.ShowHelp = False
            ofd.ReadOnlyChecked = True

            If ofd.ShowDialog() = DialogResult.OK Then
                ' The path is trimmed so stray spaces do not break the File.Exists check in
                ' FileCopy.
                ret = ofd.FileName.ToString.Trim
            End If
        Catch ex As Exception
            OnError(ex, True)
        Finally
            ' The dialog is disposed in Finally, so it is released even when showing it fails.
            ofd.Dispose()
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' 画像コピー処理
    ''' </summary>
    ''' <returns>ファイルパス</returns>
    ''' <Remarks>選択されたオープンダイアログより選択された画像を一時ファイルにコピーし、一時ファイルパスを返す</Remarks>
    Private Function FileCopy() As String
        ' The GUID file name keeps repeated inserts from colliding in the temp folder. The
        ' original extension is kept so the copy stays readable as the same image type; overwrite
        ' is True.
        Dim ret As String = String.Empty
        Dim 選択済ファイル As String = FileOpenDialog()
        ' File.Exists returns False for an empty string, so a cancelled dialog yields an empty
        ' result without copying.
        If IO.File.Exists(選択済ファイル) Then
            ' 拡張子の取得
            Dim 拡張子 As String = Path.GetExtension(選択済ファイル)

            ' 一時フォルダのパスを取得
            Dim 保存先ファイル As String = AppSettings.GetTempPath()

            ' ファイルパスの設定を行う
            保存先ファイル = Path.Combine(保存先ファイル, Guid.NewGuid().ToString() & 拡張子)

            ' ファイルのコピーを行う
            File.Copy(選択済ファイル, 保存先ファイル, True)

            ' 成否に問わず同ファイルパスを設定する
            ret = 保存先ファイル
        End If

        ' An exception from File.Copy is not caught here and reaches the calling button handler.
        Return ret
    End Function

    ''' <summary>
    ''' Button_プレビュー_クリック
    ''' </summary>
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            ' Event_Preview is a public delegate field, not an event. If nothing is assigned, the
            ' click does nothing.
            If Event_Preview IsNot Nothing Then Event_Preview.Invoke(New Func(Of String, SectionDocument)(AddressOf GetReport), _出力帳票)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' ReportのSectionDocumentオブジェクトを返します。
    ''' </summary>
    ''' <param name="filePath">レポートにバインドするXMLファイルパス</param>
    ''' <returns>ReportオブジェクトのSectionDocumentオブジェクト</returns>
    Friend Function GetReport(ByVal filePath As String) As SectionDocument
        ' Starts as an empty document; a type matching neither branch is returned with no pages.
        Dim report As New SectionDocument
        If _出力帳票 = GlobalConst.申請書出力種別.建築計画概要書 Then
            Dim detail As New Reports.建築計画概要書_第3面
            ' The XPath binds the report's fields to the 見取図_配置図 node under the 建築計画概要書 root of
            ' the given XML.
            detail.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//建築計画概要書/見取図_配置図")
            '付近見取図_画像
            Dim FileStream_付近見取図 As FileStream = Nothing
            Dim FileStream_配置図 As FileStream = Nothing
            Dim FilePath_付近見取図 As String = 見取図_配置図.付近見取図.ファイル名
            Try
            If IO.File.Exists(FilePath_付近見取図) Then
                ' FileShare.Delete lets the file be deleted while this read stream is open.
                FileStream_付近見取図 = New IO.FileStream(FilePath_付近見取図, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                ' Image.FromStream needs its stream open while the image is in use, so the streams
                ' are closed only after Run.
                detail.Picture_付近見取図.Image = System.Drawing.Image.FromStream(FileStream_付近見取図)
                ' CheckReportImageSize returning True prints the image unscaled (Clip); False
                ' scales it to the frame (Zoom).
                detail.Picture_付近見取図.SizeMode = If(CommonTools.CheckReportImageSize(detail.Picture_付近見取図.Image), GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)
            End If

            '配置図_画像
            Dim FilePath_配置図 As String = 見取図_配置図.配置図.ファイル名
            If IO.File.Exists(FilePath_配置図) Then
                FileStream_配置図 = New IO.FileStream(FilePath_配置図, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                detail.Picture_配置図.Image = System.Drawing.Image.FromStream(FileStream_配置図)
                detail.Picture_配置図.SizeMode = If(CommonTools.CheckReportImageSize(detail.Picture_配置図.Image), GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)
            End If

            ' Run renders the report with the images already in place, so images must be assigned
            ' before it.
            detail.Run()

            ' 最新のSectionDocumentにデータを追加する
            report.Pages.AddRange(detail.Document.Pages)

            Finally
            ' Streams are closed in Finally so the image files are released even when rendering
            ' throws. The exception itself still reaches the caller.
            If FileStream_付近見取図 IsNot Nothing Then
                FileStream_付近見取図.Close()
            End If
            If FileStream_配置図 IsNot Nothing Then
                FileStream_配置図.Close()
            End If
            End Try

        ElseIf _出力帳票 = GlobalConst.申請書出力種別.築造計画概要書 Then
            ' Same steps for the second page of the 築造計画概要書, bound to that root's 見取図_配置図 node.
            Dim detail As New Reports.築造計画概要書_第2面
            detail.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//築造計画概要書/見取図_配置図")
            '付近見取図_画像
            Dim FileStream_付近見取図 As FileStream = Nothing
            Dim FileStream_配置図 As FileStream = Nothing
            Dim FilePath_付近見取図 As String = 見取図_配置図.付近見取図.ファイル名
            Try
            ' A missing or empty path leaves the report's picture blank instead of failing.
            If IO.File.Exists(FilePath_付近見取図) Then
                FileStream_付近見取図 = New IO.FileStream(FilePath_付近見取図, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                detail.Picture_付近見取図.Image = System.Drawing.Image.FromStream(FileStream_付近見取図)
                detail.Picture_付近見取図.SizeMode = If(CommonTools.CheckReportImageSize(detail.Picture_付近見取図.Image), GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)
            End If

            '配置図_画像
            Dim FilePath_配置図 As String = 見取図_配置図.配置図.ファイル名
            If IO.File.Exists(FilePath_配置図) Then
                FileStream_配置図 = New IO.FileStream(FilePath_配置図, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                detail.Picture_配置図.Image = System.Drawing.Image.FromStream(FileStream_配置図)
                detail.Picture_配置図.SizeMode = If(CommonTools.CheckReportImageSize(detail.Picture_配置図.Image), GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)
            End If

            ' Rendering happens while both streams are still open, for the same reason as in the
            ' other branch.
            detail.Run()

            ' 最新のSectionDocumentにデータを追加する
            report.Pages.AddRange(detail.Document.Pages)

            Finally
            If FileStream_付近見取図 IsNot Nothing Then
                FileStream_付近見取図.Close()
            End If
            If FileStream_配置図 IsNot Nothing Then
                FileStream_配置図.Close()
            End If
            End Try
        End If

        ' The returned document holds the pages copied out of the rendered report, not the report
        ' itself.
        Return report
    End Function
End Class
