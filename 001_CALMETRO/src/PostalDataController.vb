''' <summary>
''' 郵便番号データ（DataPath\郵便番号データ.xml）の検索と作成を行う。
''' The file holds one Post element per postal code and town, the same shape 申プロデータ読込ダイアログ reads:
''' <code>
''' &lt;郵便番号データ&gt;
'''   &lt;Post Code="1000001" Add1="東京都" Add2="千代田区" Add3="千代田"/&gt;
''' &lt;/郵便番号データ&gt;
''' </code>
''' Code is the 7-digit postal code without a hyphen; Add1, Add2 and Add3 are 都道府県, 市区郡 and 区町村.
''' </summary>
Public Class PostalDataController

    ''' <summary>
    ''' 郵便番号に該当する住所の一覧を返す。該当がない場合は空の一覧を返す。
    ''' </summary>
    ''' <param name="post">郵便番号（ハイフンなし7桁）</param>
    ''' <returns>住所の一覧（最大 GlobalConst.PostalSearchMaxSize 件）</returns>
    Public Function Get住所(ByVal post As String) As List(Of Entity.住所)
        Dim doc As XDocument = XDocument.Load(AppSettings.GetFilePath_郵便番号データ())
        Return doc.Root.Elements("Post").Where(Function(p) p.@Code = post).Take(GlobalConst.PostalSearchMaxSize) _
            .Select(Function(p) New Entity.住所 With {.郵便番号 = p.@Code, .都道府県 = p.@Add1, .市区郡 = p.@Add2, .区町村 = p.@Add3}).ToList()
    End Function

    ''' <summary>
    ''' 日本郵便の郵便番号CSV（KEN_ALL形式）の各行を郵便番号データのXMLに変換する。
    ''' Column 3 is the postal code and columns 7 to 9 are 都道府県, 市区町村 and 町域; lines with fewer
    ''' columns or no 7-digit code are skipped.
    ''' </summary>
    ''' <param name="lines">CSVの各行</param>
    ''' <returns>郵便番号データのルート要素</returns>
    Public Function ConvertCsvToXml(ByVal lines As String()) As XElement
        Dim root As New XElement("郵便番号データ")
        For Each line In lines
            Dim cols As String() = line.Split(","c).Select(Function(c) c.Trim().Trim(""""c)).ToArray()
            If cols.Length < 9 OrElse Not System.Text.RegularExpressions.Regex.IsMatch(cols(2), "^[0-9]{7}$") Then Continue For
            root.Add(New XElement("Post", New XAttribute("Code", cols(2)), New XAttribute("Add1", cols(6)),
                                  New XAttribute("Add2", cols(7)), New XAttribute("Add3", cols(8))))
        Next
        Return root
    End Function

End Class
