' Builds the printable page sets for the building confirmation application from the saved
' application XML. CreatePages loads the XML once and, for each ticked checkbox in turn, creates a
' report, runs it and appends its pages to one of three section documents: Report1 for the
' application forms, Report2 for the plan summary forms and Report3 for the power of attorney
' forms. The order of the checkbox blocks is the page order inside each document. The fifth-face
' block builds a temporary XML file per building, holding its floor rows with merged floor ranges
' already written as labels. At the end, the selected output types are mapped to these documents.
Option Strict Off
Option Explicit On

Imports CALMETRO.GlobalConst
Imports VB = Microsoft.VisualBasic

Partial Public Class 印刷ダイアログ_確認申請書_建築物
    Inherits 印刷ダイアログ

    Protected Overrides Function CreatePages() As List(Of 印刷ダイアログ.ReportObject)

        ' Loaded once into memory; every count and flag test below reads this tree, not the file.
        Dim xdoc As XElement = XElement.Load(_xmlPath)

        ' A missing type element yields Nothing, which Convert.ToInt32 turns into 0; 0 matches no
        ' Case below.
        Dim shinsei_kbn As Integer = GlobalConst.Get申請区分(xdoc.<基本情報>.<申請区分>.Value)
        Dim Shinsei_syu As Integer = Convert.ToInt32(xdoc.<基本情報>.<申請書種別>.Value)

        ' Pages accumulate across all blocks, so each document ends up holding every page for its
        ' output type, in block order.
        Dim Report1 As New GrapeCity.ActiveReports.Document.SectionDocument
        Dim Report2 As New GrapeCity.ActiveReports.Document.SectionDocument
        Dim Report3 As New GrapeCity.ActiveReports.Document.SectionDocument


        If CheckBox_確認申請書_建築物_第一面.Checked = True Then
            Dim Rep As GrapeCity.ActiveReports.SectionReport = Nothing
            ' Only division 1 or 2 combined with type 1 or 4 picks a form. For example, division 2
            ' with type 4 creates the plan-change notification form; any other pair leaves Rep as
            ' Nothing when it reaches AddReportPage.
            Select Case shinsei_kbn
                Case 1
                    Select Case Shinsei_syu
                        Case 1
                            Rep = New CALMETRO.Reports.確認申請書_建築物_第1面
                        Case 4
                            Rep = New CALMETRO.Reports.計画変更確認申請書_建築物_第1面
                    End Select
                Case 2
                    Select Case Shinsei_syu
                        Case 1
                            Rep = New CALMETRO.Reports.計画通知書_建築物_第1面
                        Case 4
                            Rep = New CALMETRO.Reports.計画変更通知書_建築物_第1面
                    End Select
            End Select

            ' Every AddReportPage call receives the target document, the report and a path into
            ' the application XML for that form's rows.
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第一面")
        End If

        If CheckBox_確認申請書_建築物_第二面.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_第2面
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第二面")
        End If

        If CheckBox_確認申請書_建築物_別紙_他の建築主.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_他の建築主
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第二面/その他の建築主/建築主")
        End If
        If CheckBox_確認申請書_建築物_別紙_その他の設計者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の設計者()
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第二面/その他の設計者/設計者")
        End If

        ' Up to four optional subreports are attached before this annex runs. Each needs a list
        ' long enough to overflow the main form and its check element set to "1". This block runs
        ' the report itself and copies its pages, instead of calling AddReportPage.
        If CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの()
            Dim xmltemp As GrapeCity.ActiveReports.Data.XMLDataSource
            ' Two or more structural designer entries are needed. With exactly one entry, or with
            ' the check element not "1", the subreport slot stays unassigned.
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第1項の表示をした者>.<構造-設計>.Count >= 2 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第1項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設計２第１
                    ' Each subreport gets its own data source from GetDataSource, with the record
                    ' pattern narrowed to the repeated designer element.
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第1項の表示をした者/構造-設計"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の2第1項の表示をした者.Report = Rep2
                    ' Clearing the locals only drops these references; the parent report's
                    ' subreport control still holds Rep2.
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第3項の表示をした者>.<構造-法適合>.Count() >= 2 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第3項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設計２第３
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第3項の表示をした者/構造-法適合"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の2第3項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If
            ' The equipment lists use a threshold of four entries, not two.
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第1項の表示をした者>.<設備-設計>.Count() >= 4 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第1項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_設備設計３第１
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第1項の表示をした者/設備-設計"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の3第1項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第3項の表示をした者>.<設備-法適合>.Count() >= 4 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第3項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_設備設計３第３
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第3項の表示をした者/設備-法適合"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の3第3項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If

            ' All attached subreports must be assigned before Run, because the pages are produced
            ' here.
            Rep.Run()
            Report1.Pages.AddRange(Rep.Document.Pages)
        End If

        If CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者()
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第二面/その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者")
        End If
        If CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の工事監理者()
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第二面/その他の工事監理者/工事監理者")
        End If
        If CheckBox_確認申請書_建築物_別紙_他の工事施工者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_他の工事施工者()
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第二面/その他の工事施工者/工事施工者")
        End If

        If CheckBox_確認申請書_建築物_第三面.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_第3面
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第三面")
        End If

        If CheckBox_確認申請書_建築物_別紙_他の許可認定等.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_許可_認定等
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第三面/許可_認定等/許可_認定等")
        End If

        If CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_他の特定工程工事終了予定年月日()
            AddReportPage(Report1, Rep, "//確認申請書_建築物/第三面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
        End If

        ' i is 1-based because the XPath position predicate [i] is 1-based, while the LINQ indexer
        ' below uses i - 1.
        For i As Integer = 1 To xdoc.<確認申請書_建築物>.<第四面>.<建築物別概要>.Count
            ' The checkboxes are tested inside the loop, so pages interleave per building:
            ' building 1's fourth face, then its floor-area annex, then building 2's fourth face,
            ' and so on.
            If CheckBox_確認申請書_建築物_第四面.Checked = True Then
                Dim Rep As New CALMETRO.Reports.確認申請書_建築物_第4面
                Dim rptname As String = "//確認申請書_建築物/第四面/建築物別概要[" + CStr(i) + "]"
                AddReportPage(Report1, Rep, rptname)
            End If

            If CheckBox_確認申請書_建築物_別紙_他の床面積.Checked = True Then
                ' The floor-area annex is added only for buildings with 16 or more floor rows; a
                ' building with 15 gets none.
                If xdoc.<確認申請書_建築物>.<第四面>.<建築物別概要>(i - 1).<床面積>.<階別>.<階>.Count() >= 16 Then
                    Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_床面積
                    Dim rptname As String = "//確認申請書_建築物/第四面/建築物別概要[" + CStr(i) + "]/床面積/階別/階"
                    AddReportPage(Report1, Rep, rptname)
                End If
            End If
        Next i


        If CheckBox_確認申請書_建築物_第五面.Checked = True Then

            ' One fifth-face report is built per fourth-face building. Each has its own temporary
            ' document whose single root is an empty DataSource element.
            For Each kenbutuKaisou As XElement In xdoc.<確認申請書_建築物>.<第四面>.<建築物別概要>
                Dim xdocKaisou As New XDocument(New XDeclaration("1.0", "utf-8", "yes"), <DataSource/>)

                Dim 棟の階 As New List(Of XElement)

                ' Fifth-face rows are tied to this building by matching 棟番号 against the building's
                ' 番号.
                For Each item In xdoc.<確認申請書_建築物>.<第五面>.<建築物の階別概要>
                    Dim 棟番号 As String = item.<棟番号>.Value
                    If 棟番号 = kenbutuKaisou.<番号>.Value Then
                        ' This finds the fourth-face floor with the same number and kind. The row
                        ' is kept only if that floor exists and its 統合 is "0", so floors merged
                        ' into an earlier one produce no row of their own.
                        Dim CurEle = From curKaisou In kenbutuKaisou.<床面積>.<階別>.<階>
                                     Where curKaisou.<番号>.Value = item.<番号>.Value AndAlso curKaisou.<階種別>.Value = item.<階種別>.Value
                                     Select curKaisou
                        If CurEle.FirstOrDefault IsNot Nothing AndAlso CurEle.FirstOrDefault.<統合>.Value = "0" Then

                            ' These are all floors of the same kind in this building, ordered by
                            ' CurrentRowNumber applied to their number, so the scan below walks
                            ' the floors in that order.
                            Dim EleList = From kariKaisou In kenbutuKaisou.<床面積>.<階別>.<階>
                                          Where kariKaisou.<階種別>.Value = item.<階種別>.Value
                                          Select kariKaisou Order By CurrentRowNumber(kariKaisou.<番号>.Value)


                            Dim kaiString As String = item.<階>.Value
                            For idx As Integer = 0 To EleList.Count - 1
                                If CommonTools.ValInt(EleList.ElementAtOrDefault(idx).<番号>.Value) > CommonTools.ValInt(item.<番号>.Value) Then
                                    ' The first higher-numbered floor that is not merged ends the
                                    ' range at once, leaving the label as the single floor.
                                    If EleList.ElementAtOrDefault(idx).<統合>.Value <> "1" Then Exit For
                                    Select Case item.<階種別>.Value
                                        Case "B", "M"
                                            kaiString = EleList.ElementAtOrDefault(idx).<階名>.Value + "　階　～　" + item.<階>.Value
                                        Case "F", "P"
                                            kaiString = item.<階>.Value + "　階　～　" + EleList.ElementAtOrDefault(idx).<階名>.Value
                                    End Select
                                    ' AndAlso binds tighter than OrElse, so the loop stops when
                                    ' the next floor exists with 統合 "0", or when there is no next
                                    ' floor.
                                    If EleList.ElementAtOrDefault(idx + 1) IsNot Nothing AndAlso _
                                       EleList.ElementAtOrDefault(idx + 1).<統合>.Value = "0" OrElse _
                                       EleList.ElementAtOrDefault(idx + 1) Is Nothing Then
                                        Exit For
                                    End If
                                End If
                            Next

                            ' This writes the label back into the element inside xdoc itself, so
                            ' the loaded tree keeps the merged text for the rest of this method.
                            item.<階>.Value = kaiString + "　階"

                            '追加処理
                            棟の階.Add(item)

                        End If
                    End If

                Next

                Dim sortedRows As New List(Of XElement)

                ' The order of kinds is fixed: M rows first, then B, then F, then P.
                For Each strID As String In New String() {"M", "B", "F", "P"}
                    Dim kaiShu As String = strID
                    ' The later OrderBy on 階別順 becomes the primary key. LINQ ordering is stable,
                    ' so rows with equal 階別順 keep this ordering by the 階 string.
                    Dim ASCKaiScore = From sel In 棟の階 Where sel.<階種別>.Value = kaiShu Order By sel.<階>.Value Select sel
                    If ASCKaiScore IsNot Nothing Then
                        If kaiShu = "P" OrElse kaiShu = "F" Then
                            ASCKaiScore = From kaiscore In ASCKaiScore Order By CInt(kaiscore.<階別順>.Value) Ascending
                        Else
                            ' M and B rows are printed with the largest 階別順 first, while F and P
                            ' rows use ascending order.
                            ASCKaiScore = From kaiscore In ASCKaiScore Order By CInt(kaiscore.<階別順>.Value) Descending
                        End If

                        For Each ASCScoreItem In ASCKaiScore
                            sortedRows.Add(ASCScoreItem)
                        Next
                    End If
                Next
                For Each ScoreItem In sortedRows
                    ' The only element of xdocKaisou is the DataSource root. Adding rows that
                    ' already have a parent in xdoc adds copies, so xdoc keeps its own rows.
                    xdocKaisou.Elements.LastOrDefault.Add(ScoreItem)
                Next

                ' A building with no kept rows gets no fifth-face page.
                If xdocKaisou.Elements().<建築物の階別概要>.Count > 0 Then

                    Dim tmpXMLFileName As String = AppSettings.GetTempPath
                    ' A GUID file name keeps each building's temporary file distinct within one
                    ' call.
                    tmpXMLFileName = System.IO.Path.Combine(tmpXMLFileName, Guid.NewGuid.ToString & ".xml")


                    xdocKaisou.Save(tmpXMLFileName)

                    Dim tmpReportDataSource As New GrapeCity.ActiveReports.Data.XMLDataSource
                    tmpReportDataSource.FileURL = tmpXMLFileName
                    ' Each 建築物の階別概要 row in the temporary file becomes one record of the fifth-face
                    ' report.
                    tmpReportDataSource.RecordsetPattern = "//建築物の階別概要"
                    Dim Rep As New CALMETRO.Reports.確認申請書_建築物_第5面
                    Rep.DataSource = tmpReportDataSource
                    Rep.Run()
                    Report1.Pages.AddRange(Rep.Document.Pages)
                    ' The temporary file is deleted only after Run has produced the pages that
                    ' were copied into Report1.
                    System.IO.File.Delete(tmpReportDataSource.FileURL)

                End If
            Next

        End If

        If CheckBox_確認申請書_建築物_第六面.Checked = True Then
            For i As Integer = 1 To xdoc.<確認申請書_建築物>.<第六面>.<建築物独立部分別概要>.Count
                Dim 対象棟番号 As String = xdoc.<確認申請書_建築物>.<第六面>.<建築物独立部分別概要>(i - 1).<棟番号>.Value
                ' The constructor flag is True when more than one independent-part row shares this
                ' row's 棟番号. For example, two rows with 棟番号 "1" both pass True, while a lone row
                ' for 棟番号 "2" passes False.
                Dim Rep As New CALMETRO.Reports.確認申請書_建築物_第6面(xdoc.<確認申請書_建築物>.<第六面>.<建築物独立部分別概要>.Where(Function(elem) elem.<棟番号>.Value = 対象棟番号).Count > 1)
                Dim rptname As String = "//確認申請書_建築物/第六面/建築物独立部分別概要[" + CStr(i) + "]"
                AddReportPage(Report1, Rep, rptname)
            Next
        End If


        If CheckBox_確認申請書_建築物_昇降機の概要.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_昇降機_第2面_昇降機の概要(1)
            AddReportPage(Report1, Rep, "//確認申請書_建築物/昇降機の概要リスト/昇降機の概要")
        End If


        If CheckBox_建築計画概要書_第一面.Checked = True Then
            ' The summary's first face takes the application date from the first face, but its
            ' rows come from the application's second face.
            Dim Rep As New CALMETRO.Reports.建築計画概要書_第1面(xdoc.<確認申請書_建築物>.<第一面>.<申請日>.Value)
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第二面")
        End If

        If CheckBox_建築計画概要書_別紙_他の建築主.Checked = True Then
            Dim Rep As New CALMETRO.Reports.建築計画概要書_別紙_他の建築主()
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第二面/その他の建築主/建築主")
        End If
        If CheckBox_建築計画概要書_別紙_その他の設計者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の設計者()
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第二面/その他の設計者/設計者")
        End If

        ' This block uses the same subreport thresholds and check flags as the Report1 annex, but
        ' sends its pages to Report2. Ticking both checkboxes builds the annex twice.
        If CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの()
            Dim xmltemp As GrapeCity.ActiveReports.Data.XMLDataSource
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第1項の表示をした者>.<構造-設計>.Count >= 2 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第1項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設計２第１
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第1項の表示をした者/構造-設計"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の2第1項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第3項の表示をした者>.<構造-法適合>.Count() >= 2 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の2第3項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設計２第３
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第3項の表示をした者/構造-法適合"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の2第3項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第1項の表示をした者>.<設備-設計>.Count() >= 4 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第1項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_設備設計３第１
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第1項の表示をした者/設備-設計"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の3第1項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If
            If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第3項の表示をした者>.<設備-法適合>.Count() >= 4 Then
                If xdoc.<確認申請書_建築物>.<第二面>.<構造設備設計一級建築士である旨の表示をした者>.<建築士法第20条の3第3項の表示をした者チェック>.Value = "1" Then
                    Dim Rep2 As New CALMETRO.Reports.確認申請書_建築物_別紙_設備設計３第３
                    xmltemp = GetDataSource()
                    xmltemp.RecordsetPattern = "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第3項の表示をした者/設備-法適合"
                    Rep2.DataSource = xmltemp
                    Rep.SubReport_建築士法第20条の3第3項の表示をした者.Report = Rep2
                    Rep2 = Nothing
                    xmltemp = Nothing
                End If
            End If

            Rep.Run()

            Report2.Pages.AddRange(Rep.Document.Pages)
        End If


        If CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者()
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第二面/その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者")
        End If
        If CheckBox_建築計画概要書_別紙_その他の工事監理者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の工事監理者()
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第二面/その他の工事監理者/工事監理者")
        End If
        If CheckBox_建築計画概要書_別紙_他の工事施工者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_他の工事施工者()
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第二面/その他の工事施工者/工事施工者")
        End If

        If CheckBox_建築計画概要書_第二面.Checked = True Then
            Dim Rep As New CALMETRO.Reports.建築計画概要書_第2面
            ' The summary's second face is filled from the application's third-face data.
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第三面")
        End If

        If CheckBox_建築計画概要書_別紙_他の許可認定等.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_許可_認定等
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第三面/許可_認定等/許可_認定等")
        End If

        If CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Checked = True Then
            Dim Rep As New CALMETRO.Reports.確認申請書_建築物_別紙_他の特定工程工事終了予定年月日()
            AddReportPage(Report2, Rep, "//確認申請書_建築物/第三面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
        End If


        If CheckBox_建築計画概要書_第三面.Checked = True Then

            Dim Rep As New CALMETRO.Reports.建築計画概要書_第3面

            Dim fs1 As System.IO.FileStream = Nothing
            Dim fs2 As System.IO.FileStream = Nothing
            ' The streams stay open until AddReportPage has finished, because an image created
            ' with Image.FromStream reads from its stream for as long as the image is used.
            Try
            Dim Filename1 As String = xdoc.<建築計画概要書>.<見取図_配置図>.<付近見取図>.<ファイル名>.Value
            ' File.Exists returns False for an empty or missing file name, so an absent drawing
            ' leaves the picture control empty.
            If System.IO.File.Exists(Filename1) Then
                ' FileShare.Delete lets the file be deleted by others while this read-only stream
                ' is still open.
                fs1 = New System.IO.FileStream(Filename1, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                Rep.Picture_付近見取図.Image = System.Drawing.Image.FromStream(fs1)
                ' When CheckReportImageSize returns True the image is clipped; otherwise it is
                ' zoomed to the control.
                Rep.Picture_付近見取図.SizeMode = If(CommonTools.CheckReportImageSize(Rep.Picture_付近見取図.Image), GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)

            End If
            Dim Filename2 As String = xdoc.<建築計画概要書>.<見取図_配置図>.<配置図>.<ファイル名>.Value
            If System.IO.File.Exists(Filename2) Then
                fs2 = New System.IO.FileStream(Filename2, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Delete)
                Rep.Picture_配置図.Image = System.Drawing.Image.FromStream(fs2)
                Rep.Picture_配置図.SizeMode = If(CommonTools.CheckReportImageSize(Rep.Picture_配置図.Image), GrapeCity.ActiveReports.SectionReportModel.SizeModes.Clip, GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom)

            End If
            AddReportPage(Report2, Rep, "//建築計画概要書/見取図_配置図")

            Finally
            ' The Finally block closes whichever streams were opened, even if loading an image or
            ' adding the page throws.
            If Not fs1 Is Nothing Then
                fs1.Close()
            End If

            If Not fs2 Is Nothing Then
                fs2.Close()
            End If
            End Try

        End If

        ' The power of attorney forms are the only pages that go to Report3.
        If CheckBox_委任状.Checked = True Then
            Dim Rep As New CALMETRO.Reports.委任状
            AddReportPage(Report3, Rep, "//委任状")
        End If

        If CheckBox_委任状_別紙_その他の委任者.Checked = True Then
            Dim Rep As New CALMETRO.Reports.委任状_別紙_委任者
            AddReportPage(Report3, Rep, "//委任状/その他の委任者/委任者")
        End If

        ' All three documents are built whether or not their type is selected. Only the types
        ' returned by GetSelectedTypes add entries, in their returned order.
        Dim result = New List(Of 印刷ダイアログ.ReportObject)
        For Each printType In GetSelectedTypes()
            Select Case printType
                ' The confirmation and plan-change types both receive the same Report1 instance.
                Case 申請書出力種別.確認申請書, 申請書出力種別.計画変更確認申請書
                    result.Add(New 印刷ダイアログ.ReportObject(printType, Report1))
                Case 申請書出力種別.建築計画概要書
                    result.Add(New 印刷ダイアログ.ReportObject(printType, Report2))
                Case 申請書出力種別.委任状
                    result.Add(New 印刷ダイアログ.ReportObject(printType, Report3))
                ' The interim and completion inspection types add no entry, so selecting only
                ' those returns an empty list.
                Case 申請書出力種別.中間検査申請書
                Case 申請書出力種別.完了検査申請書
            End Select
        Next

        Return result

    End Function

End Class
