Option Strict On

Namespace Entity

''' <summary>
''' Serializable record whose strings start as String.Empty and whose nullable numbers and flag
''' start as Nothing, so a newly created instance reports IsEmpty True.
''' </summary>
<Serializable()>
Public Class 昇降機の概要
    Implements IIndexable

    ''' <summary>
    ''' 番号 is not read by IsEmpty, so a record that carries only a number still counts as empty.
    ''' </summary>
    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 種別選択() As String = String.Empty
    Public Property 種別() As String = String.Empty
    Public Property 用途選択() As String = String.Empty
    Public Property 用途() As String = String.Empty
    Public Property 積載荷重() As Nullable(Of Decimal)
    Public Property 最大定員() As Nullable(Of Decimal)
    Public Property 定格速度_UP() As Nullable(Of Decimal)
    Public Property 定格速度_DN() As Nullable(Of Decimal)
    Public Property 定格速度_上昇下降速度が異なる() As Nullable(Of Boolean)
    ''' <summary>
    ''' Unlike the other strings this has no initializer and starts as Nothing; IsEmpty treats
    ''' Nothing and an empty string alike.
    ''' </summary>
    Public Property 定格速度_自由記載() As String
    Public Property その他必要な事項() As String = String.Empty
    Public Property 認証番号() As String = String.Empty

    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty

        ' 種別選択, 用途選択 and 定格速度_DN are not checked. Convert.ToBoolean turns Nothing into False, so
        ' an unset flag and False both count as empty.
        If String.IsNullOrEmpty(種別) AndAlso String.IsNullOrEmpty(用途) AndAlso _
               (積載荷重 Is Nothing) AndAlso _
               (最大定員 Is Nothing) AndAlso _
               (定格速度_UP Is Nothing) AndAlso _
               Convert.ToBoolean(定格速度_上昇下降速度が異なる) = False AndAlso _
               String.IsNullOrEmpty(定格速度_自由記載) AndAlso _
               String.IsNullOrEmpty(その他必要な事項) AndAlso _
               String.IsNullOrEmpty(認証番号) Then
            ' For example, a record whose only value is 定格速度_DN = 60 still returns True here.
            Return True
        End If

        Return False
    End Function

End Class

End Namespace
