Namespace Entity
''' <summary>
''' Each role keeps one primary entry plus a list for any further entries. Every property is created
''' with the instance, so a new second page never holds Nothing. The advisor on equipment
''' supervision reuses the type 建築設備の設計に関し意見を聴いた者.
''' </summary>
Public Class 完了検査申請書_第二面
    '第二面
    ''' <summary>
    ''' 建築主、設置者又は築造主
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築主_設置者又は築造主 As New 建築主_設置者_築造主
    ''' <summary>
    ''' その他の建築主、設置者又は築造主
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他の建築主_設置者又は築造主 As New List(Of 建築主_設置者_築造主)
    ''' <summary>
    ''' 代理者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 代理者 As New 代理者_設計者_工事監理者
    ''' <summary>
    ''' 設計者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 設計者 As New 代理者_設計者_工事監理者
    ''' <summary>
    ''' その他の設計者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他の設計者 As New List(Of 代理者_設計者_工事監理者)
    ''' <summary>
    ''' 工事監理者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事監理者 As New 代理者_設計者_工事監理者
    ''' <summary>
    ''' その他の工事監理者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他の工事監理者 As New List(Of 代理者_設計者_工事監理者)
    ''' <summary>
    ''' 建築設備の工事監理に関し意見を聴いた者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築設備の工事監理に関し意見を聴いた者 As New 建築設備の設計に関し意見を聴いた者
    ''' <summary>
    ''' その他の建築設備の工事監理に関し意見を聴いた者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他の建築設備の工事監理に関し意見を聴いた者 As New List(Of 建築設備の設計に関し意見を聴いた者)
    ''' <summary>
    ''' 工事施工者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事施工者 As New 工事施工者
    ''' <summary>
    ''' その他の工事施工者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他の工事施工者 As New List(Of 工事施工者)
    ''' <summary>
    ''' 備考
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 備考 As New 完了検査申請書_第二面_備考
End Class
''' <summary>
''' 第二面の備考の文字情報群です。
''' </summary>
''' <remarks></remarks>
Public Class 完了検査申請書_第二面_備考
    ''' <summary>
    ''' 建築物の名称又は工作物の名称又は工事名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築物の名称又は工作物の名称又は工事名 As String = String.Empty
    ''' <summary>
    ''' 備考
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 備考 As String = String.Empty
End Class
End Namespace
