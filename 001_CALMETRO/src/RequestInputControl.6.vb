Partial Public Class RequestInputControl
    Inherits MasterControl
    Implements 物件更新IF

#Region "プレビュー・印刷"

    ''' <summary>
    ''' 各入力画面のプレビュー（Event_Preview）。申請書を一時XMLに書き出し、画面の帳票をプレビューダイアログに表示します。
    ''' </summary>
    ''' <param name="getReport">XMLファイルパスから帳票を作成する関数</param>
    ''' <param name="outputType">帳票の申請書出力種別（PDFファイル名に使用）</param>
    Public Sub PreviewPage(getReport As Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), outputType As GlobalConst.申請書出力種別)
        ' The temp XML is the only data getReport sees; the Finally removes it even when saving,
        ' building the report or showing the dialog throws.
        Dim path = AppSettings.GetTempFilePath()
        Try
            ' The entity must be written before getReport runs, because the report reads its data
            ' from this file, not from the objects.
            SaveEntityToXml(path, String.Empty, False, 申請書)
            ' getReport is called before the dialog exists, and the PDF name is derived from the
            ' same temp path and the given output type.
            Using dialog As New プレビューダイアログ(getReport(path), AppSettings.GetPdfFileName(path, outputType))
                dialog.ShowDialog(Me)
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    ''' <summary>
    ''' 申請書の種類の印刷ダイアログを作成種別（書面／電子）で表示します。印刷ダイアログのない申請書（工作物・工作物２・中間検査・完了検査）は、
    ''' その帳票をプレビューダイアログ（印刷・PDF出力）に表示します。
    ''' </summary>
    Private Sub 印刷ダイアログ表示(outputType As GlobalConst.申請書作成種別)
        Dim path = AppSettings.GetTempFilePath()
        ' The print dialogs receive only the path, so the entity is written to XML before any
        ' dialog is chosen.
        SaveEntityToXml(path, String.Empty, False, 申請書)
        Dim dialog As 印刷ダイアログ = Nothing
        ' 仮使用認定申請書 gets its own dialog whatever its 区分; 確認申請書 and 計画変更確認申請書 choose by 区分; every
        ' other 申請書種別 leaves dialog Nothing and takes the combined preview below.
        If 申請書.基本情報.申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
            dialog = New 印刷ダイアログ_仮使用認定申請書(outputType, path)
        ElseIf 申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse 申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            ' A 区分 outside the three cases, such as 工作物, also leaves dialog Nothing even for a
            ' 確認申請書, so it goes to the preview branch.
            Select Case 申請書.基本情報.区分
                Case GlobalConst.区分.建築物
                    dialog = New 印刷ダイアログ_確認申請書_建築物(outputType, path)
                Case GlobalConst.区分.昇降機
                    dialog = New 印刷ダイアログ_確認申請書_昇降機(outputType, path)
                Case GlobalConst.区分.昇降機以外の建築設備
                    dialog = New 印刷ダイアログ_確認申請書_昇降機以外の建築設備(outputType, path)
            End Select
        End If
        If dialog IsNot Nothing Then
            ' Using on the existing variable disposes the chosen dialog once it closes.
            Using dialog
                dialog.ShowDialog(Me)
            End Using
        Else
            ' 帳票作成 reads the same temp file, so the file is deleted only after this preview
            ' closes; the PDF name uses 複合 because several forms share one document.
            Using preview As New プレビューダイアログ(帳票作成(path), AppSettings.GetPdfFileName(path, GlobalConst.申請書出力種別.複合))
                preview.ShowDialog(Me)
            End Using
        End If
        IO.File.Delete(path)
    End Sub

    ''' <summary>
    ''' 印刷ダイアログのない申請書の帳票を、保存したXMLから各面のプレビュー・印刷ダイアログと同じ帳票と順序（申請書、築造計画概要書、委任状）で作成し、
    ''' 一つの文書にまとめます。第一面は申請区分・申請書種別で選び、別紙は主たる面に載らない者・行があるときだけ加えます。
    ''' </summary>
    ''' <param name="path">申請書データ（保存済みXML）のパス</param>
    Private Function 帳票作成(path As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim doc As New GrapeCity.ActiveReports.Document.SectionDocument
        ' The XmlDocument is loaded only to count records against minCount; the reports read the
        ' file themselves through XMLDataSource.
        Dim xml As New Xml.XmlDocument
        xml.Load(path)
        ' レポートを recordXPath のデータで実行し、そのページを加える（recordXPath の件数が minCount に満たない別紙は加えない）
        Dim add = Sub(report As GrapeCity.ActiveReports.SectionReport, recordXPath As String, minCount As Integer)
                      ' With minCount 4 and three 設計者 nodes, 3 < 4 and the sheet is skipped; with
                      ' four it runs. A count is never below 0, so minCount 0 always adds the
                      ' report, even with no matching node.
                      If xml.SelectNodes(recordXPath).Count < minCount Then Return
                      ' Binding to the record XPath makes the report's detail section repeat once
                      ' per matched node.
                      report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(path, recordXPath)
                      report.Run()
                      ' Pages are appended in call order, so the order of the add calls below is
                      ' the page order of the combined document.
                      doc.Pages.AddRange(report.Document.Pages)
                  End Sub
        ' 計画通知 only swaps the first page for the notification form; all later pages are the same
        ' for both 申請区分.
        Dim 計画通知 As Boolean = (申請書.基本情報.申請区分 = GlobalConst.申請区分.計画通知)
        Select Case 申請書.基本情報.申請書種別
            Case GlobalConst.申請書種別.中間検査申請書
                ' DirectCast to SectionReport gives the two branches of If a common result type.
                add(If(計画通知, DirectCast(New Reports.特定工程工事終了通知書_第1面, GrapeCity.ActiveReports.SectionReport), New Reports.中間検査申請書_第1面), "//中間検査申請書/第一面", 0)
                add(New Reports.中間検査申請書_第2面, "//中間検査申請書/第二面", 0)
                add(New Reports.中間検査申請書_別紙_他の建築主_設置者又は築造主等の概要, "//中間検査申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主", 1)
                add(New Reports.中間検査申請書_別紙_その他の設計者, "//中間検査申請書/第二面/その他の設計者/設計者", 4)
                add(New Reports.中間検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者, "//中間検査申請書/第二面/その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者", 4)
                add(New Reports.中間検査申請書_別紙_その他の工事監理者, "//中間検査申請書/第二面/その他の工事監理者/工事監理者", 4)
                add(New Reports.中間検査申請書_別紙_他の工事施工者, "//中間検査申請書/第二面/その他の工事施工者/工事施工者", 1)
                add(New Reports.中間検査申請書_第3面, "//中間検査申請書/第三面", 0)
                ' The predicate ties the sheet to its check box: unless the check is '1' the XPath
                ' matches nothing and the sheet is left out; with it set, at least three rows are
                ' needed.
                add(New Reports.中間検査申請書_別紙_今回申請以前の中間検査, "//中間検査申請書/第三面[今回申請以前の中間検査チェック='1']/今回申請以前の中間検査/今回申請以前の中間検査", 3)
                add(New Reports.中間検査申請書_別紙_今回申請以降の中間検査, "//中間検査申請書/第三面[今回申請以降の中間検査チェック='1']/今回申請以降の中間検査/今回申請以降の中間検査", 3)
                add(New Reports.中間検査申請書_別紙_確認以降の軽微な変更の概要, "//中間検査申請書/第三面/その他の確認以降の軽微な変更の概要/確認以降の軽微な変更の概要", 1)
                ' 第4面 runs on the 工事監理の状況 rows with minCount 0, so it is always added, once per
                ' row.
                add(New Reports.中間検査申請書_第4面, "//中間検査申請書/第四面/工事監理の状況/工事監理の状況", 0)
            Case GlobalConst.申請書種別.完了検査申請書
                add(If(計画通知, DirectCast(New Reports.工事完了通知書_第1面, GrapeCity.ActiveReports.SectionReport), New Reports.完了検査申請書_第1面), "//完了検査申請書/第一面", 0)
                add(New Reports.完了検査申請書_第2面, "//完了検査申請書/第二面", 0)
                add(New Reports.完了検査申請書_別紙_他の建築主_設置者又は築造主等の概要, "//完了検査申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主", 1)
                add(New Reports.完了検査申請書_別紙_その他の設計者, "//完了検査申請書/第二面/その他の設計者/設計者", 4)
                add(New Reports.完了検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者, "//完了検査申請書/第二面/その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者", 4)
                add(New Reports.完了検査申請書_別紙_その他の工事監理者, "//完了検査申請書/第二面/その他の工事監理者/工事監理者", 4)
                add(New Reports.完了検査申請書_別紙_他の工事施工者, "//完了検査申請書/第二面/その他の工事施工者/工事施工者", 1)
                add(New Reports.完了検査申請書_第3面, "//完了検査申請書/第三面", 0)
                add(New Reports.完了検査申請書_別紙_検査経過, "//完了検査申請書/第三面[検査経過チェック='1']/検査経過/検査経過", 3)
                add(New Reports.完了検査申請書_別紙_確認以降の軽微な変更の概要, "//完了検査申請書/第三面/その他の確認以降の軽微な変更の概要/確認以降の軽微な変更の概要", 1)
                add(New Reports.完了検査申請書_第4面, "//完了検査申請書/第四面/工事監理の状況/工事監理の状況", 0)
            ' Every other 申請書種別 lands here; only 工作物 and 工作物２ add pages, and any other 区分 reaches
            ' the 委任状 with nothing added.
            Case Else
                ' 工作物・工作物２：第一面・第二面（別紙を含む）と築造計画概要書は各面のプレビューと同じ帳票
                If 申請書.基本情報.区分 = GlobalConst.区分.工作物 Then
                    ' DirectCast throws unless 申請書 really is the 工作物 entity, so 区分 and the entity
                    ' class must agree.
                    Dim 工作物 = DirectCast(申請書, Entity.申請書_確認申請書_工作物)
                    ' The input screens are created only to reuse GetReport, which builds the same
                    ' pages as each screen's preview; Using disposes them afterwards.
                    Using 第一面 As New 申請書作成画面_確認申請書_工作物_第一面(工作物), 第二面 As New 申請書作成画面_確認申請書_工作物_第二面(工作物)
                        doc.Pages.AddRange(第一面.GetReport(path).Pages)
                        doc.Pages.AddRange(第二面.GetReport(path).Pages)
                    End Using
                ElseIf 申請書.基本情報.区分 = GlobalConst.区分.工作物２ Then
                    Dim 工作物2 = DirectCast(申請書, Entity.申請書_確認申請書_工作物2)
                    ' 工作物２ also adds the 築造計画概要書 pages from the 見取図・配置図 screen; the 工作物 branch
                    ' adds no such pages.
                    Using 第一面 As New 申請書作成画面_確認申請書_工作物2_第一面(工作物2), 第二面 As New 申請書作成画面_確認申請書_工作物2_第二面(工作物2),
                          概要書 As New 申請書作成画面_見取図_配置図(工作物2.築造計画概要書.見取図_配置図, GlobalConst.申請書出力種別.築造計画概要書, Nothing)
                        doc.Pages.AddRange(第一面.GetReport(path).Pages)
                        doc.Pages.AddRange(第二面.GetReport(path).Pages)
                        doc.Pages.AddRange(概要書.GetReport(path).Pages)
                    End Using
                End If
        End Select
        '委任状（別紙を含む）は委任状の画面のプレビューと同じ帳票
        Using 委任状 As New 申請書作成画面_委任状(申請書)
            ' The 委任状 pages come last for every 申請書種別, including those that added nothing above.
            doc.Pages.AddRange(委任状.GetReport(path).Pages)
        End Using
        Return doc
    End Function

    ''' <summary>書面申請書等作成・電子申請書等作成ボタン：整合性チェックでエラーがなければ印刷ダイアログを表示します。</summary>
    Private Sub Button_申請書等作成_Click(sender As Object, e As EventArgs) Handles Button_書面申請書等作成.Click, Button_電子申請書等作成.Click
        Try
            ' One handler serves both buttons; only the electronic button gives 電子申請書等作成, any
            ' other sender means 書面.
            Dim outputType = If(sender Is Button_電子申請書等作成, GlobalConst.申請書作成種別.電子申請書等作成, GlobalConst.申請書作成種別.書面申請書等作成)
            ' エラーがある場合は整合性チェックエラーダイアログの「作成」から印刷ダイアログを表示する
            If Not 整合性チェック(outputType) Then
                印刷ダイアログ表示(outputType)
            End If
        Catch ex As Exception
            ' Errors from the check or the dialogs end here, so a failure never reaches the
            ' button's caller.
            OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "整合性チェック"

    ''' <summary>
    ''' 申請書ごとの追加の整合性チェック（各申請書の画面でオーバーライドします）。
    ''' </summary>
    ''' <returns>エラーがある場合 True</returns>
    Protected Overridable Function 追加整合性チェック(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, createFlag As Boolean) As Boolean
        ' Returning False means no error, so a screen that does not override adds no messages and
        ' does not block printing.
        Return False
    End Function

    ''' <summary>
    ''' 整合性チェック（ValidateManager）のメッセージのうち、入力不要の項目に入力がある旨（「～が入力されています。」）は確認メッセージに移します。
    ''' </summary>
    Private Sub 整合性チェック_メッセージ変換(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder)
        ' Formatting Werning028 with an empty item leaves the message's fixed tail, which each
        ' line is then matched against with EndsWith.
        Dim 入力あり = String.Format(Messages.Werning028, String.Empty)
        ' RemoveEmptyEntries drops blank lines, so the rebuilt builders hold one message per line.
        Dim lines = errorMessages.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' The builder is emptied only after its lines were copied out; kept lines are re-added in
        ' their original order.
        errorMessages.Clear()
        For Each line In lines
            If line.EndsWith(入力あり) Then
                ' Moved lines are appended after whatever warnings the builder already holds.
                warningMessages.AppendLine(line)
            Else
                errorMessages.AppendLine(line)
            End If
        Next
    End Sub

    ''' <summary>
    ''' メッセージの項目（書類名/第○面/…）が入力される画面のメニュー行を返します。見つからない場合は -1。
    ''' </summary>
    ''' <param name="message">整合性チェックのメッセージ（1行）</param>
    Private Function getRowIndex(message As String) As Integer
        Dim rows = Me.ControlMenuDataGridView.Rows
        ' 書類名（建築計画概要書、委任状など）のタイトル行があればその下から、なければ先頭から探す
        Dim start As Integer = 0
        For i As Integer = 0 To rows.Count - 1
            ' start ends at the last title row equal to the text before the first '/'; a message
            ' without '/' is compared whole. Example: "委任状/…" starts below the 委任状 title row.
            If rows(i).Cells("タイトル").Value IsNot Nothing AndAlso rows(i).Cells("タイトル").Value.ToString.Trim = message.Split("/"c)(0) Then start = i
        Next
        ' メッセージ中で最初に現れる画面名（「第四面～第五面」は第四面・第五面）の行
        Dim result As Integer = -1
        Dim position As Integer = Integer.MaxValue
        ' The search begins after start and stops at the next title row, so only that document's
        ' screens count; with start 0, row 0 itself is never examined.
        For i As Integer = start + 1 To rows.Count - 1
            If rows(i).Cells("タイトル").Value IsNot Nothing Then Exit For
            ' Each part of the split is searched for separately, so either 第四面 or 第五面 in the
            ' message selects that row.
            For Each 画面名 In rows(i).Cells("入力画面").Value.ToString.Replace("・", "_").Split("～"c)
                Dim p = message.IndexOf(画面名)
                ' The earliest position in the message wins; names at 12 and 5 give the row of the
                ' one at 5, and because the test is strict, a tie keeps the row found first.
                If p >= 0 AndAlso p < position Then
                    result = i
                    position = p
                End If
            Next
        Next
        ' -1 when no screen name of the document occurs in the message.
        Return result
    End Function

#End Region

#Region "保存データ"

    ''' <summary>
    ''' 保存時点の申請書の複製（_SaveEntity）を作成します。
    ''' </summary>
    Private Sub CreateClone()
        Dim path = AppSettings.GetTempFilePath()
        ' The clone goes through the same XML round trip as a saved file, which is why InputCheck
        ' must treat empty and missing values alike.
        SaveEntityToXml(path, String.Empty, False, 申請書)
        ' Activator creates the concrete runtime type of 申請書, so it needs a public parameterless
        ' constructor.
        _SaveEntity = Activator.CreateInstance(申請書.GetType())
        SetXmlToEntity(XDocument.Load(path).Element("申請書"), _SaveEntity, False)
        IO.File.Delete(path)
    End Sub

    ''' <summary>
    ''' 入力チェック：申請書を保存時点の複製（_SaveEntity）と比べ、変更があれば InputInfo を True にします。
    ''' 複製は XML から読むので空文字列の項目が Nothing になる：空の要素は空文字列の要素と同じに扱います。
    ''' 入力なしでページを離れても書き戻される値（外したままのチェックボックスの False、番号のほかに入力のない一覧の行）は未入力と同じに扱います。
    ''' </summary>
    Public Overrides Sub InputCheck()
        ' Declared before assignment so the lambda can call itself through the variable.
        Dim unchecked As Action(Of XElement, Object) = Nothing
        ' Walks the XML and the entity side by side: a False Boolean blanks its element, a list
        ' pairs child elements with items in order (Zip stops at the shorter), and other
        ' non-String reference values are recursed into; elements without a matching property are
        ' untouched.
        unchecked = Sub(parent, entity)
                        For Each x In parent.Elements()
                            Dim p = entity.GetType().GetProperty(x.Name.LocalName)
                            Dim v = If(p Is Nothing, Nothing, p.GetValue(entity, Nothing))
                            If TypeOf v Is Boolean AndAlso Not CBool(v) Then
                                x.Value = String.Empty
                            ElseIf TypeOf v Is IList Then
                                x.Elements().Zip(DirectCast(v, IList).Cast(Of Object)(), Function(e, o) Tuple.Create(e, o)).ToList().ForEach(Sub(t) unchecked(t.Item1, t.Item2))
                            ElseIf v IsNot Nothing AndAlso TypeOf v IsNot String AndAlso Not v.GetType().IsValueType Then
                                unchecked(x, v)
                            End If
                        Next
                    End Sub
        ' Both entities pass through the same serialise, normalise and ToString steps, so only
        ' real differences survive the comparison.
        Dim xml = Function(entity As Object)
                      Dim path = AppSettings.GetTempFilePath()
                      SaveEntityToXml(path, String.Empty, False, entity)
                      Dim doc = XDocument.Load(path)
                      IO.File.Delete(path)
                      unchecked(doc.Root, entity)
                      ' Drops every element with a 番号 child whose descendants are all containers,
                      ' the 番号 itself or empty. Example: a row with 番号 3 and all other fields
                      ' blank is removed; one filled field keeps it.
                      doc.Descendants().Where(Function(x) x.Element("番号") IsNot Nothing AndAlso x.Descendants().All(Function(d) d.HasElements OrElse d.Name = "番号" OrElse d.Value = String.Empty)).ToList().Remove()
                      ' Self-closing elements get an empty value so that <a/> and <a></a> print
                      ' the same.
                      doc.Descendants().Where(Function(x) x.IsEmpty).ToList().ForEach(Sub(x) x.Value = String.Empty)
                      Return doc.ToString()
                  End Function
        ' Compared as plain strings, so any difference, including list rows in another order,
        ' counts as a change.
        InputInfo = (xml(申請書) <> xml(_SaveEntity))
    End Sub

    ''' <summary>
    ''' 前回保存時の画像ファイルが保存後の申請書で使われていない場合、削除します。
    ''' </summary>
    ''' <param name="fileName">保存後の画像ファイル名</param>
    ''' <param name="saveFileName">前回保存時の画像ファイル名</param>
    Private Sub PictFileDel(fileName As String, saveFileName As String)
        ' Deletes only a previous file that is named, no longer the current name and still on
        ' disk; an unchanged name leaves it in place.
        If Not String.IsNullOrEmpty(saveFileName) AndAlso saveFileName <> fileName AndAlso IO.File.Exists(saveFileName) Then
            IO.File.Delete(saveFileName)
        End If
    End Sub

#End Region

#Region "申請書データ読込・削除"

    ''' <summary>申請書データ読込ボタン：読み込んだ内容で表示中の画面を作り直します。</summary>
    Private Sub Button_申請書データ読込_Click(sender As Object, e As EventArgs) Handles Button_申請書データ読込.Click
        Try
            Using dialog As New 申請書データ読込ダイアログ(申請書)
                dialog.ShowDialog(Me)
                If dialog.ChangeInfo Then
                    ' Rebuilds the screen at _prevRowIndex so it shows the loaded values; without
                    ' a reported change nothing is redrawn.
                    ControlMenuCellClick(1, _prevRowIndex)
                End If
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>申請書データ削除ボタン：申請書データと各インデックスの登録を削除し、一覧に戻ります。</summary>
    Private Sub Button_申請書データ削除_Click(sender As Object, e As EventArgs) Handles Button_申請書データ削除.Click
        Try
            Dim messageCaption As String = "申請書データ削除"
            If MessageBox.Show(String.Format(Messages.Question005, String.Concat(申請書.基本情報.物件名, Environment.NewLine, GlobalConst.Get区分名(申請書.基本情報.区分.Value), " ",
                                GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value))),
                               messageCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                ' Anything but Yes returns before any file or index is touched.
                Return
            End If

            Dim 申請書ID As String = 申請書.基本情報.申請書ID
            Dim 保存先パス As String = AppSettings.GetDataFilePath(申請書.基本情報)
            ' The check runs before any deletion, so a data file that fails CheckFileWriting
            ' leaves every file and index as it was.
            If IO.File.Exists(保存先パス) AndAlso CommonTools.CheckFileWriting(保存先パス) = False Then
                MessageBox.Show(String.Format(Messages.Werning016, "削除"), messageCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If
            '申請書データ（<申請書ID>.xml）と見取図・配置図（<申請書ID>_付近見取図.* 等）
            If IO.Directory.Exists(IO.Path.GetDirectoryName(保存先パス)) Then
                ' Every file in the data folder whose name begins with the ID is deleted, so the
                ' XML and its images go together.
                For Each fileName In IO.Directory.GetFiles(IO.Path.GetDirectoryName(保存先パス), 申請書ID & "*")
                    IO.File.Delete(fileName)
                Next
            End If

            '申請書インデックス（申請書のなくなった区分も削除）
            Dim fControler As New IndexFileController()
            Dim element申請書 = fControler.Get申請書(申請書ID)
            If element申請書 IsNot Nothing Then
                ' Parent is read before Remove because a removed element no longer has one; an
                ' emptied 区分 is then removed too.
                Dim element区分 = element申請書.Parent
                element申請書.Remove()
                If Not element区分.Elements("申請書").Any Then element区分.Remove()
                ' The index is saved only when an entry was actually removed.
                fControler.Save()
            End If
            '物件インデックス・検査予定インデックス
            For Each fname In {AppSettings.GetFilePath_物件インデックス(), AppSettings.GetFilePath_検査予定インデックス()}
                If IO.File.Exists(fname) Then
                    Dim doc = XDocument.Load(fname)
                    ' The VB Value extension reads the first 申請書ID child and gives Nothing when
                    ' there is none, so elements without one are kept.
                    doc.Root.Elements().Where(Function(x) x.Elements("申請書ID").Value = 申請書ID).Remove()
                    doc.Save(fname)
                End If
            Next

            MessageBox.Show(Messages.Information009, messageCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)

            '一覧に戻る（未保存の新規物件と、物件インデックスに申請書の残らない物件はメインメニューへ）
            If Button_一覧に戻る.Enabled AndAlso XElement.Load(AppSettings.GetFilePath_物件インデックス()).Elements("物件").Any(Function(x) x.<物件ID>.Value = 申請書.基本情報.物件ID) Then
                Button_一覧に戻る_Click(sender, e)
            Else
                Button_メインメニューへ_Click(sender, e)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

End Class
