Namespace Entity

    ''' <summary>
    ''' 備考
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要_備考
        ''' <summary>
        ''' 備考
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 備考 As String = String.Empty
        ''' <summary>
        ''' 変更概要
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 変更概要 As String = String.Empty

    End Class

    ''' <summary>
    ''' 構造計算に用いたプログラム_区分
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要_構造計算に用いたプログラム_区分

        ''' <summary>
        ''' 認定を受けたプログラム
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 認定を受けたプログラム As Boolean?

        ''' <summary>
        ''' その他のプログラム
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property その他のプログラム As Boolean?

    End Class

    ''' <summary>
    ''' 構造計算に用いたプログラム
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要_構造計算に用いたプログラム

        ''' <summary>
        ''' 区分
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 区分 As New 確認申請書_建築物_建築物独立部分概要_構造計算に用いたプログラム_区分

        ''' <summary>
        ''' 名称
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 名称 As String = String.Empty

        ''' <summary>
        ''' 大臣認定番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 大臣認定番号 As String = String.Empty

    End Class


    ''' <summary>
    ''' 構造計算の区分
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要_構造計算の区分

        ''' <summary>
        ''' 建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 As Boolean?

        ''' <summary>
        ''' 建築基準法施行令第81条第2項第1号イに掲げる構造計算
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築基準法施行令第81条第2項第1号イに掲げる構造計算 As Boolean?

        ''' <summary>
        ''' 建築基準法施行令第81条第2項第1号ロに掲げる構造計算
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築基準法施行令第81条第2項第1号ロに掲げる構造計算 As Boolean?

        ''' <summary>
        ''' 建築基準法施行令第81条第2項第2号イに掲げる構造計算
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築基準法施行令第81条第2項第2号イに掲げる構造計算 As Boolean?

        ''' <summary>
        ''' 建築基準法施行令第81条第3項に掲げる構造計算
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築基準法施行令第81条第3項に掲げる構造計算 As Boolean?

    End Class

    ''' <summary>
    ''' 特定構造計算基準又は特定増改築構造計算基準の別
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要_特定構造計算基準又は特定増改築構造計算基準の別

        ''' <summary>
        ''' 特定構造計算基準
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 特定構造計算基準 As Boolean?

        ''' <summary>
        ''' 特定増改築構造計算基準
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 特定増改築構造計算基準 As Boolean?

    End Class


    ''' <summary>
    ''' 建築物の高さ等
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要_建築物の高さ等

        ''' <summary>
        ''' 最高の高さ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 最高の高さ As Decimal?

        ''' <summary>
        ''' 最高の軒の高さ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 最高の軒の高さ As Decimal?

        ''' <summary>
        ''' 階数_地上
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 階数_地上 As Integer?

        ''' <summary>
        ''' 階数_地下
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 階数_地下 As Integer?

        ''' <summary>
        ''' 構造_主要
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 構造_主要 As String = String.Empty

        ''' <summary>
        ''' 構造_一部
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 構造_一部 As String = String.Empty

        ''' <summary>
        ''' 構造_区分
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 構造_区分 As String = String.Empty


    End Class

    ''' <summary>
    ''' 確認申請書_建築物_建築物独立部分概要
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class 確認申請書_建築物_建築物独立部分概要
        Implements IIndexable


        ''' <summary>
        ''' 建築物の高さ等
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築物の高さ等 As New 確認申請書_建築物_建築物独立部分概要_建築物の高さ等

        ''' <summary>
        ''' 特定構造計算基準又は特定増改築構造計算基準の別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 特定構造計算基準又は特定増改築構造計算基準の別 As New 確認申請書_建築物_建築物独立部分概要_特定構造計算基準又は特定増改築構造計算基準の別

        ''' <summary>
        ''' 構造計算の区分
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 構造計算の区分 As New 確認申請書_建築物_建築物独立部分概要_構造計算の区分

        ''' <summary>
        ''' 構造計算に用いたプログラム
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 構造計算に用いたプログラム As New 確認申請書_建築物_建築物独立部分概要_構造計算に用いたプログラム

        ''' <summary>
        ''' 備考
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 備考 As New 確認申請書_建築物_建築物独立部分概要_備考

        ''' <summary>
        ''' 番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 番号 As Integer? Implements IIndexable.番号

        ''' <summary>
        ''' 棟番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 棟番号 As Integer?

        ''' <summary>
        ''' 独立部分の名称
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 独立部分の名称 As String = String.Empty

        ''' <summary>
        ''' 延べ面積
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 延べ面積 As Decimal?

        ''' <summary>
        ''' 削除フラグ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 削除フラグ As Boolean?


        ''' <summary>
        ''' 建築基準法施行令第137条の2各号に定める基準の区分
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 建築基準法施行令第137条の2各号に定める基準の区分 As String = String.Empty


        ''' <summary>
        ''' すべてのプロパティが未入力かどうかを判断する関数
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' Returns True only when every field listed below is unfilled. A string counts as
            ' unfilled only when it is Nothing or "", so a single space counts as input. Numbers
            ' count as unfilled only when Nothing, so a stored 0 in 延べ面積 or 階数_地下 makes the record
            ' non-empty.
            If String.IsNullOrEmpty(独立部分の名称) AndAlso
                延べ面積 Is Nothing AndAlso
                建築物の高さ等.最高の高さ Is Nothing AndAlso
                建築物の高さ等.最高の軒の高さ Is Nothing AndAlso
                建築物の高さ等.階数_地上 Is Nothing AndAlso
                建築物の高さ等.階数_地下 Is Nothing AndAlso
                String.IsNullOrEmpty(建築物の高さ等.構造_主要) AndAlso
                String.IsNullOrEmpty(建築物の高さ等.構造_一部) AndAlso
                (Not 特定構造計算基準又は特定増改築構造計算基準の別.特定構造計算基準.HasValue OrElse Not 特定構造計算基準又は特定増改築構造計算基準の別.特定構造計算基準.Value) AndAlso
                (Not 特定構造計算基準又は特定増改築構造計算基準の別.特定増改築構造計算基準.HasValue OrElse Not 特定構造計算基準又は特定増改築構造計算基準の別.特定増改築構造計算基準.Value) AndAlso
                (Not 構造計算の区分.建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.HasValue OrElse Not 構造計算の区分.建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Value) AndAlso
                (Not 構造計算の区分.建築基準法施行令第81条第2項第1号イに掲げる構造計算.HasValue OrElse Not 構造計算の区分.建築基準法施行令第81条第2項第1号イに掲げる構造計算.Value) AndAlso
                (Not 構造計算の区分.建築基準法施行令第81条第2項第1号ロに掲げる構造計算.HasValue OrElse Not 構造計算の区分.建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Value) AndAlso
                (Not 構造計算の区分.建築基準法施行令第81条第2項第2号イに掲げる構造計算.HasValue OrElse Not 構造計算の区分.建築基準法施行令第81条第2項第2号イに掲げる構造計算.Value) AndAlso
                (Not 構造計算の区分.建築基準法施行令第81条第3項に掲げる構造計算.HasValue OrElse Not 構造計算の区分.建築基準法施行令第81条第3項に掲げる構造計算.Value) AndAlso
                String.IsNullOrEmpty(構造計算に用いたプログラム.名称) AndAlso
                (Not 構造計算に用いたプログラム.区分.認定を受けたプログラム.HasValue OrElse Not 構造計算に用いたプログラム.区分.認定を受けたプログラム.Value) AndAlso
                (Not 構造計算に用いたプログラム.区分.その他のプログラム.HasValue OrElse Not 構造計算に用いたプログラム.区分.その他のプログラム.Value) AndAlso
                String.IsNullOrEmpty(構造計算に用いたプログラム.大臣認定番号) AndAlso
                 String.IsNullOrEmpty(建築基準法施行令第137条の2各号に定める基準の区分) AndAlso
                String.IsNullOrEmpty(備考.備考) AndAlso
                String.IsNullOrEmpty(備考.変更概要) Then
                Return True
            Else
                Return False
            End If
        End Function


    End Class


    ''' <summary>
    ''' Unlike the 確認申請書 classes above, this class and the other 第二面 classes carry no Serializable
    ''' attribute. Binary serialization of an object graph that holds one of them throws
    ''' SerializationException.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面_建築確認

        ''' <summary>
        ''' 検査機関
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 検査機関 As String = String.Empty

        ''' <summary>
        ''' 確認済証番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 確認済証番号 As String = String.Empty

        ''' <summary>
        ''' 確認済証交付年月日
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 確認済証交付年月日 As Date?

        ''' <summary>
        ''' 確認済証交付者
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 確認済証交付者 As String = String.Empty


    End Class

    ''' <summary>
    ''' Each date may be Nothing on its own. Nothing here orders them, so an end date before the
    ''' start date is stored as given.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面_仮使用期間

        ''' <summary>
        ''' 仮使用開始日
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 仮使用開始日 As Date?

        ''' <summary>
        ''' 仮使用終了日
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 仮使用終了日 As Date?
    End Class

    ''' <summary>
    ''' The address is split into 郵便番号, 都道府県, 市区郡, 区町村 and 番地, the same parts as the 敷地の位置 classes,
    ''' but as a separate type with 所在地_ prefixes. Values move between them only field by field.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面_設置する建築物または工作物

        ''' <summary>
        ''' 所在地_郵便番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 所在地_郵便番号 As String = String.Empty

        ''' <summary>
        ''' 所在地_都道府県
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 所在地_都道府県 As String = String.Empty

        ''' <summary>
        ''' 所在地_市区郡
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 所在地_市区郡 As String = String.Empty

        ''' <summary>
        ''' 所在地_区町村
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 所在地_区町村 As String = String.Empty

        ''' <summary>
        ''' 所在地_番地
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 所在地_番地 As String = String.Empty

        ''' <summary>
        ''' 名称のフリガナ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 名称のフリガナ As String = String.Empty

        ''' <summary>
        ''' 名称
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 名称 As String = String.Empty

    End Class


    ''' <summary>
    ''' This has the same fields as 仮使用認定申請書_第二面_敷地の位置_住居表示 but is a distinct type, so one cannot be
    ''' assigned to the other. Copying needs each of the five fields set one by one.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面_敷地の位置_地名地番
        ''' <summary>
        ''' 郵便番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 郵便番号 As String = String.Empty

        ''' <summary>
        ''' 都道府県
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 都道府県 As String = String.Empty

        ''' <summary>
        ''' 市区郡
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 市区郡 As String = String.Empty

        ''' <summary>
        ''' 区町村
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 区町村 As String = String.Empty

        ''' <summary>
        ''' 番地
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 番地 As String = String.Empty

    End Class

    ''' <summary>
    ''' This has the same fields as 地名地番 and is kept as its own type, so 敷地の位置 always holds two
    ''' independent address records. Editing one never changes the other.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面_敷地の位置_住居表示
        ''' <summary>
        ''' 郵便番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 郵便番号 As String = String.Empty

        ''' <summary>
        ''' 都道府県
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 都道府県 As String = String.Empty

        ''' <summary>
        ''' 市区郡
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 市区郡 As String = String.Empty

        ''' <summary>
        ''' 区町村
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 区町村 As String = String.Empty

        ''' <summary>
        ''' 番地
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 番地 As String = String.Empty

    End Class


    ''' <summary>
    ''' Both parts are created with New, so a fresh instance already holds two blank address
    ''' records. Callers can set nested fields directly without creating them first, and either part
    ''' may stay entirely blank.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面_敷地の位置


        ''' <summary>
        ''' 地名地番
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 地名地番 As New 仮使用認定申請書_第二面_敷地の位置_地名地番

        ''' <summary>
        ''' 住居表示
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property 住居表示 As New 仮使用認定申請書_第二面_敷地の位置_住居表示

    End Class

End Namespace
