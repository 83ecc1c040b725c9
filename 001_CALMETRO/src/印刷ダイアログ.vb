''' <summary>
''' 申請書の印刷ダイアログ（各申請書の印刷ダイアログの基底）。
''' 書面申請書等作成では選択した帳票を印刷し、電子申請書等作成では帳票ごとのPDFと申請ファイルを出力先フォルダに出力します。
''' </summary>
Public Class 印刷ダイアログ

    ''' <summary>申請書データ（保存済みXML）のパス</summary>
    Protected _xmlPath As String

    ''' <summary>作成種別（書面／電子）</summary>
    Private _outputType As GlobalConst.申請書作成種別

    ''' <summary>
    ''' 出力する帳票（申請書出力種別とそのページ）
    ''' </summary>
    Public Class ReportObject
        ''' <summary>
        ''' 出力種別 names the output of this report: OutputButton_Click uses it for the PDF file name
        ''' in electronic output, and GetPdfFileName uses it for the preview file name when there is
        ''' only one report.
        ''' </summary>
        Public ReadOnly Property 出力種別 As GlobalConst.申請書出力種別
        Public ReadOnly Property Document As GrapeCity.ActiveReports.Document.SectionDocument

        Public Sub New(ByVal type As GlobalConst.申請書出力種別, ByVal doc As GrapeCity.ActiveReports.Document.SectionDocument)
            出力種別 = type
            Document = doc
        End Sub
    End Class

    ''' <summary>
    ''' outputType decides whether OutputButton prints or writes files, and xmlPath is both the data
    ''' source of every report and the base of every output file name.
    ''' </summary>
    Public Sub New(ByVal outputType As GlobalConst.申請書作成種別, ByVal xmlPath As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        _outputType = outputType
        _xmlPath = xmlPath

        '申請ファイルと電子申請受付は電子申請書等作成のみ
        Dim isElectronic As Boolean = (outputType = GlobalConst.申請書作成種別.電子申請書等作成)
        Me.Text = If(isElectronic, "電子申請書等作成", "書面申請書等作成")
        Me.OutputButton.Text = If(isElectronic, "出力", "印刷")
        ' In paper mode this check box is hidden, and OutputButton_Click reads it only in the
        ' electronic branch, so its state has no effect there.
        Me.CheckBox_申請ファイル.Visible = isElectronic
        Me.LinkLabel_電子申請受付.Visible = isElectronic
        Me.PictureBox_電子申請受付.Visible = isElectronic
    End Sub

#Region "オーバーライド用"

    ''' <summary>帳票のチェックボックスにチェックがあるかを返します。</summary>
    Protected Overridable Function CheckBoxCheck() As Boolean
        ' The base returns False, so unless a derived dialog overrides this, Preview and Output
        ' always show Error007 and stop before any report is built.
        Return False
    End Function

    ''' <summary>選択された帳票を申請書出力種別ごとに作成します。</summary>
    Protected Overridable Function CreatePages() As List(Of ReportObject)
        ' With the base's empty list, JoinPages gives a document with no pages, and GetPdfFileName
        ' falls back to 複合 because Count is 0, not 1.
        Return New List(Of ReportObject)
    End Function

    ''' <summary>選択された申請書出力種別をリストで返します。</summary>
    Protected Overridable Function GetSelectedTypes() As List(Of GlobalConst.申請書出力種別)
        Return New List(Of GlobalConst.申請書出力種別)
    End Function

    ''' <summary>
    ''' 追加の出力ファイル生成処理があればここに実装する
    ''' </summary>
    ''' <param name="outputPath">出力先パス</param>
    Protected Overridable Sub OutputOtherFile(ByVal outputPath As String)
    End Sub

#End Region

#Region "帳票作成"

    ''' <summary>申請書データを読む XMLDataSource を返します（RecordsetPattern は呼出元で設定）。</summary>
    Protected Function GetDataSource() As GrapeCity.ActiveReports.Data.XMLDataSource
        ' A new source is made on each call, so each report can set its own RecordsetPattern
        ' without changing another report's data.
        Dim ds As New GrapeCity.ActiveReports.Data.XMLDataSource
        ds.FileURL = _xmlPath
        Return ds
    End Function

    ''' <summary>レポートを recordXPath のデータで実行し、そのページを doc に追加します。</summary>
    Protected Sub AddReportPage(ByVal doc As GrapeCity.ActiveReports.Document.SectionDocument, ByVal report As GrapeCity.ActiveReports.SectionReport, ByVal recordXPath As String)
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = GetDataSource()
        ' recordXPath selects which records of the saved XML the report runs over.
        ds.RecordsetPattern = recordXPath
        report.DataSource = ds
        report.Run()
        ' Pages are appended in call order, so the order of AddReportPage calls sets the page
        ' order of doc.
        doc.Pages.AddRange(report.Document.Pages)
    End Sub

    ''' <summary>番号（文字列）を並べ替え用の数値にします。</summary>
    Protected Function CurrentRowNumber(ByVal 番号 As String) As Integer
        ' The number is turned into an integer so that sorting is numeric, which keeps "10" after
        ' "9" rather than before it as a string sort would.
        Return CommonTools.ValInt(番号)
    End Function

    ''' <summary>建築工事届（EXCEL）の出力ファイル名</summary>
    Protected Function Get建築工事届FileName() As String
        ' Uses the PDF file name for 建築工事届 with its extension changed to .xlsx, so the Excel file
        ' shares the base name that the PDFs get from _xmlPath.
        Return System.IO.Path.ChangeExtension(AppSettings.GetPdfFileName(_xmlPath, GlobalConst.申請書出力種別.建築工事届), ".xlsx")
    End Function

#End Region

#Region "ボタン"

    ''' <summary>
    ''' Both buttons share this handler, and the sender decides the value: AllSelectButton checks
    ''' the boxes and AllUnSelectButton clears them.
    ''' </summary>
    Private Sub AllSelectButton_Click(sender As Object, e As EventArgs) Handles AllSelectButton.Click, AllUnSelectButton.Click
        Try
            '申請ファイル以外の選択可能なチェックボックスをすべて選択／解除する
            For Each ctrl As Control In Me.Controls
                ' Me.Controls holds only the form's direct children, so check boxes inside a
                ' container are not touched, and disabled boxes keep their state.
                If TypeOf ctrl Is CheckBox AndAlso ctrl IsNot Me.CheckBox_申請ファイル AndAlso ctrl.Enabled Then
                    DirectCast(ctrl, CheckBox).Checked = (sender Is Me.AllSelectButton)
                End If
            Next
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub PreviewButton_Click(sender As Object, e As EventArgs) Handles PreviewButton.Click
        Try
            If Not CheckBoxCheck() Then
                MessageBox.Show(Messages.Error007, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            Dim reports As List(Of ReportObject) = CreatePages()
            Using dialog As New プレビューダイアログ(JoinPages(reports), GetPdfFileName(reports))
                ' The cursor is reset before the modal preview opens so that it is not a wait
                ' cursor while the user views pages, and Finally resets it again on error.
                Cursor = Cursors.Default
                dialog.ShowDialog(Me)
            End Using
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 書面：選択した帳票を印刷します。電子：帳票ごとのPDFと（選択時）申請ファイルを出力先フォルダに出力します。
    ''' どちらも最後に OutputOtherFile を呼びます。
    ''' </summary>
    Private Sub OutputButton_Click(sender As Object, e As EventArgs) Handles OutputButton.Click
        Try
            If Not CheckBoxCheck() Then
                MessageBox.Show(Messages.Error007, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor
            Dim outputPath As String = AppSettings.UserConfig.DefaultOutputPath
            Dim reports As List(Of ReportObject) = CreatePages()

            If _outputType = GlobalConst.申請書作成種別.電子申請書等作成 Then
                For Each report As ReportObject In reports
                    ' Each selected report becomes its own PDF 1.7 file in the output folder,
                    ' named from _xmlPath and that report's 出力種別.
                    Using pdfExport As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()
                        pdfExport.Version = GrapeCity.ActiveReports.Export.Pdf.Section.PdfVersion.Pdf17
                        pdfExport.Export(report.Document, System.IO.Path.Combine(outputPath, AppSettings.GetPdfFileName(_xmlPath, report.出力種別)))
                    End Using
                Next
                '申請ファイル（申請書データ読込ダイアログで読み込める申請書データ）
                If Me.CheckBox_申請ファイル.Checked Then
                    ' The saved XML is copied under the 複合 file name with its extension changed to
                    ' .calmetro, and an existing file of that name is overwritten.
                    System.IO.File.Copy(_xmlPath, System.IO.Path.Combine(outputPath, System.IO.Path.ChangeExtension(AppSettings.GetPdfFileName(_xmlPath, GlobalConst.申請書出力種別.複合), ".calmetro")), True)
                End If
            ElseIf Not JoinPages(reports).Print(True, False) Then
                Exit Sub
            End If

            ' Runs after both branches, so derived dialogs get the same output folder whether the
            ' application was printed or written as files.
            OutputOtherFile(outputPath)
            Cursor = Cursors.Default
            MessageBox.Show(If(_outputType = GlobalConst.申請書作成種別.電子申請書等作成, Messages.Information007, Messages.Information003), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel_電子申請受付_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_電子申請受付.LinkClicked
        Try
            Process.Start(System.Configuration.ConfigurationManager.AppSettings(GlobalConst.ConfigShinseiWebSystemUrl))
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

    ''' <summary>帳票のページを一つの文書にまとめます。</summary>
    Private Function JoinPages(ByVal reports As List(Of ReportObject)) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim doc As New GrapeCity.ActiveReports.Document.SectionDocument
        For Each report As ReportObject In reports
            doc.Pages.AddRange(report.Document.Pages)
        Next
        Return doc
    End Function

    ''' <summary>プレビューのPDFファイル名（帳票が複数なら複合）</summary>
    Private Function GetPdfFileName(ByVal reports As List(Of ReportObject)) As String
        ' For example, one selected report gives that report's own name, while two reports (or
        ' none) give the 複合 name.
        Return AppSettings.GetPdfFileName(_xmlPath, If(reports.Count = 1, reports(0).出力種別, GlobalConst.申請書出力種別.複合))
    End Function

End Class
