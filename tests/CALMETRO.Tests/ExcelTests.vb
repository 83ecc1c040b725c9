' Tests of the two Excel jobs through ExcelLibrary as the program calls it (Excel stand-in in stubs/Excel,
' real cells by NPOI): reading an old tool's workbook, and writing the 建築工事届 workbook.
Imports System.Reflection
Imports NPOI.SS.UserModel
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel

Public Class ExcelTests
    Private ReadOnly _dir As String

    Public Sub New()
        TestAppData.Use()
        _dir = TestAppData.NewFolder()
    End Sub

    Private Shared Sub Put(sheet As ISheet, row As Integer, col As Integer, value As String)
        Dim r = If(sheet.GetRow(row - 1), sheet.CreateRow(row - 1))
        r.CreateCell(col - 1).SetCellValue(value)
    End Sub

    Private Shared Function NewBuildingApplication() As Entity.申請書_確認申請書_建築物
        Dim app As New Entity.申請書_確認申請書_建築物
        app.基本情報.区分 = 1 : app.基本情報.申請区分 = 1 : app.基本情報.申請書種別 = 1
        Return app
    End Function

    ''' <summary>Enters the file on the EXCEL読込 tab and clicks its button, as the user does.</summary>
    Private Shared Function ClickExcelRead(dialog As 申請書データ読込ダイアログ, file As String) As List(Of String)
        dialog.TextBox_EXCEL読込.Text = file
        Return TestAppData.RunClosingMessages(Sub() TestAppData.Click(dialog, "TakingButton_EXCEL読込_Click"))
    End Function

    ''' <summary>An old tool's workbook with an applicant and a building is read into the open application (EXCEL読込 tab).</summary>
    <Fact>
    Public Sub OldToolWorkbookIsReadIntoTheOpenApplication()
        Dim book As New HSSFWorkbook()
        Dim owner = book.CreateSheet("建築主等の概要")
        Put(owner, 4, 1, "KE") : Put(owner, 9, 3, "山田太郎") : Put(owner, 10, 3, "060-0001")
        Dim site = book.CreateSheet("建築物及びその敷地に関する事項")
        Put(site, 2, 1, "SV08") : Put(site, 5, 3, "A棟") : Put(site, 6, 3, "■") : Put(site, 7, 3, "3")
        Dim file = Path.Combine(_dir, "old.xls")
        Using fs As New FileStream(file, FileMode.Create) : book.Write(fs) : End Using
        Dim app = NewBuildingApplication()
        Dim dialog As New 申請書データ読込ダイアログ(app)

        Assert.Empty(ClickExcelRead(dialog, file))

        Assert.True(dialog.ChangeInfo)
        Assert.Equal("山田太郎", app.確認申請書_建築物.第二面.建築主.氏名)
        Assert.Equal("060-0001", app.確認申請書_建築物.第二面.建築主.郵便番号)
        Dim building = Assert.Single(app.確認申請書_建築物.第四面)
        Assert.Equal("A棟", building.棟名)
        Assert.True(building.工事種別.新築)
        Assert.Equal(3, building.階数.地階を除く階数)
    End Sub

    ''' <summary>A workbook without the old tool's sheets gives the code's message and changes nothing.</summary>
    <Fact>
    Public Sub WorkbookWithoutTheExpectedSheetGivesTheMessage()
        Dim book As New XSSFWorkbook()
        book.CreateSheet("Sheet1")
        Dim file = Path.Combine(_dir, "other.xlsx")
        Using fs As New FileStream(file, FileMode.Create) : book.Write(fs) : End Using
        Dim app = NewBuildingApplication()
        Dim dialog As New 申請書データ読込ダイアログ(app)

        Dim message = Assert.Single(ClickExcelRead(dialog, file))

        Assert.Contains("旧作成プログラムEXCELファイルから出力したファイルであるか確認してください。", message)
        Assert.False(dialog.ChangeInfo)
    End Sub

    ''' <summary>With more than 15 buildings, the 建築工事届 workbook puts the extra ones on its 追加記入欄 sheet.</summary>
    <Fact>
    Public Sub ConstructionNoticeWritesExtraBuildingsOnTheExtraSheet()
        Dim buildings = Enumerable.Range(1, 17).Select(Function(i) <建築物別概要><番号><%= i %></番号><床面積><合計><申請部分><%= 100 + i %></申請部分></合計></床面積></建築物別概要>)
        Dim xml = <申請書><確認申請書_建築物>
                      <第二面><建築主><氏名>山田太郎</氏名></建築主><工事施工者><未定フラグ>0</未定フラグ></工事施工者></第二面>
                      <第四面><%= buildings %></第四面>
                  </確認申請書_建築物></申請書>
        Dim xmlPath = Path.Combine(_dir, "app.xml")
        xml.Save(xmlPath)
        Dim dialog As New 印刷ダイアログ_確認申請書_建築物(GlobalConst.申請書作成種別.電子申請書等作成, xmlPath)
        Dim output = GetType(印刷ダイアログ_確認申請書_建築物).GetMethod("Output_建築工事届", BindingFlags.NonPublic Or BindingFlags.Instance)

        Assert.Empty(TestAppData.RunClosingMessages(Sub() output.Invoke(dialog, {_dir})))

        Dim written = Directory.GetFiles(_dir, "*.xlsx").Single()
        Dim book = WorkbookFactory.Create(written)
        Dim main = book.GetSheet("建築工事届（別記第40号様式）")
        Dim extra = book.GetSheet("追加記入欄")
        Assert.Equal("山田太郎", main.GetRow(15).GetCell(8).StringCellValue)          ' I16
        Assert.Equal(1.0, main.GetRow(83).GetCell(9).NumericCellValue)               ' J84: building 1
        Assert.Equal(4.0, extra.GetRow(9).GetCell(9).NumericCellValue)               ' J10: building 4
        Assert.Equal(104.0, extra.GetRow(17).GetCell(10).NumericCellValue)           ' K18: its floor area
        Assert.Equal(15.0, extra.GetRow(9).GetCell(183).NumericCellValue)            ' GB10: building 15, the last slot
    End Sub
End Class
