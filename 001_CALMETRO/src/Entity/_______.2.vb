Imports System.Xml.Serialization

Namespace Entity

    ''' <summary>
    ''' 完了検査申請書のデータ
    ''' </summary>
    ''' <remarks></remarks>
    Public Class 完了検査申請書
#Region "様式第一面データ"
        ''' <summary>
        ''' 完了検査申請書第一面データ
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 第一面 As New 申請書_表紙
#End Region

#Region "様式７－二面データ"

        ''' <summary>
        ''' 完了検査申請書第二面データ
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 第二面 As New 完了検査申請書_第二面
#End Region

#Region "様式７ー三面データ"

        ''' <summary>
        ''' 完了検査申請書第三面データ
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 第三面 As New 完了検査申請書_第三面
#End Region

#Region "様式７－四面データ"

        ''' <summary>
        ''' 完了検査申請書第四面データ
        ''' </summary>
        ''' <remarks></remarks>
        Public Property 第四面 As New 中間完了検査申請書_第四面

#End Region


    End Class
End Namespace
