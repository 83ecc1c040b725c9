' A print-preview dialog that shows an already generated SectionDocument, with a trimmed viewer
' toolbar and an added PDF export button. The caller passes the document and a suggested PDF file
' name to the constructor. When the viewer loads, it receives the document and fixed A4 portrait
' page settings. The export handler writes that same document to a path the user chooses. Closing
' the form disposes the viewer, and setup failures are passed to OnError.
Imports System.IO
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Viewer.Win
Imports GrapeCity.ActiveReports.Export.Pdf.Section

Public Class プレビューダイアログ
    Inherits MasterDialog
    'sectionreportからコピーする場合
    Private _FillPage As SectionDocument = New SectionDocument

    ''' <summary>
    ''' Suggested file name shown when the save dialog opens; the user can change it.
    ''' </summary>
    Private _PdfFileName As String

    Public Sub New(ByVal doc As SectionDocument, ByVal pdfFileName As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _FillPage = doc
        _PdfFileName = pdfFileName

    End Sub

    'プレビューダイアログが閉じられるとき
    Private Sub プレビューダイアログ_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' The viewer is disposed here, before the form finishes closing, so the document view
            ' is released.
            Me.ActiveReportsViewer.Dispose()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Toolbar items are removed from the highest index down, so each RemoveAt leaves the lower
    ''' indices still to be removed unchanged. The toolbar must hold at least 36 items; with fewer,
    ''' RemoveAt throws, OnError handles it, and the remaining setup steps are skipped.
    ''' </summary>
    Private Sub ViewForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'Toolbar の不要なボタンを消す
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(35)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(34)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(33)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(32)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(31)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(30)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(29)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(28)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(27)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(26)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(25)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(24)

            ' Indices 24 and above are removed first. Removing 1 and then 0 shifts the item that
            ' started at index 2 to index 0, and that item is relabeled next.
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(1)
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.RemoveAt(0)

            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items(0).Text = "印刷"
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items(0).DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
            'PDF出力ボタン
            Me.ActiveReportsViewer.Toolbar.ToolStrip.Items.Add("PDF出力", Nothing, AddressOf ExportPdfButtonClick)

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub ActiveReportsViewer_Load(sender As Object, e As EventArgs) Handles ActiveReportsViewer.Load
        Try
            ' The page settings are applied through Document, so they must come after this
            ' assignment.
            Me.ActiveReportsViewer.Document = _FillPage
            Me.ActiveReportsViewer.Document.Printer.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.ActiveReportsViewer.Document.Printer.Landscape = False
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    '''PDF出力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ExportPdfButtonClick(sender As Object, e As EventArgs)

        Try

            'プレビュー画面でPDF出力ボタンが押された時に、ファイル名保存ダイアログを表示する場合
            Dim saveFileDialog1 As New SaveFileDialog()
            saveFileDialog1.Filter = "PDFファイル(*.pdf)|*.pdf"                  'ファイルの種類
            saveFileDialog1.RestoreDirectory = True                             'ダイアログを閉じる前のカレントディレクトリを記憶して下さい。

            ' Only the initial name is set; the user picks the folder.
            saveFileDialog1.FileName = _PdfFileName                             '初期表示されるファイル名

            ' If the user cancels, nothing is exported and no message is shown.
            If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim caption As String = "PDF出力"
                Using pdfExport As New PdfExport()
                    ' バージョンの指定
                    pdfExport.Version = PdfVersion.Pdf17
                    Try
                        ' If the target file is locked, the IOException branch reports it. If the
                        ' file cannot be accessed, the UnauthorizedAccessException branch reports
                        ' it. Any other export failure reaches the outer OnError.
                        pdfExport.Export(_FillPage, saveFileDialog1.FileName)
                        Windows.Forms.MessageBox.Show("PDFファイルを出力しました。",
                                                    caption,
                                                    Windows.Forms.MessageBoxButtons.OK,
                                                    Windows.Forms.MessageBoxIcon.Information)
                    Catch ex As IOException
                        Windows.Forms.MessageBox.Show("PDFファイルは別のプロセスが使用中です。" & vbCrLf &
                                                    "ファイルを閉じてから再実行してください。",
                                                    caption,
                                                    Windows.Forms.MessageBoxButtons.OK,
                                                    Windows.Forms.MessageBoxIcon.Warning)
                    Catch ex As UnauthorizedAccessException
                        Windows.Forms.MessageBox.Show("PDFファイルにアクセスできませんでした。" & vbCrLf &
                                                    "読み取り専用もしくは隠しファイルになっていないか確認してください。",
                                                    caption,
                                                    Windows.Forms.MessageBoxButtons.OK,
                                                    Windows.Forms.MessageBoxIcon.Warning)
                    End Try
                End Using
            End If
            saveFileDialog1.Dispose()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


End Class
