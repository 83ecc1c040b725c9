' Fills the first building's summary entry from an application XML tree. The third face supplies
' the use code, construction type, structure and floor counts. The use code decides whether the
' use categories and summaries come from the fourth face (three pairs) or the fifth face (five
' pairs). On an XElement sequence, Value is the VB XML property that returns the first match's
' text, or Nothing when no element matches.
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Document.Section
Imports CALMETRO.Entity
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports System.Xml.XPath
Imports System.Windows.Forms

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

#Region "メソッド"

    ''' <summary>
    ''' 建築物別概要の1棟目の設定
    ''' </summary>
    ''' <param name="first建築物別概要">建築物別概要</param>
    ''' <param name="myDoc">XElement</param>
    Private Sub Set建築物別概要の1棟目(ByVal first建築物別概要 As 確認申請書_建築物_建築物別概要, ByVal myDoc As XElement)
        ' When the element is missing this is Nothing, which fails the comparison with "1" below
        ' and so selects the fifth face.
        Dim 第三面の用途1 As String = myDoc.Descendants("第三面").Elements("建築物の用途").Value
        Dim 番号1工事種別 As String = myDoc.Descendants("第三面").Elements("工事種別").Value

        With first建築物別概要
            .番号 = 1
            ' Only the exact text "1" reads the fourth face. Any other value, including Nothing,
            ' reads the fifth face.
            If 第三面の用途1 = "1" Then
                ' Without this Count guard the existing use fields would be overwritten with
                ' Nothing. With it, an absent section leaves them unchanged, while a missing child
                ' such as 区分3 inside a present section still yields Nothing.
                If myDoc.Descendants("第四面").Elements("非住宅部分の用途").Count() > 0 Then
                    .用途.区分1 = myDoc.Descendants("第四面").Elements("非住宅部分の用途").Elements("区分1").Value
                    .用途.概要1 = myDoc.Descendants("第四面").Elements("非住宅部分の用途").Elements("概要1").Value
                    .用途.区分2 = myDoc.Descendants("第四面").Elements("非住宅部分の用途").Elements("区分2").Value
                    .用途.概要2 = myDoc.Descendants("第四面").Elements("非住宅部分の用途").Elements("概要2").Value
                    .用途.区分3 = myDoc.Descendants("第四面").Elements("非住宅部分の用途").Elements("区分3").Value
                    .用途.概要3 = myDoc.Descendants("第四面").Elements("非住宅部分の用途").Elements("概要3").Value
                End If
            Else
                If myDoc.Descendants("第五面").Elements("非住宅部分の用途").Count() > 0 Then
                    .用途.区分1 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("区分1").Value
                    .用途.概要1 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("概要1").Value
                    .用途.区分2 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("区分2").Value
                    .用途.概要2 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("概要2").Value
                    .用途.区分3 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("区分3").Value
                    .用途.概要3 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("概要3").Value
                    .用途.区分4 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("区分4").Value
                    .用途.概要4 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("概要4").Value
                    .用途.区分5 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("区分5").Value
                    .用途.概要5 = myDoc.Descendants("第五面").Elements("非住宅部分の用途").Elements("概要5").Value
                End If
            End If
        End With

        ' A missing or empty code leaves every construction-type flag as it already was.
        If Not String.IsNullOrEmpty(番号1工事種別) Then
            With first建築物別概要
                ' Codes "1" to "3" each set exactly one of the seven flags and clear the rest. For
                ' example, "2" sets only 増築 to True. Any other code falls through and changes
                ' nothing.
                Select Case 番号1工事種別
                    Case "1"
                        .工事種別.新築 = True
                        .工事種別.増築 = False
                        .工事種別.改築 = False
                        .工事種別.移転 = False
                        .工事種別.用途変更 = False
                        .工事種別.大規模の修繕 = False
                        .工事種別.大規模の模様替 = False
                    Case "2"
                        .工事種別.新築 = False
                        .工事種別.増築 = True
                        .工事種別.改築 = False
                        .工事種別.移転 = False
                        .工事種別.用途変更 = False
                        .工事種別.大規模の修繕 = False
                        .工事種別.大規模の模様替 = False
                    Case "3"
                        .工事種別.新築 = False
                        .工事種別.増築 = False
                        .工事種別.改築 = True
                        .工事種別.移転 = False
                        .工事種別.用途変更 = False
                        .工事種別.大規模の修繕 = False
                        .工事種別.大規模の模様替 = False
                End Select
            End With
        End If

        With first建築物別概要
            ' Structure is copied without a guard, so a missing 構造 element stores Nothing in both
            ' fields.
            .構造.主要 = myDoc.Descendants("第三面").Elements("構造").Elements("主要").Value
            .構造.一部 = myDoc.Descendants("第三面").Elements("構造").Elements("一部").Value
        End With

        If Not String.IsNullOrEmpty(myDoc.Descendants("第三面").Elements("建築物の階数").Elements("地上").Value) Then
            ' Text such as "5" becomes 5. Non-numeric text throws FormatException, and a value
            ' beyond Int32 throws OverflowException, ending the method before the basement count
            ' is read.
            first建築物別概要.階数.地階を除く階数 = Convert.ToInt32(myDoc.Descendants("第三面").Elements("建築物の階数").Elements("地上").Value)
        End If

        If Not String.IsNullOrEmpty(myDoc.Descendants("第三面").Elements("建築物の階数").Elements("地下").Value) Then
            ' Parsed the same way as the above-ground count; an empty value keeps the previous
            ' basement count.
            first建築物別概要.階数.地階の階数 = Convert.ToInt32(myDoc.Descendants("第三面").Elements("建築物の階数").Elements("地下").Value)
        End If
    End Sub


#End Region

End Class
