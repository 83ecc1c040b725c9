' Shows the application forms recorded for one 物件 in the property index file and lets the user
' open, export or flag them. On Load, SearchXml reads the 物件 element through IndexFileController.
' SetDataGridView then adds, for each of five 区分, one heading row followed by one row per 申請書.
' After that, SetInformationDisp reads the お知らせ表示フラグ into _infoVisible. CellPainting draws each
' heading row as wide merged blocks. A click on the 選択 column either opens the form (SelectData)
' or, while ExportModeOn has set _exportMode, packs its XML and drawings into a zip (ExportData),
' which calls ExportModeOff when done.
Imports System.IO
Imports System.Xml
Imports Ionic.Zip
Imports System.Xml.Linq
Imports System.Linq
Imports CALMETRO.Entity


''' <summary>
''' Implements 物件更新IF by exposing the 物件ID the screen was created for; the ID never changes after
''' construction.
''' </summary>
Public Class 申請書一覧画面
    Implements 物件更新IF

    ''' <summary>
    ''' Set once in the constructor and used as the key for the index lookups, the data file path
    ''' and the export folder path.
    ''' </summary>
    Private _物件ID As String
    ''' <summary>
    ''' Mirrors the index file's お知らせ表示フラグ, where "1" means True. InformationButton_Click reads it
    ''' to choose which way to toggle, and SetInformationDisp refreshes it from the file after each
    ''' save.
    ''' </summary>
    Private _infoVisible As Boolean
    ''' <summary>
    ''' True only between ExportModeOn and ExportModeOff; CellClick uses it to decide whether a 選択
    ''' click opens the form or exports it.
    ''' </summary>
    Private _exportMode As Boolean

    Public ReadOnly Property 物件ID() As String Implements 物件更新IF.物件ID
        Get
            Return Me._物件ID
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="物件ID">物件ID</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal 物件ID As String)
        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

        ' The grid is not filled here but in the Load handler, so the ID must be stored before the
        ' control is shown.
        Me._物件ID = 物件ID
    End Sub


    ''' <summary>
    ''' 読込み完了のタイミング
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RequestUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The grid is built before the flag is read; an exception from either step, for example an
        ' unreadable index file, is handed to OnError instead of leaving the Load event.
        Try
            'indexxml解析
            Me.SearchXml()
            Me.SetInformationDisp()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' インデックスファイル解析
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SearchXml()
        ' A new controller is created on each call; it supplies both the 物件 element and the form
        ' names used by SetDataGridView.
        Dim indexFileController As New IndexFileController()

        '物件情報の取得
        Dim element物件 As XElement = indexFileController.Get物件(Me._物件ID)

        '選択されている物件名を表示
        Me.Label_物件名.Text = element物件.Elements("物件名").Value

        ' 表示クリア
        Me.RequestDataGridView.Rows.Clear()

        '申請書一覧設定
        ' 代表
        SetDataGridView(Me.RequestDataGridView, indexFileController, element物件, 1)
        ' 組合管理
        SetDataGridView(Me.RequestDataGridView, indexFileController, element物件, 2)
        ' 工作物
        SetDataGridView(Me.RequestDataGridView, indexFileController, element物件, 3)
        ' 機械
        SetDataGridView(Me.RequestDataGridView, indexFileController, element物件, 4)
        ' 動産
        SetDataGridView(Me.RequestDataGridView, indexFileController, element物件, 5)

        ' 再描画
        Me.RequestDataGridView.Refresh()
    End Sub

    ''' <summary>
    ''' 一覧表示データを設定する
    ''' </summary>
    ''' <param name="dataGridView">対象のデータグリッドビュー</param>
    ''' <param name="indexFileController">インデックスファイルコントローラー</param>
    ''' <param name="element物件">設定対象とする物件のXElement</param>
    ''' <param name="区分">設定対象とする区分</param>
    ''' <remarks></remarks>
    Private Sub SetDataGridView(ByVal dataGridView As DataGridView, _
                                ByVal indexFileController As IndexFileController, _
                                ByVal element物件 As XElement, _
                                ByVal 区分 As Integer)

        ' Turns the 区分 number (1 to 5 from SearchXml) into the child element name looked up under
        ' the 物件; the same name also appears in the heading text.
        Dim elementName区分 As String = GlobalConst.Get区分名(区分)

        ' 区分のデータを取得
        Dim element区分 As XElement = element物件.Element(elementName区分)

        ' A 区分 missing from the 物件 adds no rows at all, not even a heading, so only the 区分 the 物件
        ' actually has appear.
        If element区分 IsNot Nothing Then

            Dim rowIndex As Integer = 0
            ' The heading row fills only the 物件, 申請日 and 備考 cells. CellPainting treats a
            ' non-Nothing 物件 cell as the mark of a heading row, and because the heading's 申請書ID
            ' cell stays Nothing, CellClick ignores clicks on it.
            rowIndex = dataGridView.Rows.Add

            Dim row区分 As DataGridViewRow = dataGridView.Rows(rowIndex)
            ' 区分
            row区分.Cells("物件").Value = "  【" & elementName区分 & "】" & element区分.Elements("代表者名").Value
            ' 申請日
            row区分.Cells("申請日").Value = "  申請日"
            ' 特定工程
            row区分.Cells("備考").Value = "  特定工程"

            ' 申請日、作成日の昇順で並べる
            For Each element申請書 As XElement In element区分.Elements("申請書").OrderBy(Function(n) If(Not String.IsNullOrEmpty(n.Elements("申請日").Value), n.Elements("申請日").Value, "Z")).ThenBy(Function(n) n.Elements("作成日").Value)
                ' Form rows follow the ordering in the loop header. A form with an empty 申請日 is
                ' sorted with the key "Z", which places it after forms whose dates start with
                ' digits. Ties within the same key are ordered by 作成日.
                rowIndex = dataGridView.Rows.Add

                Dim row申請書 As DataGridViewRow = dataGridView.Rows(rowIndex)

                ' The ID, 申請区分, 区分 and 申請書種別 are each stored in their own cell so that CellClick
                ' can read them back from the clicked row without going to the index again.
                Dim value申請書ID As String = element申請書.Elements("申請書ID").Value
                ' 申請書名
                row申請書.Cells("申請書").Value = indexFileController.Get申請書名(value申請書ID)
                ' 申請日
                row申請書.Cells("申請日").Value = CommonTools.DateFormat(element申請書.Elements("申請日").Value)
                ' 備考
                row申請書.Cells("備考").Value = element申請書.Elements("備考").Value
                ' 選択
                row申請書.Cells("選択").Value = "選択"
                ' 申請書ID
                row申請書.Cells("申請書ID").Value = value申請書ID
                ' 申請区分
                row申請書.Cells("申請区分").Value = GlobalConst.Get申請区分(element申請書.Elements("申請区分").Value)
                ' 区分
                row申請書.Cells("区分").Value = 区分
                ' 申請書種別
                row申請書.Cells("申請書種別").Value = element申請書.Elements("申請書種別").Value
            Next
        End If
    End Sub

    ''' <summary>
    ''' 申請書一覧の間隔制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 区分の行は見出しの色で塗りつぶし、
    ''' 0列目は次の列を、3列目は次の列を含んで塗りつぶす。
    ''' </remarks>
    Private Sub RequestDataGridView_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles RequestDataGridView.CellPainting
        Try
            ' Cells of the column header row and the row header column (index -1) are left to the
            ' grid's default painting.
            If (e.RowIndex = -1 OrElse e.ColumnIndex = -1) Then
                Return
            End If

            Dim borderWidth As Integer
            Dim rect As Rectangle
            ' On a heading row, column 0 draws a rectangle widened by the 申請書 cell width plus 1,
            ' shifted 2 left and 1 up. For example, a 120-px cell and a 200-px 申請書 cell give a
            ' 321-px block, so the heading text runs across both columns.
            If (e.ColumnIndex = 0) Then
                If (Me.RequestDataGridView.Rows(e.RowIndex).Cells("物件").Value IsNot Nothing) Then
                    ' 後の塗り分けを併塗りするため、一度次の列の幅を取得する
                    borderWidth = Me.RequestDataGridView.Rows(e.RowIndex).Cells("申請書").Size.Width
                    ' Sets the cell's own style colour. The fill uses e.CellStyle.BackColor, while
                    ' the text background is always the heading colour.
                    Me.RequestDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = GlobalConst.GridHeaderBackColor
                    rect = e.CellBounds
                    rect.Width += borderWidth + 1
                    rect.X -= 2
                    rect.Y -= 1
                    Using brush As New SolidBrush(e.CellStyle.BackColor), pen As New Pen(Me.RequestDataGridView.GridColor)
                        e.Graphics.FillRectangle(brush, rect)
                        e.Graphics.DrawRectangle(pen, rect)
                    End Using
                    TextRenderer.DrawText(e.Graphics, e.FormattedValue.ToString, e.CellStyle.Font, rect, e.CellStyle.ForeColor, GlobalConst.GridHeaderBackColor, TextFormatFlags.VerticalCenter)
                    ' Marking the event handled stops the grid's default painting, which would
                    ' otherwise draw the normal cell over the merged block.
                    e.Handled = True
                Else
                    ' Rows that are not headings are painted normally for this column.
                    e.Paint(e.ClipBounds, e.PaintParts)
                End If
            ElseIf (e.ColumnIndex = 2) Then
                ' For column 2 the rectangle width is replaced by the 申請日 cell width rather than
                ' added to it, and it is shifted only 1 pixel left.
                If (Me.RequestDataGridView.Rows(e.RowIndex).Cells("物件").Value IsNot Nothing) Then
                    borderWidth = Me.RequestDataGridView.Rows(e.RowIndex).Cells("申請日").Size.Width
                    Me.RequestDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = GlobalConst.GridHeaderBackColor
                    rect = e.CellBounds
                    rect.Width = borderWidth
                    rect.X -= 1
                    rect.Y -= 1
                    Using brush As New SolidBrush(e.CellStyle.BackColor), pen As New Pen(Me.RequestDataGridView.GridColor)
                        e.Graphics.FillRectangle(brush, rect)
                        e.Graphics.DrawRectangle(pen, rect)
                    End Using
                    TextRenderer.DrawText(e.Graphics, e.FormattedValue.ToString, e.CellStyle.Font, rect, e.CellStyle.ForeColor, GlobalConst.GridHeaderBackColor, TextFormatFlags.VerticalCenter)
                    e.Handled = True
                Else
                    e.Paint(e.ClipBounds, e.PaintParts)
                End If
            ElseIf (e.ColumnIndex = 3) Then
                If (Me.RequestDataGridView.Rows(e.RowIndex).Cells("物件").Value IsNot Nothing) Then
                    ' 後の塗り分けを併塗りするため、一度次の列の幅を取得する
                    borderWidth = Me.RequestDataGridView.Rows(e.RowIndex).Cells("備考").Size.Width
                    ' Column 3 spans the 備考 and 選択 widths together; for example, widths of 150 and
                    ' 60 give a 210-px block.
                    Dim borderWidth2 As Integer = Me.RequestDataGridView.Rows(e.RowIndex).Cells("選択").Size.Width
                    Me.RequestDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = GlobalConst.GridHeaderBackColor
                    rect = e.CellBounds
                    rect.Width = borderWidth + borderWidth2
                    rect.X -= 1
                    rect.Y -= 1
                    Using brush As New SolidBrush(e.CellStyle.BackColor), pen As New Pen(Me.RequestDataGridView.GridColor)
                        e.Graphics.FillRectangle(brush, rect)
                        e.Graphics.DrawRectangle(pen, rect)
                    End Using
                    TextRenderer.DrawText(e.Graphics, e.FormattedValue.ToString, e.CellStyle.Font, rect, e.CellStyle.ForeColor, GlobalConst.GridHeaderBackColor, TextFormatFlags.VerticalCenter)
                    e.Handled = True
                Else
                    e.Paint(e.ClipBounds, e.PaintParts)
                End If
            Else
                ' Any other column on a heading row is marked handled without drawing anything,
                ' leaving that area to the merged blocks from columns 0 and 3. On form rows these
                ' columns keep the default painting.
                If (Me.RequestDataGridView.Rows(e.RowIndex).Cells("物件").Value IsNot Nothing AndAlso e.ColumnIndex <> 0) Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' お知らせ表示設定をクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub InformationButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InformationButton.Click
        ' Holds the raw text of the index file before it is parsed.
        Dim loadline As String = String.Empty

        Try
            Dim messageText As String
            ' The prompt states the opposite of the current state, because confirming flips it.
            If (_infoVisible) Then
                messageText = "お知らせ一覧から非表示設定します。"
            Else
                messageText = "お知らせ一覧へ表示設定します。"
            End If
            ' The default button is No, so pressing Enter leaves the flag unchanged.
            Dim result As DialogResult = MessageBox.Show(messageText, "お知らせ情報", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If (result = System.Windows.Forms.DialogResult.Yes) Then
                Dim filepath As String = AppSettings.GetFilePath_物件インデックス
                'ファイル読み込み
                Dim xmlDoc As New XmlDocument
                ' With no resolver, loading does not fetch DTDs or other external resources named
                ' in the document.
                xmlDoc.XmlResolver = Nothing
                ' The file is read as a string with the application's encoding and parsed with
                ' LoadXml, so that encoding setting decides how the bytes are decoded, not the XML
                ' declaration.
                Dim sr As New StreamReader(filepath, GlobalConst.ApplicationDefalutEncoding)
                loadline = sr.ReadToEnd()
                sr.Close()
                'ドキュメントとして読み込み
                xmlDoc.LoadXml(loadline)
                ' Every 物件ID element in the document is checked, and each one matching _物件ID has
                ' its sibling flag set, so a duplicated ID would be updated everywhere it appears.
                Dim list As XmlNodeList = xmlDoc.GetElementsByTagName("物件ID")
                ' The flag is taken from the same 物件 element as the matching 物件ID. A 物件 without
                ' a flag gets one added.
                For i As Integer = 0 To list.Count - 1
                    If (list(i).InnerText = Me._物件ID) Then
                        Dim flagNode As XmlNode = list(i).ParentNode.SelectSingleNode("お知らせ表示フラグ")
                        If (flagNode Is Nothing) Then
                            flagNode = list(i).ParentNode.AppendChild(xmlDoc.CreateElement("お知らせ表示フラグ"))
                        End If
                        ' Writes the reverse of the state shown: a visible 物件 gets "0" and a
                        ' hidden one gets "1".
                        If (_infoVisible) Then
                            '非表示に設定
                            flagNode.InnerText = "0"
                        Else
                            '表示に設定
                            flagNode.InnerText = "1"
                        End If
                    End If
                Next

                xmlDoc.Save(filepath)

                ' Reads the saved file again so that _infoVisible and both captions match what is
                ' now on disk.
                SetInformationDisp()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' お知らせ表示フラグ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInformationDisp()
        ' Loads the index file fresh on each call, independently of IndexFileController, so it
        ' sees changes saved by InformationButton_Click.
        Dim indexDoc As XElement = XElement.Load(AppSettings.GetFilePath_物件インデックス)

        ' Takes the first 物件 whose 物件ID child equals the stored ID. A flag element that is absent
        ' or empty compares as not equal to "1", so such a 物件 counts as hidden.
        _infoVisible = (XPath.Extensions.XPathSelectElement(indexDoc, String.Format("//物件[物件ID='{0}']", Me._物件ID)).Elements("お知らせ表示フラグ").Value = "1")

        If (Me._infoVisible) Then
            Me.InformationLabel.Text = "お知らせ情報表示"
            Me.InformationButton.Text = "非表示に設定"
        Else
            Me.InformationLabel.Text = "お知らせ情報非表示"
            Me.InformationButton.Text = "表示に設定"
        End If
    End Sub

    ''' <summary>
    ''' 申請書作成ボタンをクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NewRequestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewRequestButton.Click
        Try
            ' 親のパネルから、メインメニューの新規申請画面出力の存否を確認する
            If (Not Me.Parent.Parent.Parent.Parent Is Nothing) Then
                CType(Me.Parent.Parent.Parent.Parent, メインメニュー).NewRequestOpen(Me._物件ID)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the rename dialog for this 物件. Only an OK result updates the label, and the grid
    ''' itself is not reloaded.
    ''' </summary>
    Private Sub NameChangeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameChangeButton.Click
        Try
            Dim dialog As New 物件名変更ダイアログ(Me._物件ID)
            If (dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                ' 物件名の変更があった場合
                Me.Label_物件名.Text = dialog.物件名
            End If
            ' The dialog is closed and disposed whichever button the user pressed.
            dialog.Close()
            dialog.Dispose()
            dialog = Nothing
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces this screen with a new 物件検索画面 through the parent form's frameChange.
    ''' </summary>
    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Try
            CType(Me.ParentForm, メインメニュー).frameChange(New 物件検索画面())
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#Region "申請書エクスポート"
    Private Sub ExportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportButton.Click
        Try
            ' A single button toggles the mode; its caption changes in ExportModeOn and
            ' ExportModeOff to show which action it will take next.
            If (Not _exportMode) Then
                ExportModeOn()
            Else
                ExportModeOff()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' エクスポートモードON
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExportModeOn()
        ' 確認ダイアログの表示
        Dim result As DialogResult = MessageBox.Show("この機能は作成途中の申請書やテンプレートとする申請書の抽出機能であり、申請用ファイルを作成するものではありません。" & vbCrLf &
                                                     "エクスポートを継続するには「はい」を、中止するには「いいえ」をクリックして下さい。", _
                                                     "申請書エクスポート", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        ' Only No aborts; on Yes the screen is locked and the mode flag is set last.
        If (result = System.Windows.Forms.DialogResult.No) Then
            ' エクスポートを中断
            Exit Sub
        End If

        ' エクスポートモードを開始し、操作をロックする

        ' ボタンを押せなくする
        Me.NewRequestButton.Enabled = False
        ' Together with the create button, these buttons and the two menus below are disabled so
        ' that the user cannot leave or change the screen while a 選択 click means export.
        ' ExportModeOff re-enables exactly the same set.
        Me.NameChangeButton.Enabled = False
        Me.ReturnButton.Enabled = False
        Me.InformationButton.Enabled = False
        ' メニューをロックする
        CType(Me.Parent.Parent, メニュー選択画面).MenuPanel.Enabled = False
        ' The casts assume this control sits two levels under a メニュー選択画面 and four levels under a
        ' メインメニュー; any other placement makes them throw.
        CType(Me.Parent.Parent.Parent.Parent, メインメニュー).MenuStrip.Enabled = False

        ' ボタンの表示を変更する
        Me.ExportButton.Text = "解除"
        ' The button and title take the active colour so the mode is visible on screen.
        Me.ExportButton.BackColor = GlobalConst.ButtonActiveBackColor

        ' タイトルの表示を変更する
        Me.TitleLabel.Text = "申請書エクスポート（エクスポートする申請書の［選択］ボタンをクリックして下さい）"
        Me.TitleLabel.BackColor = GlobalConst.ButtonActiveBackColor
        Me.TitleLabel.ForeColor = SystemColors.ControlText

        ' エクスポートモード開始
        Me._exportMode = True
    End Sub

    ''' <summary>
    ''' エクスポートモードOFF
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExportModeOff()
        ' エクスポートモードを終了し、操作をアンロックする

        ' ボタンを押せるようにする
        Me.NewRequestButton.Enabled = True
        Me.NameChangeButton.Enabled = True
        Me.ReturnButton.Enabled = True
        Me.InformationButton.Enabled = True
        ' メニューをアンロックする
        CType(Me.Parent.Parent, メニュー選択画面).MenuPanel.Enabled = True
        CType(Me.Parent.Parent.Parent.Parent, メインメニュー).MenuStrip.Enabled = True
        ' ボタンの表示を変更する
        Me.ExportButton.Text = "申請書エクスポート"
        Me.ExportButton.BackColor = SystemColors.Control
        ' Turning visual styles back on restores the themed button look after the custom colour
        ' set in ExportModeOn.
        Me.ExportButton.UseVisualStyleBackColor = True
        ' タイトルの表示を変更する
        Me.TitleLabel.Text = "申請書一覧"
        ' Restores the fixed title colours that ExportModeOn replaced.
        Me.TitleLabel.BackColor = Color.SlateBlue
        Me.TitleLabel.ForeColor = Color.White

        ' エクスポートモード終了
        Me._exportMode = False
    End Sub

    ''' <summary>
    ''' 申請書一覧のセルがクリックされた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RequestDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RequestDataGridView.CellClick
        Try
            ' Clicks on header cells carry no row data and are ignored.
            If (e.RowIndex = -1) OrElse (e.ColumnIndex = -1) Then
                Return
            End If
            Dim drv As DataGridViewRow = RequestDataGridView.Rows(e.RowIndex)

            ' Only the 選択 column on rows that hold a 申請書ID acts; heading rows never set that cell,
            ' so clicks on them do nothing.
            If (Me.RequestDataGridView.Columns("選択").Index = e.ColumnIndex) AndAlso (drv.Cells("申請書ID").Value IsNot Nothing) Then
                Dim value申請書ID As String = drv.Cells("申請書ID").Value.ToString()
                ' The numeric values are read back from the cells that SetDataGridView filled and
                ' converted with CommonTools.ValInt before use.
                Dim value申請区分 As Integer = CommonTools.ValInt(drv.Cells("申請区分").Value)
                Dim value区分 As Integer = CommonTools.ValInt(drv.Cells("区分").Value)
                Dim value申請書種別 As Integer = CommonTools.ValInt(drv.Cells("申請書種別").Value)

                If (Me._exportMode) Then
                    ' エクスポートモードならば

                    ' 申請書のエクスポート
                    Me.ExportData(Me._物件ID, Me.Label_物件名.Text, value区分, value申請書ID)
                Else
                    ' 通常ならば

                    ' 申請書の選択処理
                    Me.SelectData(value申請書ID, value申請区分, value区分, value申請書種別)
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 申請書の選択
    ''' </summary>
    ''' <param name="申請書ID">抽出する申請書のID</param>
    ''' <remarks></remarks>
    Private Sub SelectData(ByVal 申請書ID As String, ByVal 申請区分 As Integer, ByVal 区分 As Integer, ByVal 申請書種別 As Integer)
        '基本情報の作成
        Dim hisNihonkohouInfo As New 申請書_基本情報() With {
            .新規フラグ = False,
            .物件ID = Me._物件ID,
            .申請書ID = 申請書ID,
            .申請区分 = 申請区分,
            .区分 = 区分,
            .申請書種別 = 申請書種別,
            .バージョン = GlobalConst.ApplicationVersion,
            .作成日 = Nothing,
            .更新日 = DateTime.Now
        }

        ' The info object is built first because AppSettings.GetDataFilePath derives the data file
        ' path from it. The object is marked as not new, stamped with the current version and
        ' time, and leaves 作成日 unset. If the file is missing, an error is shown and no screen
        ' change happens.
        If (Not File.Exists(AppSettings.GetDataFilePath(hisNihonkohouInfo))) Then
            ' The message box title is the control's Name.
            MessageBox.Show(String.Format("{0}が存在しません。", "申請書データファイル"), Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' 画面遷移
        CType(Me.ParentForm, メインメニュー).MasterPanelChange(hisNihonkohouInfo, False)
    End Sub

    ''' <summary>
    ''' 申請書のエクスポート
    ''' </summary>
    ''' <param name="物件ID">物件のID</param>
    ''' <param name="物件名">物件名</param>
    ''' <param name="区分">区分を示す数値</param>
    ''' <param name="申請書ID">申請書のID</param>
    ''' <remarks></remarks>
    Private Sub ExportData(ByVal 物件ID As String, ByVal 物件名 As String, ByVal 区分 As Integer, ByVal 申請書ID As String)
        ' 申請書名を取得する
        ' 入力向け申請書名を取得する際に、全ての半角スペースを除去しておく
        Dim 申請書名 As String = New IndexFileController().Get申請書名(申請書ID).Replace(" ", String.Empty)
        ' The 区分 name is used in the confirmation text, in the default file name and as a folder
        ' level in the data path.
        Dim 区分名 = GlobalConst.Get区分名(区分)

        ' 確認ダイアログの表示
        Dim result = MessageBox.Show(String.Format("物件：{0}" & vbCrLf & "申請書：{1} ({2})" & vbCrLf & "を抽出します。よろしいですか？", 物件名, 申請書名, 区分名), _
                                     "申請書エクスポート", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        ' Export mode ends only after a successful save. Declining here or cancelling the save
        ' dialog leaves the mode on, so the user can pick another form.
        If result <> DialogResult.Yes Then
            Exit Sub
        End If


        ' 保存ダイアログの表示
        Dim saveFileDialog As New SaveFileDialog()
        ' The dialog restores the process's current directory after it closes.
        saveFileDialog.RestoreDirectory = True
        ' 初期ファイル名
        saveFileDialog.FileName = String.Format("{0}_{1}({2}).rctexp", 物件名, 申請書名, 区分名)
        ' For 物件名 "A", 申請書名 "B" and 区分名 "C", the default name above is "A_B(C).rctexp".
        saveFileDialog.Filter = "申請書作成ツールエクスポートファイル(*.rctexp)|*.rctexp"
        Dim saveResult As DialogResult = saveFileDialog.ShowDialog()
        If Not saveResult.Equals(DialogResult.OK) Then
            Exit Sub
        End If

        ' ZIPファイルの作成開始
        Dim zip As New ZipFile(GlobalConst.ApplicationZipEncoding)
        ' 圧縮
        zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestCompression

        ' xmlファイルの指定
        Dim xmlPath As String = Path.Combine(AppSettings.UserConfig.DataPath, 物件ID)
        ' Builds DataPath\物件ID\区分名\申請書ID.xml; the form XML goes into the archive root because the
        ' directory argument is empty, and it is then parsed to find the drawing files.
        xmlPath = Path.Combine(xmlPath, 区分名)
        ' The extension is appended after combining, so the ID itself becomes the file name.
        xmlPath = Path.Combine(xmlPath, 申請書ID) & ".xml"

        ' xmlファイルの追加
        zip.AddFile(xmlPath, String.Empty)

        ' 関連ファイルの追加
        ' xmlファイルの解析

        Dim doc As XDocument = XDocument.Load(xmlPath)

        ' 付近見取り図のファイルパス
        Dim 付近見取り図 = doc.Descendants("付近見取図").Select(Function(element) element.Elements("ファイル名"))
        ' 要素が存在するならば
        If 付近見取り図.Count > 0 Then
            ' Count tallies 付近見取図 elements, and the first one's ファイル名 text is taken as a full
            ' path. If that element lacks ファイル名 or the file no longer exists, File.Exists returns
            ' False and the drawing is left out.
            Dim filePath As String = 付近見取り図(0).Value
            If File.Exists(filePath) Then
                zip.AddFile(filePath, String.Empty)
            End If
        End If

        ' 配置見取り図のファイルパス
        Dim 配置見取り図 = doc.Descendants("配置図").Select(Function(element) element.Elements("ファイル名"))
        ' 要素が存在するならば
        If 配置見取り図.Count > 0 Then
            ' The same rule applies to the first 配置図. After both drawings are checked, the archive
            ' is saved, the user is told, and export mode is switched off, so each export covers
            ' one form.
            Dim filePath As String = 配置見取り図(0).Value
            If File.Exists(filePath) Then
                zip.AddFile(filePath, String.Empty)
            End If
        End If

        ' ZIPファイル作成
        zip.Save(saveFileDialog.FileName)

        ' 抽出完了の通知
        MessageBox.Show("申請書ファイルを抽出しました。", "申請書エクスポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' エクスポートモード終了
        ExportModeOff()
    End Sub

#End Region ' 申請書エクスポート

End Class
