Imports System.Xml.Serialization

Namespace Entity
#Region "様式７−三面"
    ''' <summary>
    ''' 検査経過（完了時）
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面_検査経過
        Implements IIndexable

        ''' <summary>
        ''' 番号
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 番号 As Integer? Implements IIndexable.番号
        ''' <summary>
        ''' 検査機関
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 検査機関 As String = String.Empty

        ''' <summary>
        ''' 回
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 回数 As Integer?

        ''' <summary>
        ''' 特定工程
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 特定工程 As String = String.Empty

        ''' <summary>
        ''' 中間検査合格証交付者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 中間検査合格証交付者 As String = String.Empty

        ''' <summary>
        ''' 中間検査合格証番号
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 中間検査合格証番号 As String = String.Empty

        ''' <summary>
        ''' 交付年月日
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 交付年月日 As Date?
        ''' <summary>
        ''' 中身が無ければTrue
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' This is the same rule as 中間検査申請書_第三面_検査経過.IsEmpty, so change the two together. 番号 is
            ' ignored, and a non-blank 検査機関 alone makes the row non-empty.
            If String.IsNullOrEmpty(検査機関) Then
                ' The remaining five fields must all be blank as well. A value made only of
                ' whitespace counts as content because IsNullOrEmpty does not trim.
                If 回数 Is Nothing AndAlso
                   String.IsNullOrEmpty(特定工程) AndAlso
                   String.IsNullOrEmpty(中間検査合格証交付者) AndAlso
                   String.IsNullOrEmpty(中間検査合格証番号) AndAlso
                   交付年月日 Is Nothing Then

                    ' Reached only when 検査機関 and the other five fields are all blank.
                    Return True
                End If
            End If

            ' At least one field other than 番号 holds a value.
            Return False
        End Function
    End Class

    ''' <summary>
    ''' 確認以降の軽微な変更の概要
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 中間完了検査申請書_第三面_確認以降の軽微な変更の概要
        Implements IIndexable

        ''' <summary>
        ''' 番号
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 番号 As Integer? Implements IIndexable.番号

        ''' <summary>
        ''' 変更された設計図書の種類
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 変更された設計図書の種類 As String = String.Empty

        ''' <summary>
        ''' 変更の概要
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 変更の概要 As String = String.Empty

        ''' <summary>
        ''' This entry counts as empty only when both the document type and the summary are blank.
        ''' 番号 is ignored, so a numbered row with no text counts as empty. Both forms' third faces
        ''' use this type, so a change here affects both.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' Both strings start as String.Empty, so a fresh instance counts as empty.
            Return String.IsNullOrEmpty(変更された設計図書の種類) AndAlso _
                String.IsNullOrEmpty(変更の概要)
        End Function
    End Class

    ''' <summary>
    ''' 確認以降の軽微な変更の概要
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 他の確認以降の軽微な変更の概要
        Implements IIndexable

        ''' <summary>
        ''' 番号
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 番号 As Integer? Implements IIndexable.番号

        ''' <summary>
        ''' 変更された設計図書の種類
        ''' </summary>
        ''' <value></value>
        ''' <remarks>設計図書の種類を選択</remarks>
        Public 変更された設計図書の種類 As String

        ''' <summary>
        ''' 変更の概要
        ''' </summary>
        ''' <value></value>
        ''' <remarks>変更の概要を記入</remarks>
        Public 変更の概要 As String

        ''' <summary>
        ''' These two members are public fields with no initializer, so they start as Nothing.
        ''' IsNullOrEmpty treats Nothing and "" alike, so a fresh instance still counts as empty. 番号
        ''' is ignored.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' Whitespace-only text counts as content, because IsNullOrEmpty does not trim.
            Return String.IsNullOrEmpty(変更された設計図書の種類) AndAlso _
                String.IsNullOrEmpty(変更の概要)
        End Function
    End Class

    ''' <summary>
    ''' 完了検査申請書第三面
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面
        ''' <summary>
        ''' 建築場所_設置場所又は築造場所
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 建築場所_設置場所又は築造場所 As New 完了検査申請書_第三面_建築場所_設置場所又は築造場所

        ''' <summary>
        ''' 工事種別
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事種別 As New 完了検査申請書_第三面_工事種別

        ''' <summary>
        ''' 検査機関
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 検査機関 As String = String.Empty

        ''' <summary>
        ''' 確認済証番号
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 確認済証番号 As String = String.Empty

        ''' <summary>
        ''' 確認済証交付年月日
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 確認済証交付年月日 As Date?

        ''' <summary>
        ''' 確認済証交付者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 確認済証交付者 As String = String.Empty

        ''' <summary>
        ''' 工事着手年月日
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事着手年月日 As Date?
        ''' <summary>
        ''' 工事完了年月日
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事完了年月日 As Date?

        ''' <summary>
        ''' 検査対象床面積
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 検査対象床面積 As Decimal?


        ''' <summary>
        ''' 検査経過チェック
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 検査経過チェック As String

        ''' <summary>
        ''' 特定工程マスタの内容を表示する
        ''' </summary>
        ''' <remarks></remarks>
        <ExcludeInputCheck()>
        Public Property 検査経過_特定工程マスタの内容を表示 As Boolean?

        ''' <summary>
        ''' 特定工程マスタのグループ
        ''' </summary>
        <ExcludeInputCheck()>
        Public Property 検査経過_特定工程マスタグループ As String

        ''' <summary>
        ''' 検査経過
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 検査経過 As New List(Of 完了検査申請書_第三面_検査経過)


        ''' <summary>
        ''' 確認以降の軽微な変更の概要
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 確認以降の軽微な変更の概要 As New 中間完了検査申請書_第三面_確認以降の軽微な変更の概要

        ''' <summary>
        ''' その他の確認以降の軽微な変更の概要
        ''' </summary>
        ''' <remarks></remarks>
        Public Property その他の確認以降の軽微な変更の概要 As New List(Of 中間完了検査申請書_第三面_確認以降の軽微な変更の概要)

        ''' <summary>
        ''' 備考
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 備考 As String = String.Empty
    End Class

    ''' <summary>
    ''' 工事種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面_工事種別
        ''' <summary>
        ''' 建築物の区分
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 建築物の区分 As String = String.Empty

        ''' <summary>
        ''' 工事種別
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事種別 As New 完了検査申請書_第三面_工事種別_工事種別

        ''' <summary>
        ''' 検査の特例に係る認証番号
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 検査の特例に係る認証番号 As String = String.Empty
    End Class

    ''' <summary>
    ''' 工事種別の選択
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面_工事種別_工事種別
        ''' <summary>新築</summary>
        Public Property 新築 As Boolean?
        ''' <summary>増築</summary>
        Public Property 増築 As Boolean?
        ''' <summary>改築</summary>
        Public Property 改築 As Boolean?
        ''' <summary>移転</summary>
        Public Property 移転 As Boolean?
        ''' <summary>大規模の修繕</summary>
        Public Property 大規模の修繕 As Boolean?
        ''' <summary>大規模の模様替</summary>
        Public Property 大規模の模様替 As Boolean?
        ''' <summary>建築設備の設置</summary>
        Public Property 建築設備の設置 As Boolean?
    End Class

    ''' <summary>
    ''' 建築場所、設置場所又は築造場所
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面_建築場所_設置場所又は築造場所
        ''' <summary>
        ''' 地名地番
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 地名地番 As New 完了検査申請書_第三面_建築場所_設置場所又は築造場所_地名地番

        ''' <summary>
        ''' 住居表示
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 住居表示 As New 完了検査申請書_第三面_建築場所_設置場所又は築造場所_住居表示
    End Class

    ''' <summary>
    ''' 住居表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面_建築場所_設置場所又は築造場所_住居表示
        ''' <summary>
        ''' 郵便番号
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 郵便番号 As String = String.Empty
        ''' <summary>
        ''' 都道府県
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 都道府県 As String = String.Empty
        ''' <summary>
        ''' 市区郡
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 市区郡 As String = String.Empty
        ''' <summary>
        ''' 区町村・大字
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 区町村 As String = String.Empty
        ''' <summary>
        ''' 丁目・小字・番地
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 番地 As String = String.Empty
    End Class

    ''' <summary>
    ''' 地名地番
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書_第三面_建築場所_設置場所又は築造場所_地名地番
        ''' <summary>
        ''' 郵便番号
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 郵便番号 As String = String.Empty
        ''' <summary>
        ''' 都道府県
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 都道府県 As String = String.Empty
        ''' <summary>
        ''' 市区郡
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 市区郡 As String = String.Empty
        ''' <summary>
        ''' 区町村・大字
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 区町村 As String = String.Empty
        ''' <summary>
        ''' 丁目・小字・番地
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 番地 As String = String.Empty
    End Class

#End Region

#Region "様式７１−四面"

    ''' <summary>
    ''' 完了検査申請書第四面
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 中間完了検査申請書_第四面
        ''' <summary>
        ''' 工事監理の状況
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事監理の状況 As New List(Of 工事監理の状況)
        ''' <summary>
        ''' 備考
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 備考 As String = String.Empty
    End Class

#End Region


End Namespace
