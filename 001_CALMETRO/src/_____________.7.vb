' Splits a postal code and address into prefecture, city and town values found by looking up the
' code in a postal XML file, leaving the rest as the street part, and splits a building structure
' text at 一部.
Imports CALMETRO.Const
Imports CALMETRO.Util
Imports CALMETRO.DataModel
Imports CALMETRO.PRODATASet
Imports System.Xml.XPath

Partial Public Class 申プロデータ読込ダイアログ
    Inherits MasterDialog

#Region " エンティティ格納処理 "

    Private Sub DivisionAddress(ByVal 郵便番号 As String, ByVal 住所 As String, _
                                ByRef 都道府県 As String, ByRef 市区郡 As String, ByRef 区町村 As String, ByRef 番地 As String)

        番地 = 住所
        ' When either input is empty, 番地 keeps the whole address and the other ByRef outputs keep
        ' what the caller passed in.
        If Not String.IsNullOrEmpty(郵便番号) AndAlso Not String.IsNullOrEmpty(住所) Then
            ' The code is trimmed and stripped of hyphens first, so 123-4567 is matched as
            ' 1234567; the file is loaded on each call.
            Dim postXml As XElement = XDocument.Load(AppSettings.GetFilePath_郵便番号データ()).XPathSelectElement(String.Format("//Post[@Code='{0}']", 郵便番号.Replace("-", "").Trim))
            If postXml IsNot Nothing Then
                都道府県 = postXml.@Add1
                市区郡 = postXml.@Add2
                区町村 = postXml.@Add3
                '（が含まれる場合は削除して格納する.
                If 区町村.IndexOf("（") > 0 Then
                    区町村 = 区町村.Substring(0, 区町村.IndexOf("（"))
                End If

                番地 = RemoveStartString(番地, 都道府県)
                番地 = RemoveStartString(番地, 市区郡)
                番地 = RemoveStartString(番地, 区町村)
            End If
        End If
    End Sub

    Private Sub Division建築物の構造(ByVal 建築物の構造 As String, _
                                ByRef 主要構造 As String, ByRef 一部構造 As String)

        '一部
        主要構造 = 建築物の構造
        Dim ichibu = "一部"
        ' A match at position 0 is not split; 木造一部鉄骨 gives 主要構造 木造 and 一部構造 鉄骨, and with no match
        ' 一部構造 is left unchanged.
        If 建築物の構造.IndexOf(ichibu) > 0 Then
            主要構造 = 建築物の構造.Substring(0, 建築物の構造.IndexOf(ichibu))
            一部構造 = 建築物の構造.Substring(建築物の構造.IndexOf(ichibu) + ichibu.Length)
        End If
    End Sub


    ''' <summary>
    ''' 文字列の最初から指定した文字列分を削除する
    ''' </summary>
    ''' <param name="sourceString">元となる文字列</param>
    ''' <param name="removeString">削除したい文字列</param>
    ''' <returns>削除後文字列</returns>
    Public Function RemoveStartString(ByVal sourceString As String, ByVal removeString As String) As String

        If sourceString.IndexOf(removeString) = 0 Then
            Return sourceString.Substring(removeString.Length)
        Else
            Return sourceString
        End If
    End Function

#End Region


End Class
