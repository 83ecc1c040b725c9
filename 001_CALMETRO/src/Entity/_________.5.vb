' Data model groups for the second face of the construction notice. Each class holds fields with
' no logic: groups of Boolean? flags, a pair of dates, and strings. 建築工事届_第二面_建築主 and
' 建築工事届_第二面_敷地の位置 create their nested groups inline with As New, so those properties are non-null
' after construction unless a caller reassigns them.
Namespace Entity
    Public Class 建築工事届_第二面_建築主
        Public Sub New()

        End Sub
        ''' <summary>
        ''' As New initializers run during construction, before the empty constructor body executes.
        ''' </summary>
        Public Overloads Property 種別 As New 建築工事届_第二面_建築主_種別
        Public Overloads Property 資本の額又は出資の総額 As New 建築工事届_第二面_建築主_資本の額又は出資の総額

    End Class

    Public Class 建築工事届_第二面_建築主_種別
        Public Sub New()

        End Sub
        ''' <summary>
        ''' No rule ties these flags together, so several can be True at once or all can stay
        ''' Nothing.
        ''' </summary>
        Public Property 国 As Boolean?
        Public Property 都道府県 As Boolean?
        Public Property 市区町村 As Boolean?
        Public Property 会社 As Boolean?
        Public Property 会社でない団体 As Boolean?
        Public Property 個人 As Boolean?
    End Class

    Public Class 建築工事届_第二面_敷地の位置
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Starts as String.Empty, so a fresh instance has no Nothing text here.
        ''' </summary>
        Public Overloads Property 地名地番 As String = String.Empty
        Public Overloads Property 都市計画 As New 建築工事届_第二面_敷地の位置_都市計画


    End Class

    Public Class 建築工事届_第二面_敷地の位置_都市計画
        Public Sub New()

        End Sub
        Public Property 市街化区域 As Boolean?
        Public Property 市街化調整区域 As Boolean?
        Public Property 区域区分非設定都市計画区域 As Boolean?
        Public Property 準都市計画区域 As Boolean?
        Public Property 都市計画区域及び準都市計画区域外 As Boolean?

    End Class

    Public Class 建築工事届_第二面_工事種別
        Public Sub New()

        End Sub
        Public Property 新築 As Boolean?
        Public Property 増築 As Boolean?
        Public Property 改築 As Boolean?
        Public Property 移転 As Boolean?
    End Class

    Public Class 建築工事届_第二面_主要用途
        Public Sub New()

        End Sub
        Public Overloads Property 主要用途 As String = String.Empty
        Public Overloads Property 居住専用建築物 As String = String.Empty
        Public Overloads Property 居住産業併用建築物 As String = String.Empty
        Public Overloads Property 産業専用建築物 As String = String.Empty
    End Class

    Public Class 建築工事届_第二面_工事予定期間
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Both dates start as Nothing, and each can be set independently of the other.
        ''' </summary>
        Public Property 工事着手予定年月日 As Nullable(Of Date)
        Public Property 工事完了予定年月日 As Nullable(Of Date)
    End Class
End Namespace
