Imports System.Xml.Serialization
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.SectionReportModel




Namespace Entity
#Region "様式２−二面"

    ''' <summary>
    ''' 中間検査申請書第二面データ
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 中間検査申請書_第二面

        ''' <summary>
        ''' 建築主、設置者又は築造主
        ''' </summary>
        Public Property 建築主_設置者又は築造主() As New 建築主_設置者_築造主

        ''' <summary>
        ''' その他の建築主、設置者又は築造主
        ''' </summary>
        ''' <remarks></remarks>
        Public Property その他の建築主_設置者又は築造主() As New List(Of 建築主_設置者_築造主)

        '設計者情報
        ''' <summary>
        ''' 代理者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 代理者() As New 代理者_設計者_工事監理者

        ''' <summary>
        ''' 設計者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 設計者() As New 代理者_設計者_工事監理者
        ''' <summary>
        ''' その他の設計者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property その他の設計者() As New List(Of 代理者_設計者_工事監理者)

        ''' <summary>
        ''' 工事監理者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事監理者() As New 代理者_設計者_工事監理者
        ''' <summary>
        ''' その他の工事監理者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property その他の工事監理者() As New List(Of 代理者_設計者_工事監理者)

        ''' <summary>
        ''' This entry has the type 建築設備の設計に関し意見を聴いた者, the same type as a design-stage consultant,
        ''' so its fields are whatever that class defines. Changing that class changes this entry
        ''' too.
        ''' </summary>
        Public Property 建築設備の工事監理に関し意見を聴いた者 As New 建築設備の設計に関し意見を聴いた者
        ''' <summary>
        ''' Extra consultants beyond the first go in this list. It starts as an empty list rather
        ''' than Nothing, so callers can add to it or loop over it without a null check.
        ''' </summary>
        Public Property その他の建築設備の工事監理に関し意見を聴いた者 As New List(Of 建築設備の設計に関し意見を聴いた者)

        ''' <summary>
        ''' 工事施工者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事施工者() As New 工事施工者
        ''' <summary>
        ''' その他の工事施工者
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property その他の工事施工者() As New List(Of 工事施工者)

        ''' <summary>
        ''' Unlike the third-face remark, which is a plain string, this remark is an object that
        ''' also carries the building, structure or work name. It is created on construction, so its
        ''' two strings start as String.Empty.
        ''' </summary>
        Public Property 備考 As New 中間検査申請書_第二面_備考
    End Class

    ''' <summary>
    ''' 中間検査申請書第二面 備考
    ''' </summary>
    Public Class 中間検査申請書_第二面_備考
        ''' <summary>
        ''' 建築物の名称又は工作物の名称又は工事名
        ''' </summary>
        Public Property 建築物の名称又は工作物の名称又は工事名 As String = String.Empty

        ''' <summary>
        ''' 備考
        ''' </summary>
        Public Property 備考 As String = String.Empty
    End Class


#End Region

#Region "様式７−三面"
#If False Then
    ''' <summary>
    ''' Third-face data for the interim inspection form. Its strings start as String.Empty, except
    ''' 検査経過チェック and 検査経過_特定工程マスタグループ, which have no initializer and start as Nothing. Dates, the
    ''' floor area and the display flag are nullable and stay Nothing until entered. The
    ''' minor-change entry and its list use the 中間完了検査申請書_第三面_確認以降の軽微な変更の概要 type, which the
    ''' completion form's third face also uses, so changing that type affects both forms.
    ''' </summary>
    Public Class 中間検査申請書_第三面
        ''' <summary>
        ''' 建築場所、設置場所又は築造場所
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 建築場所_設置場所又は築造場所 As New 中間検査申請書_第三面_建築場所_設置場所又は築造場所

        ''' <summary>
        ''' 工事種別
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 工事種別 As New 中間検査申請書_第三面_工事種別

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
        ''' 工事完了予定年月日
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
        Public Property 検査経過 As New List(Of 中間検査申請書_第三面_検査経過)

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
#End If

    ''' <summary>
    ''' 建築場所、設置場所又は築造場所
    ''' </summary>
    '''　<remarks></remarks>
    Public Class 中間検査申請書_第三面_建築場所_設置場所又は築造場所
        ''' <summary>
        ''' 地名地番
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 地名地番 As New 中間検査申請書_第三面_建築場所_設置場所又は築造場所_地名地番

        ''' <summary>
        ''' 住居表示
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 住居表示 As New 中間検査申請書_第三面_建築場所_設置場所又は築造場所_住居表示

    End Class
    ''' <summary>
    ''' 住居表示
    ''' </summary>
    '''　<remarks></remarks>
    Public Class 中間検査申請書_第三面_建築場所_設置場所又は築造場所_住居表示
        ''' <summary>
        ''' 郵便番号
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 郵便番号 As String = String.Empty
        ''' <summary>
        ''' 住所１
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 都道府県 As String = String.Empty

        '住所２
        ''' <summary>
        ''' 都市区町村
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 市区郡 As String = String.Empty

        '住所３－５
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
    '''　<remarks></remarks>
    Public Class 中間検査申請書_第三面_建築場所_設置場所又は築造場所_地名地番
        ''' <summary>
        ''' 郵便番号
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 郵便番号 As String = String.Empty
        ''' <summary>
        ''' 住所１
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 都道府県 As String = String.Empty

        '住所２
        ''' <summary>
        ''' 都市区町村
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 市区郡 As String = String.Empty

        '住所３－５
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
    ''' As on the third face, the master display flag and the master group carry ExcludeInputCheck.
    ''' 特定工程マスタグループ starts as Nothing, while 特定工程 starts as String.Empty.
    ''' </summary>
    Public Class 中間検査申請書_第三面_特定工程
        ''' <summary>
        ''' 特定工程マスタの内容を表示する
        ''' </summary>
        ''' <remarks></remarks>
        <ExcludeInputCheck()>
        Public Property 特定工程マスタの内容を表示 As Boolean?

        ''' <summary>
        ''' 特定工程マスタのグループ
        ''' </summary>
        <ExcludeInputCheck()>
        Public Property 特定工程マスタグループ As String

        ''' <summary>
        ''' 特定工程
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 特定工程 As String = String.Empty

        ''' <summary>
        ''' 特定工程工事終了年月日
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 特定工程工事終了年月日 As Date?

        ''' <summary>
        ''' 検査対象床面積
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property 検査対象床面積 As Decimal?

    End Class

    ''' <summary>
    ''' 検査経過（中間時）
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 中間検査申請書_第三面_検査経過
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
            ' 番号 is not checked, so a row with only a number, for example 番号 = 1 and every other
            ' field blank, counts as empty. If 検査機関 has any value, the row is never empty,
            ' whatever the other fields hold.
            If String.IsNullOrEmpty(検査機関) Then
                ' Every remaining field must also be blank. IsNullOrEmpty does not trim, so a
                ' field holding only a space makes the row non-empty.
                If 回数 Is Nothing AndAlso
                   String.IsNullOrEmpty(特定工程) AndAlso
                   String.IsNullOrEmpty(中間検査合格証交付者) AndAlso
                   String.IsNullOrEmpty(中間検査合格証番号) AndAlso
                   交付年月日 Is Nothing Then

                    ' Reached only when 検査機関 and all five other fields are blank.
                    Return True
                End If
            End If

            ' Any non-blank field except 番号 makes the row non-empty.
            Return False
        End Function
    End Class

#End Region
End Namespace
