' Searches an XML index of energy-saving application records by the dialog's filter fields and
' lists the matches in a grid. It also imports a chosen record's XML into the current application.
' SearchEnergySavingXml reads the index file, filters and sorts its entries, and fills
' SearchEnergySavingDataGridView. ReadEnergySavingXml strips sections from the supplied XElement
' and maps the rest onto _申請書 through a definition file from the template folder. It then fills
' fields the mapping leaves out, copies the drawing files to the temp folder through
' Relocation見取図_配置図, and closes the dialog with _ChangeInfo set. The import casts _申請書 to
' Entity.申請書_確認申請書_建築物, so it must hold that type or the casts throw.
Imports System.IO
Imports System.Xml.XPath

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    ''' <summary>
    ''' 省エネ申請Lisファイルからデータの読み込み
    ''' </summary>
    ''' <param name="indexPath">一覧データファイルパス</param>
    ''' <remarks></remarks>
    Private Sub SearchEnergySavingXml(indexPath As String)
        ' Each trimmed filter becomes a VB Like pattern. Blank text gives "*", which matches any
        ' value, and text such as "ABC" gives "*ABC*", which matches any value that contains ABC.
        Dim bukken As String
        If Me.TextBox_省エネ物件名.Text.Trim = String.Empty Then
            bukken = "*"
        Else
            bukken = "*" & Me.TextBox_省エネ物件名.Text.Trim & "*"
        End If
        Dim kentikubutsunushimei As String
        If Me.TextBox_省エネ建築主名.Text.Trim = String.Empty Then
            kentikubutsunushimei = "*"
        Else
            kentikubutsunushimei = "*" & Me.TextBox_省エネ建築主名.Text.Trim & "*"
        End If
        Dim dairinin As String
        If Me.TextBox_省エネ代理者名.Text.Trim = String.Empty Then
            dairinin = "*"
        Else
            dairinin = "*" & Me.TextBox_省エネ代理者名.Text.Trim & "*"
        End If
        Dim setukeisya As String
        If Me.TextBox_省エネ設計者名.Text.Trim = String.Empty Then
            setukeisya = "*"
        Else
            setukeisya = "*" & Me.TextBox_省エネ設計者名.Text.Trim & "*"
        End If
        Dim todoufuken As String
        If Me.ComboBox_省エネ都道府県.Text.Trim = String.Empty Then
            todoufuken = "*"
        Else
            todoufuken = "*" & Me.ComboBox_省エネ都道府県.Text.Trim & "*"
        End If
        Dim shikugun As String
        If Me.TextBox_省エネ市区郡.Text.Trim = String.Empty Then
            shikugun = "*"
        Else
            shikugun = "*" & Me.TextBox_省エネ市区郡.Text.Trim & "*"
        End If
        ' The whole index file is reloaded on every search, and only the root's 物件 children are
        ' candidates.
        Dim xelm As XElement = XElement.Load(indexPath)
        ' Elements(...).Value gives the text of the first matching child, or Nothing when there is
        ' none. Like treats Nothing as an empty string, so an entry missing a field passes only
        ' when that field's pattern is "*". All six conditions must hold.
        Dim actresults = From actitem In xelm.Elements("物件")
                         Where
                           (actitem.Elements("物件名").Value Like bukken) _
                       AndAlso (actitem.Elements("建築主名").Value Like kentikubutsunushimei) _
                       AndAlso (actitem.Elements("地名地番_都道府県").Value Like todoufuken) _
                       AndAlso (actitem.Elements("地名地番_市区郡").Value Like shikugun) _
                       AndAlso (actitem.Elements("代理者_氏名").Value Like dairinin) _
                       AndAlso (actitem.Elements("設計者_申請_氏名").Value Like setukeisya) _
                     Select actitem
        ' Clearing first makes rowIndex equal the index of each row that Rows.Add appends below.
        Me.SearchEnergySavingDataGridView.Rows.Clear()
        If actresults IsNot Nothing Then
            ' ソート処理
            Dim sortedResults = From result In actresults
                                Order By result.Elements("更新日").Value Descending
            ' sortedResults orders entries by 更新日 as strings, not as dates, so the newest entries
            ' come first only while every date string uses the same fixed layout.
            Dim rowIndex As Integer = 0
            With Me.SearchEnergySavingDataGridView
                For Each actsrresult In sortedResults
                    If actresults.Count <> 0 Then
                        .Rows.Add()
                        .Rows(rowIndex).Cells("省エネ物件名").Value = actsrresult.Elements("物件名").Value
                        .Rows(rowIndex).Cells("省エネ建築主名").Value = actsrresult.Elements("建築主名").Value
                        ' The address cell joins the four address parts with no separator; for
                        ' example, "A", "B", "C", "1" gives "ABC1". A missing part adds nothing.
                        .Rows(rowIndex).Cells("省エネ地名地番").Value = actsrresult.Elements("地名地番_都道府県").Value _
                                                             + actsrresult.Elements("地名地番_市区郡").Value _
                                                             + actsrresult.Elements("地名地番_区町村").Value _
                                                             + actsrresult.Elements("地名地番_番地").Value
                        .Rows(rowIndex).Cells("省エネ更新日").Value = actsrresult.Elements("更新日").Value
                        .Rows(rowIndex).Cells("省エネ物件ID").Value = actsrresult.Elements("物件ID").Value
                        .Rows(rowIndex).Cells("省エネ選択").Value = "選択"
                        ' Each filled row is made read-only, so the listed values cannot be edited
                        ' in the grid.
                        .Rows(rowIndex).ReadOnly = True
                        rowIndex += 1
                    End If
                Next
            End With
        End If
        ' This refreshes SearchEnergySavingDataGridView and selects its first row only when it has rows.
        With Me.SearchEnergySavingDataGridView
            .Refresh()
            If 0 < .RowCount Then
                'データグリッドの一行目選択
                .Rows(0).Selected = True
                .FirstDisplayedScrollingRowIndex = 0
            End If
        End With
    End Sub

    ''' <summary>
    ''' 省エネXMLファイル定義に沿った申請書へのデータの読み込み
    ''' </summary>
    ''' <param name="myDoc">XMLファイル</param>
    ''' <remarks></remarks>
    Public Sub ReadEnergySavingXml(myDoc As XElement)
        ' ----- start ----- 2015/06/23 省エネLIS連携.xml取込処理で基本情報を更新されないように修正 -----
        '基本情報の削除
        myDoc.Elements("基本情報").Remove()

        '計画書 第一面 「計画変更_変更計画書」の削除
        If myDoc.Element("計画書").Element("第一面") Is Nothing Then
            ' 何もしない
        ElseIf myDoc.Element("計画書").Element("第一面").Elements("計画変更_変更計画書") Is Nothing Then
            ' 何もしない
        Else
            ' Element("計画書") must exist, or the chained access throws NullReferenceException.
            ' Remove on an Elements sequence drops every matching child and does nothing when
            ' there are none.
            myDoc.Element("計画書").Element("第一面").Elements("計画変更_変更計画書").Remove()
        End If

        '計画書 第一面 「計画変更_軽微変更該当証明申請書」の削除
        If myDoc.Element("計画書").Element("第一面") Is Nothing Then
            ' 何もしない
        ElseIf myDoc.Element("計画書").Element("第一面").Elements("計画変更_軽微変更該当証明申請書") Is Nothing Then
            ' 何もしない
        Else
            myDoc.Element("計画書").Element("第一面").Elements("計画変更_軽微変更該当証明申請書").Remove()
        End If

        '計画書 第二面 「確認の申請」行の削除
        If myDoc.Element("計画書").Element("第二面") Is Nothing Then
            ' 何もしない
        ElseIf myDoc.Element("計画書").Element("第二面").Elements("確認の申請") Is Nothing Then
            ' 何もしない
        Else
            myDoc.Element("計画書").Element("第二面").Elements("確認の申請").Remove()
        End If
        ' ----- end ----- 2015/06/23 省エネLIS連携.xml取込処理で基本情報を更新されないように修正 -----

        ' 外皮計算ﾌﾟﾛｸﾞﾗﾑ_第六面の削除
        myDoc.Element("計画書").Element("第六面")?.Remove()

        ' 一次E計算ﾌﾟﾛｸﾞﾗﾑ_第七面の削除
        myDoc.Element("計画書").Element("第七面")?.Remove()

        '委任状の削除
        myDoc.Element("委任状")?.Remove()

        ' The definition file name comes from the current 区分 name; for example, a name "X" gives
        ' "確認申請書_X_計画書取込.xml". The removals above have already changed myDoc by the time this
        ' check can exit.
        Dim xmlPath As String
        xmlPath = Path.Combine(AppSettings.GetTemplatePath(),
                               String.Format("確認申請書_{0}_計画書取込.xml", GlobalConst.Get区分名(_申請書.基本情報.区分.Value)))
        If Not File.Exists(xmlPath) Then
            System.Windows.Forms.MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim xDefine As XElement = XElement.Load(xmlPath)
        ' Mapping runs against the stripped myDoc, so the removed sections (basic info,
        ' planning-change entries, 第六面, 第七面, 委任状) are never applied to _申請書.
        ReadXmlWithDefine(_申請書, myDoc, xDefine, String.Empty)
        ' Each other designer in the XML is matched to an entity by its 番号 text. Its 登録先 values go
        ' into the entity's 建設業許可 fields, and numbers with no matching entity are skipped.
        For Each othersekkeisya In myDoc.XPathSelectElements("計画書/第二面/その他の設計者/設計者")
            Dim no = othersekkeisya.Elements("番号").Value
            Dim othersekkeisyaEntity = DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第二面.その他の設計者.Find(Function(x) x.番号 = no)
            If othersekkeisyaEntity IsNot Nothing Then
                othersekkeisyaEntity.資格_建設業許可 = othersekkeisya.Elements("資格_登録先").Value
                othersekkeisyaEntity.建築士事務所名_建設業許可 = othersekkeisya.Elements("建築士事務所名_登録先").Value
                othersekkeisyaEntity.作成又は確認した設計図書 = othersekkeisya.Elements("作成した設計図書").Value
            End If
        Next

        ' The first 第四面 entry gets the building summary. When the list is empty, a new entry is
        ' filled first, then added, and the building count is set to 1 to match.
        Dim d4 As Entity.確認申請書_建築物_建築物別概要
        If 0 < DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第四面.Count Then
            d4 = DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第四面.First
            Set建築物別概要の1棟目(d4, myDoc)
        Else
            d4 = New Entity.確認申請書_建築物_建築物別概要
            Set建築物別概要の1棟目(d4, myDoc)
            DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.建築物の数.申請に係る建築物の数 = 1
            DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第四面.Add(d4)
        End If
        ' 申請書/建築物(省エネ対象)_第三面_敷地面積
        If Not String.IsNullOrEmpty(myDoc.Descendants("第三面").Elements("敷地面積").Value) Then
            ' Descendants finds 第三面 at any depth and takes the first 敷地面積 value. Convert.ToDecimal
            ' parses it with the current culture and throws FormatException on non-numeric text.
            ' An empty value keeps the existing area.
            DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.敷地面積.敷地面積1_1 = Convert.ToDecimal(myDoc.Descendants("第三面").Elements("敷地面積").Value)
        End If
        ' The 工事種別 code sets exactly one of the seven work-type flags: "1" for 新築, "2" for 増築, "3"
        ' for 改築. Any other code leaves the flags and areas unchanged.
        Dim value工事種別 = myDoc.Descendants("第三面").Elements("工事種別").Value
        If Not String.IsNullOrEmpty(value工事種別) Then
            Select Case value工事種別
                Case "1"
                    ' 新築
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.新築 = True
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.増築 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.改築 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.移転 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.用途変更 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.大規模の修繕 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.大規模の模様替 = False
                    ' 申請書/建築物(省エネ対象)_第三面_建築面積_建築面積_申請部分
                    If Not String.IsNullOrEmpty(myDoc.Descendants("第三面").Elements("建築面積").Value) Then
                        ' For 新築 the areas are copied only when present, while "2" and "3" reset
                        ' both areas to Nothing.
                        DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.建築面積.建築面積_申請部分 = Convert.ToDecimal(myDoc.Descendants("第三面").Elements("建築面積").Value)
                    End If
                    ' 申請書/建築物(省エネ対象)_第三面_延べ面積_建築物全体_申請部分
                    If Not String.IsNullOrEmpty(myDoc.Descendants("第三面").Elements("延べ面積").Value) Then
                        DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.延べ面積.建築物全体_申請部分 = Convert.ToDecimal(myDoc.Descendants("第三面").Elements("延べ面積").Value)
                    End If
                Case "2"
                    ' 増築
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.新築 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.増築 = True
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.改築 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.移転 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.用途変更 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.大規模の修繕 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.大規模の模様替 = False
                    ' 申請書/建築物(省エネ対象)_第三面_建築面積_建築面積_申請部分
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.建築面積.建築面積_申請部分 = Nothing
                    ' 申請書/建築物(省エネ対象)_第三面_延べ面積_建築物全体_申請部分
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.延べ面積.建築物全体_申請部分 = Nothing
                Case "3"
                    ' 改築
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.新築 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.増築 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.改築 = True
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.移転 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.用途変更 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.大規模の修繕 = False
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.工事種別.大規模の模様替 = False
                    ' 申請書/建築物(省エネ対象)_第三面_建築面積_建築面積_申請部分
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.建築面積.建築面積_申請部分 = Nothing
                    ' 申請書/建築物(省エネ対象)_第三面_延べ面積_建築物全体_申請部分
                    DirectCast(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.延べ面積.建築物全体_申請部分 = Nothing
            End Select
        End If

        ' 申請書/建築物(省エネ対象)_建築計画概要書_見取図_配置図
        Dim t建築計画概要書 = DirectCast(_申請書, Entity.申請書_確認申請書_建築物).建築計画概要書
        ' Drawing paths that mapping put into 建築計画概要書 are swapped for temp copies.
        Relocation見取図_配置図(t建築計画概要書)

        '画面の一覧の再表示
        Me._ChangeInfo = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each drawing file that is named and exists is copied to the temp folder under a GUID name
    ''' with the same extension; for example, "site.png" becomes "&lt;guid&gt;.png". The entity is
    ''' then pointed at the copy with 一時ファイルフラグ set. Blank or missing paths are left unchanged.
    ''' </summary>
    Private Sub Relocation見取図_配置図(gaiyousyo As Entity.建築計画概要書)
        Dim sikutizu As String = gaiyousyo.見取図_配置図.付近見取図.ファイル名
        Dim haiti As String = gaiyousyo.見取図_配置図.配置図.ファイル名

        If (Not String.IsNullOrEmpty(sikutizu)) AndAlso (System.IO.File.Exists(sikutizu)) Then
            Dim tmpName As String = Path.Combine(Path.GetTempPath,
                                                 Guid.NewGuid.ToString() & System.IO.Path.GetExtension(sikutizu))
            ' Overwrite is True, so an existing file of the same temp name is replaced rather than
            ' causing an error.
            System.IO.File.Copy(sikutizu, tmpName, True)
            gaiyousyo.見取図_配置図.付近見取図.ファイル名 = tmpName
            gaiyousyo.見取図_配置図.付近見取図.一時ファイルフラグ = True
        End If
        If (Not String.IsNullOrEmpty(haiti)) AndAlso (System.IO.File.Exists(haiti)) Then
            Dim tmpName As String = Path.Combine(Path.GetTempPath,
                                                 Guid.NewGuid.ToString() & System.IO.Path.GetExtension(haiti))
            System.IO.File.Copy(haiti, tmpName, True)
            gaiyousyo.見取図_配置図.配置図.ファイル名 = tmpName
            gaiyousyo.見取図_配置図.配置図.一時ファイルフラグ = True
        End If
    End Sub
End Class
