' Tests of the report classes: each run as the program runs it, on an application XML made from
' Templates/*.xml, with the text read back from its pages (ActiveReports stand-in in stubs/).
Imports System.Xml.XPath
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document.Section
Imports CALMETRO.Reports

Public Class ReportTests
    Private ReadOnly _dir As String

    Public Sub New()
        TestAppData.Use()
        _dir = TestAppData.NewFolder()
    End Sub

    ''' <summary>Saves the named template, edited, as the application file the reports read.</summary>
    Private Function NewApplication(template As String, edit As Action(Of XElement)) As String
        Dim xml = XElement.Load(Path.Combine(AppSettings.GetTemplatePath(), template & ".xml"))
        edit(xml)
        Dim file = Path.Combine(_dir, template & ".xml")
        xml.Save(file)
        Return file
    End Function

    ''' <summary>Replaces the one row of a template list with rows of the given names.</summary>
    Private Shared Sub SetRows(xml As XElement, list As String, ParamArray names As String())
        Dim parent = xml.XPathSelectElement(list)
        Dim row = parent.Elements().First()
        parent.RemoveNodes()
        For Each name In names
            Dim copy As New XElement(row)
            copy.Element("氏名").Value = name
            parent.Add(copy)
        Next
    End Sub

    ''' <summary>Runs a report on the file as the application pages and print dialogs do.</summary>
    Private Shared Function Run(report As SectionReport, file As String, xpath As String) As List(Of Page)
        report.DataSource = New XMLDataSource(file, xpath)
        report.Run()
        Return report.Document.Pages
    End Function

    Private Shared Function Texts(page As Page) As String()
        Return page.Items.Where(Function(i) Not String.IsNullOrWhiteSpace(i.Text)).Select(Function(i) i.Text.Trim()).ToArray()
    End Function

    Private Shared Function NewReport(name As String) As SectionReport
        Select Case name
            Case "建築計画概要書_第1面" : Return New 建築計画概要書_第1面("20240301")
            Case "築造計画概要書_第1面" : Return New 築造計画概要書_第1面(GlobalConst.区分.工作物, "20240301")
        End Select
        Return CType(Activator.CreateInstance(GetType(委任状).Assembly.GetType("CALMETRO.Reports." & name, True)), SectionReport)
    End Function

    ''' <summary>Each report family prints the application's value on its page.</summary>
    <Theory>
    <InlineData("確認申請書_建築物", "確認申請書_建築物_第4面", "//確認申請書_建築物/第四面/建築物別概要[1]", "確認申請書_建築物/第四面/建築物別概要/床面積/合計/申請部分", "123.45", 2)>
    <InlineData("確認申請書_昇降機", "確認申請書_昇降機_第2面", "//確認申請書_昇降機/第二面", "確認申請書_昇降機/第二面/設置者/氏名", "昇降 一郎", 1)>
    <InlineData("確認申請書_昇降機以外の建築設備", "確認申請書_昇降機以外の建築設備_第2面", "//確認申請書_昇降機以外の建築設備/第二面", "確認申請書_昇降機以外の建築設備/第二面/設置者/氏名", "設備 二郎", 1)>
    <InlineData("確認申請書_工作物", "確認申請書_工作物_第1面", "//確認申請書_工作物/第一面", "確認申請書_工作物/第一面/申請者/氏名", "申請 三郎", 1)>
    <InlineData("確認申請書_工作物2", "確認申請書_工作物2_第2面", "//確認申請書_工作物2/第二面", "確認申請書_工作物2/第二面/築造主/氏名", "築造 四郎", 1)>
    <InlineData("確認申請書_建築物", "建築計画概要書_第1面", "//確認申請書_建築物/第二面", "確認申請書_建築物/第二面/建築主/氏名", "建築 五郎", 1)>
    <InlineData("確認申請書_工作物", "築造計画概要書_第1面", "//確認申請書_工作物/第二面", "確認申請書_工作物/第二面/築造主/氏名", "築造 六郎", 1)>
    <InlineData("確認申請書_建築物", "委任状", "//委任状", "委任状/委任者/氏名", "委任 七郎", 1)>
    <InlineData("仮使用認定申請書", "仮使用認定申請書_第2面", "//仮使用認定申請書/第二面", "仮使用認定申請書/第二面/建築主_設置者又は築造主/氏名", "仮使 八郎", 1)>
    <InlineData("確認申請書_建築物", "建築工事届_第1面", "//建築工事届/第一面", "建築工事届/第一面/建築主/氏名", "届出 九郎", 1)>
    Public Sub ReportPrintsTheApplicationOnItsPage(template As String, report As String, xpath As String, element As String, value As String, page As Integer)
        Dim file = NewApplication(template, Sub(x) x.XPathSelectElement(element).Value = value)

        Dim pages = Run(NewReport(report), file, xpath)

        Assert.Contains(Texts(pages(page - 1)), Function(t) t.Contains(value))
    End Sub

    ''' <summary>The other-designers annex starts after the three designers that 第二面 prints.</summary>
    <Fact>
    Public Sub AnnexSkipsTheRowsTheMainSheetPrints()
        Dim file = NewApplication("確認申請書_建築物", Sub(x) SetRows(x, "確認申請書_建築物/第二面/その他の設計者", "設計一郎", "設計二郎", "設計三郎", "設計四郎"))

        Dim pages = Run(New 確認申請書_建築物_別紙_その他の設計者, file, "//確認申請書_建築物/第二面/その他の設計者/設計者")

        Dim all = pages.SelectMany(Function(p) Texts(p)).ToArray()
        Assert.Contains("設計四郎", all)
        Assert.DoesNotContain(all, Function(t) t.Contains("設計一郎") OrElse t.Contains("設計二郎") OrElse t.Contains("設計三郎"))
    End Sub

    ''' <summary>第二面 of 工作物 is one tall Detail: what lies below its PageBreak starts page two.</summary>
    <Fact>
    Public Sub TallDetailSplitsAtItsPageBreak()
        Dim file = NewApplication("確認申請書_工作物", Sub(x)
                                                      x.XPathSelectElement("確認申請書_工作物/第二面/築造主/氏名").Value = "築造 太郎"
                                                      x.XPathSelectElement("確認申請書_工作物/第二面/工事施工者/氏名").Value = "施工 花子"
                                                  End Sub)

        Dim pages = Run(New 確認申請書_工作物_第2面, file, "//確認申請書_工作物/第二面")

        Assert.Equal(2, pages.Count)
        Assert.Contains(Texts(pages(0)), Function(t) t.Contains("築造 太郎"))
        Dim builder = Assert.Single(pages(1).Items, Function(i) i.Text IsNot Nothing AndAlso i.Text.Contains("施工 花子"))
        Assert.True(builder.Y < 1.0F, "at the top of page two, not where the page bottom would cut")
    End Sub

    ''' <summary>The structural architects' rows, run as a SubReport, print on the page of the sheet that holds it.</summary>
    <Fact>
    Public Sub SubReportRowsLandOnTheParentPage()
        Dim list = "確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第1項の表示をした者"
        Dim file = NewApplication("確認申請書_建築物", Sub(x) SetRows(x, list, "構造一郎", "構造二郎", "構造三郎"))
        Dim sheet As New 確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの
        sheet.SubReport_建築士法第20条の2第1項の表示をした者.Report = New 確認申請書_建築物_別紙_構造設計２第１ With {.DataSource = New XMLDataSource(file, "//" & list & "/構造-設計")}

        sheet.Run()

        Dim page = Assert.Single(sheet.Document.Pages)
        Assert.Contains("構造二郎", Texts(page))
        Assert.Contains("構造三郎", Texts(page))
    End Sub

    ''' <summary>The floor-area annex prints the building's saved totals with thousands separators and three decimals.</summary>
    <Fact>
    Public Sub FloorAreaAnnexFormatsTheSavedTotals()
        Dim file = NewApplication("確認申請書_建築物", Sub(x) x.XPathSelectElement("確認申請書_建築物/第四面/建築物別概要/床面積/合計/申請部分").Value = "1234.5")

        Dim pages = Run(New 確認申請書_建築物_別紙_床面積, file, "//確認申請書_建築物/第四面/建築物別概要[1]/床面積/階別/階")

        Assert.Contains("1,234.500  ㎡", Texts(pages(0)))
    End Sub
End Class
