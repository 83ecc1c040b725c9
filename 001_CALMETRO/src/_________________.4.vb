' Fills the Excel template for the construction-work notification from the building confirmation
' application XML, then saves the workbook to a chosen folder. Output_建築工事届 first checks that
' Excel can be used, then loads the XML from _xmlPath and opens the template. It then writes each
' value with CellWrite to a named sheet and finally closes the workbook under the name from
' Get建築工事届FileName. Missing XML elements become empty strings, and hyphenated numbers are written
' only when they split into the expected number of parts. Per-building summaries go into a fixed
' table of 15 cell sets: the first three on the main sheet, the rest on 追加記入欄.
Imports System.IO
Imports System.Xml.XPath

Partial Public Class 印刷ダイアログ_確認申請書_建築物
    Inherits 印刷ダイアログ

#Region "建築工事届"

    ''' <summary>
    ''' Builds the notification workbook in outputPath; every problem is reported in a message box,
    ''' and nothing is raised to the caller except errors thrown before the final save.
    ''' </summary>
    Protected Sub Output_建築工事届(ByVal outputPath As String)
        Const Caption As String = "建築工事届出力"
        Dim xlp = New ExcelLibrary()

        ' Returns before the XML is read or the template opened, so nothing is written when Excel
        ' is unavailable.
        If Not ExcelLibrary.CanUseExcel Then
            MessageBox.Show("Microsoft Excelがインストールされていません。" _
                            , Caption _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim doc As XDocument = XDocument.Load(Me._xmlPath)

        ' The template is opened before any CellWrite call; every write below targets this
        ' workbook until ExcelCloseAs ends it.
        xlp.ExcelOpen(Path.Combine(AppSettings.GetTemplatePath, "建築工事届.xltx"))
        Const sheetName As String = "建築工事届（別記第40号様式）"

        '********************************************
        ' 第三面
        '********************************************
        '{地名地番}都道府県
        Dim chimeiTodouhuken As String = If(doc.<申請書>.<確認申請書_建築物>.<第三面>.<地名地番>.<都道府県>.Value, String.Empty)
        ' The same prefecture value is written again to J72 further down.
        xlp.CellWrite(sheetName, "A12", chimeiTodouhuken)


        '********************************************
        ' 第二面 - 建築主
        '********************************************
        '建築主
        Dim kenchikushuName As String = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<会社名>.Value, String.Empty)
        ' The I16 cell below receives the 会社名 value first, then the 氏名 value, joined by a
        ' full-width space; Trim removes the space when one of the two is empty.
        Dim kenchikushuKaisha As String = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<氏名>.Value, String.Empty)
        Dim kenchikushuPost As String = doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<郵便番号>.Value
        ' The Nothing check is needed because Split below would fail on a missing element.
        If kenchikushuPost Is Nothing Then kenchikushuPost = String.Empty
        '都道府県
        Dim kenchikushuTodouHuken = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<住所_都道府県>.Value, String.Empty)
        '住所
        Dim kenchikushuJyusyo As String = If(If(kenchikushuTodouHuken = "海外", String.Empty, kenchikushuTodouHuken) _
                               & doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<住所_市区郡>.Value _
                               & doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<住所_区町村>.Value _
                               & doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<住所_番地>.Value _
                               , String.Empty)
        Dim kenchikushuTel As String = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<建築主>.<電話番号>.Value, String.Empty)
        xlp.CellWrite(sheetName, "I16", (kenchikushuName _
                                         & "　" _
                                         & kenchikushuKaisha).Trim)
        ' A postal code such as "123-4567" splits into two parts for I17 and O17; a value without
        ' exactly one hyphen, including an empty one, writes nothing.
        Dim postSplit = kenchikushuPost.Split("-"c)
        If postSplit.Length = 2 Then
            xlp.CellWrite(sheetName, "I17", postSplit(0))
            xlp.CellWrite(sheetName, "O17", postSplit(1))
        End If
        xlp.CellWrite(sheetName, "I18", kenchikushuJyusyo)
        ' A number such as "03-1234-5678" gives three parts for I19, O19 and U19; any other count
        ' of hyphens leaves all three cells blank.
        Dim telSplit = kenchikushuTel.Split("-"c)
        If telSplit.Length = 3 Then
            xlp.CellWrite(sheetName, "I19", telSplit(0))
            xlp.CellWrite(sheetName, "O19", telSplit(1))
            xlp.CellWrite(sheetName, "U19", telSplit(2))
        End If

        '********************************************
        ' 第二面 - 工事施工者 / 設計者
        '********************************************
        Dim sekkeishaName As String
        Dim sekkeishaJimusyoName As String
        Dim sekkeishaPost As String
        Dim sekkeishaJyusyo As String
        Dim sekkeishaTel As String

        ' 工事施工者が未定の場合、設計者を出力。
        If doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<未定フラグ>.Value = "1" Then
            '設計者
            sekkeishaName = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<氏名>.Value, String.Empty)
            sekkeishaJimusyoName = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<建築士事務所名_事務所名>.Value, String.Empty)
            sekkeishaPost = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<郵便番号>.Value, String.Empty)
            '設計事務所所在地
            Dim sekkeishajimusyoTodouhuken = doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<所在地_都道府県>.Value
            ' Unlike the applicant's address, the prefecture is kept as is here, with no "海外"
            ' check.
            sekkeishaJyusyo = If(sekkeishajimusyoTodouhuken _
                                & doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<所在地_市区郡>.Value _
                                & doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<所在地_区町村>.Value _
                                & doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<所在地_番地>.Value _
                               , String.Empty)
            sekkeishaTel = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<設計者>.<電話番号>.Value, String.Empty)
        Else
            '工事施工者
            sekkeishaName = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<氏名>.Value, String.Empty)
            sekkeishaJimusyoName = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<営業所名_営業所名>.Value, String.Empty)
            sekkeishaPost = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<郵便番号>.Value, String.Empty)
            '営業所所在地
            Dim sekkeishajimusyoTodouhuken = doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<所在地_都道府県>.Value
            sekkeishaJyusyo = If(sekkeishajimusyoTodouhuken _
                                & doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<所在地_市区郡>.Value _
                                & doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<所在地_区町村>.Value _
                                & doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<所在地_番地>.Value _
                               , String.Empty)
            sekkeishaTel = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事施工者>.<電話番号>.Value, String.Empty)
        End If

        ' Both branches assign all five variables, so the writes below see the same layout
        ' whichever party was chosen.
        xlp.CellWrite(sheetName, "I22", sekkeishaName)
        xlp.CellWrite(sheetName, "P23", sekkeishaJimusyoName)

        ' Same splitting rule as the applicant: two parts for the postal code, three for the phone
        ' number, otherwise the cells stay empty.
        Dim sekkeishaPostSplit = sekkeishaPost.Split("-"c)
        If sekkeishaPostSplit.Length = 2 Then
            xlp.CellWrite(sheetName, "I24", sekkeishaPostSplit(0))
            xlp.CellWrite(sheetName, "O24", sekkeishaPostSplit(1))
        End If

        xlp.CellWrite(sheetName, "I25", sekkeishaJyusyo)

        Dim sekkeishaTelSplit = sekkeishaTel.Split("-"c)
        If sekkeishaTelSplit.Length = 3 Then
            xlp.CellWrite(sheetName, "I26", sekkeishaTelSplit(0))
            xlp.CellWrite(sheetName, "O26", sekkeishaTelSplit(1))
            xlp.CellWrite(sheetName, "U26", sekkeishaTelSplit(2))
        End If

        '********************************************
        ' 第二面 - 工事監理者
        '********************************************
        Dim kanntokushaName = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<氏名>.Value, String.Empty)
        Dim kanntokushaKaisha = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<建築士事務所名_事務所名>.Value, String.Empty)
        ' Kept as a possible Nothing until the next line, because Split needs a non-null string.
        Dim kanntokushaPost As String = doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<郵便番号>.Value
        If kanntokushaPost Is Nothing Then kanntokushaPost = String.Empty
        Dim kanntokushaJyusyo As String = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<所在地_都道府県>.Value _
                                           & doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<所在地_市区郡>.Value _
                                           & doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<所在地_区町村>.Value _
                                           & doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<所在地_番地>.Value _
                               , String.Empty)
        Dim kanntokushaTel = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<工事監理者>.<電話番号>.Value, String.Empty)
        xlp.CellWrite(sheetName, "I31", kanntokushaName)
        xlp.CellWrite(sheetName, "P32", kanntokushaKaisha)
        ' Supervisor postal code and phone follow the same part-count rules as the parties above.
        Dim kanntokushaPostSplit = kanntokushaPost.Split("-"c)
        If kanntokushaPostSplit.Length = 2 Then
            xlp.CellWrite(sheetName, "I33", kanntokushaPostSplit(0))
            xlp.CellWrite(sheetName, "O33", kanntokushaPostSplit(1))
        End If
        xlp.CellWrite(sheetName, "I34", kanntokushaJyusyo)
        Dim kanntokushaTelSplit = kanntokushaTel.Split("-"c)
        If kanntokushaTelSplit.Length = 3 Then
            xlp.CellWrite(sheetName, "I35", kanntokushaTelSplit(0))
            xlp.CellWrite(sheetName, "O35", kanntokushaTelSplit(1))
            xlp.CellWrite(sheetName, "U35", kanntokushaTelSplit(2))
        End If


        ' A fixed text is written to Q38 only when the CapsNet setting is off.
        If Not AppSettings.GetCapsNetEnabled Then
            xlp.CellWrite(sheetName, "Q38", "FENLANIX-")
        End If

        ' The organization and representative from the user configuration are joined with a
        ' full-width space, as for the applicant name.
        xlp.CellWrite(sheetName, "L40", AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative)

        Dim tmpdate As DateTime
        ' Dates are expected as eight digits in yyyyMMdd; a missing or malformed value leaves the
        ' year, month and day cells blank. The parts are written as plain integers, so month 3
        ' becomes "3", not "03".
        If CommonTools.DateTryParseExact(doc.<申請書>.<確認申請書_建築物>.<第三面>.<工事着手予定年月日>.Value _
                                         , "yyyyMMdd" _
                                         , tmpdate) Then
            xlp.CellWrite(sheetName, "L60", tmpdate.Year.ToString)
            xlp.CellWrite(sheetName, "Q60", tmpdate.Month.ToString)
            xlp.CellWrite(sheetName, "U60", tmpdate.Day.ToString)
        End If

        ' tmpdate is reused; it is only read when this parse succeeds, so a leftover value from
        ' the start date is never written.
        If CommonTools.DateTryParseExact(doc.<申請書>.<確認申請書_建築物>.<第三面>.<工事完了予定年月日>.Value _
                                         , "yyyyMMdd" _
                                         , tmpdate) Then
            xlp.CellWrite(sheetName, "L61", tmpdate.Year.ToString)
            xlp.CellWrite(sheetName, "Q61", tmpdate.Month.ToString)
            xlp.CellWrite(sheetName, "U61", tmpdate.Day.ToString)
        End If


        '届出をする建築物の敷地は、すべて下に記入した建築物の敷地内に包括しているものであり、かつ、当該記入した建築物以外にこの届出に係る建築物の敷地はありません。
        xlp.CellWrite(sheetName, "J72", chimeiTodouhuken)

        '■都市計画区域の内外の別等
        Dim isCityPlanningArea As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<都市計画区域の内外の別等>.<都市計画区域区分>.<市街化区域>.Value
        Dim isNonCityPlanningArea As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<都市計画区域の内外の別等>.<都市計画区域区分>.<市街化調整区域>.Value
        Dim isOutsideOfTheCityPlanning As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<都市計画区域の内外の別等>.<都市計画区域区分>.<区域区分非設定>.Value
        Dim isQuasiCityPlanning As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<都市計画区域の内外の別等>.<準都市計画区域内>.Value
        Dim isOutsideOfTheQuasiCityPlanning As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<都市計画区域の内外の別等>.<都市計画区域及び準都市計画区域外>.Value

        ' Each area flag is checked on its own and writes "TRUE" only for "1", so several boxes
        ' can be set, or none.
        If isCityPlanningArea = "1" Then
            xlp.CellWrite(sheetName, "AN73", "TRUE")
        End If
        If isNonCityPlanningArea = "1" Then
            xlp.CellWrite(sheetName, "AO73", "TRUE")
        End If
        If isOutsideOfTheCityPlanning = "1" Then
            xlp.CellWrite(sheetName, "AN74", "TRUE")
        End If
        If isQuasiCityPlanning = "1" Then
            xlp.CellWrite(sheetName, "AO74", "TRUE")
        End If
        If isOutsideOfTheQuasiCityPlanning = "1" Then
            xlp.CellWrite(sheetName, "AN75", "TRUE")
        End If
        Dim isBuildingNew As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<工事種別>.<新築>.Value
        Dim isBuildingExtend As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<工事種別>.<増築>.Value
        Dim isBuildingRebuilding As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<工事種別>.<改築>.Value
        Dim isBuildingMove As String = doc.<申請書>.<確認申請書_建築物>.<第三面>.<工事種別>.<移転>.Value

        ' The work-type flags follow the same rule: each "1" sets its own box independently.
        If isBuildingNew = "1" Then
            xlp.CellWrite(sheetName, "AN78", "TRUE")
        End If
        If isBuildingExtend = "1" Then
            xlp.CellWrite(sheetName, "AO78", "TRUE")
        End If
        If isBuildingRebuilding = "1" Then
            xlp.CellWrite(sheetName, "AP78", "TRUE")
        End If
        If isBuildingMove = "1" Then
            xlp.CellWrite(sheetName, "AQ78", "TRUE")
        End If

        ' Site area is written only for new construction; a value that is not a decimal is skipped
        ' silently.
        If isBuildingNew = "1" Then
            Dim siteArea As String = If(doc.<申請書>.<確認申請書_建築物>.<第三面>.<敷地面積>.<敷地面積の合計1>.Value, String.Empty)
            Dim siteAreaDecimal As Decimal
            If Not String.IsNullOrEmpty(siteArea) Then
                If Decimal.TryParse(siteArea, siteAreaDecimal) Then
                    ' Rounded half away from zero to a whole number: 123.5 gives "124" and 123.49
                    ' gives "123".
                    xlp.CellWrite(sheetName, "R109", Math.Round(siteAreaDecimal, MidpointRounding.AwayFromZero).ToString)
                End If
            End If
        End If
        ' 40_建築物別概要 工事部分の床面積 1~3～ 
        ' 40_建築物別概要 新築工事の場合における地上の階数 1~3～ 
        ' 40_建築物別概要 新築工事の場合における地下の階数 1~3～ 
        Dim buildingName As String = If(doc.<申請書>.<確認申請書_建築物>.<第二面>.<備考>.<建築物の名称又は工事名>.Value, String.Empty)
        Dim count As Integer = 0
        ' Holds one cell set per building slot, in filling order. Each entry gives the cells for
        ' the number, floor area, and floors above and below ground. Entries 0 to 2 address the
        ' main sheet (rows 84 to 106), and entries 3 to 14 address 追加記入欄 (rows 10 to 32).
        Dim addressList As New List(Of 建築物別概要_Address)
        addressList.Add(New 建築物別概要_Address("J84", "K92", "K104", "M106"))
        addressList.Add(New 建築物別概要_Address("S84", "T92", "T104", "V106"))
        addressList.Add(New 建築物別概要_Address("AB84", "AC92", "AC104", "AE106"))
        addressList.Add(New 建築物別概要_Address("J10", "K18", "K30", "M32"))
        addressList.Add(New 建築物別概要_Address("S10", "T18", "T30", "V32"))
        addressList.Add(New 建築物別概要_Address("AB10", "AC18", "AC30", "AE32"))
        addressList.Add(New 建築物別概要_Address("BJ10", "BK18", "BK30", "BM32"))
        addressList.Add(New 建築物別概要_Address("BS10", "BT18", "BT30", "BV32"))
        addressList.Add(New 建築物別概要_Address("CB10", "CC18", "CC30", "CE32"))
        addressList.Add(New 建築物別概要_Address("DJ10", "DK18", "DK30", "DM32"))
        addressList.Add(New 建築物別概要_Address("DS10", "DT18", "DT30", "DV32"))
        addressList.Add(New 建築物別概要_Address("EB10", "EC18", "EC30", "EE32"))
        addressList.Add(New 建築物別概要_Address("FJ10", "FK18", "FK30", "FM32"))
        addressList.Add(New 建築物別概要_Address("FS10", "FT18", "FT30", "FV32"))
        addressList.Add(New 建築物別概要_Address("GB10", "GC18", "GC30", "GE32"))
        ' Buildings are taken in document order; the loop index count picks both the target sheet
        ' and the cell set.
        For Each address In doc.XPathSelectElements("申請書/確認申請書_建築物/第四面/建築物別概要")
            Dim number = If(address.<番号>.Value, String.Empty)
            Dim floorArea = If(address.<床面積>.<合計>.<申請部分>.Value, String.Empty)
            Dim construction As String = address.<工事種別>.<新築>.Value
            Dim floorAbovegroud As String = If(address.<階数>.<地階を除く階数>.Value, String.Empty)
            Dim floorUnderground As String = If(address.<階数>.<地階の階数>.Value, String.Empty)
            ' count 0 to 2 writes to the main sheet, and count 3 and above writes to 追加記入欄,
            ' matching the address table layout.
            Dim sheet = If(count > 2, "追加記入欄", sheetName)

            xlp.CellWrite(sheet, addressList(count).番号, number)
            If count = 0 Then
                ' The building or work name is written once, next to the first building only.
                xlp.CellWrite(sheet, "J85", buildingName)
            End If

            Dim floorAreaDecimal As Decimal
            If Not String.IsNullOrEmpty(floorArea) Then
                ' Floor area uses the same parse-and-round rule as the site area.
                If Decimal.TryParse(floorArea, floorAreaDecimal) Then
                    xlp.CellWrite(sheet, addressList(count).工事部分の床面積の合計, Math.Round(floorAreaDecimal, MidpointRounding.AwayFromZero).ToString)
                End If
            End If
            ' Floor counts are written only when this building's own new-construction flag is "1",
            ' independent of the document-level work type.
            If construction = "1" Then
                xlp.CellWrite(sheet, addressList(count).新築工事の場合における地上の階数, floorAbovegroud)
                xlp.CellWrite(sheet, addressList(count).新築工事の場合における地下の階数, floorUnderground)
            End If
            count += 1
            ' Stops after the 15th building so addressList is never indexed past its end; any
            ' further buildings are not printed.
            If count > (addressList.Count - 1) Then
                Exit For
            End If
        Next

        Try
            ' A save or close failure is shown to the user instead of being raised, so the caller
            ' cannot tell whether the file was written.
            xlp.ExcelCloseAs(Path.Combine(outputPath, Get建築工事届FileName), False)
        Catch ex As Exception
            MessageBox.Show(ex.Message _
                                , Caption _
                                , MessageBoxButtons.OK _
                                , MessageBoxIcon.Exclamation)
        End Try

    End Sub

#End Region


End Class
