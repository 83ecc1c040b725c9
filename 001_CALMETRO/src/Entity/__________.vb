Namespace Entity
''' <summary>
''' One row of the supervision status table. 番号 comes from IIndexable and gives the row its
''' position.
''' </summary>
Public Class 工事監理の状況
    Implements IIndexable
    ''' <summary>
    ''' 番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号
    ''' <summary>
    ''' 項目名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 項目名 As String = String.Empty
    ''' <summary>
    ''' 確認を行った部位（材料の種類等）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 確認を行った部位_材料の種類等 As String = String.Empty
    ''' <summary>
    ''' 照合内容
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 照合内容 As String = String.Empty
    ''' <summary>
    ''' 照合を行った設計図書
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 照合を行った設計図書 As String = String.Empty
    ''' <summary>
    ''' 設計図書の内容について設計者に確認した事項
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 設計図書の内容について設計者に確認した事項 As String = String.Empty
    ''' <summary>
    ''' 照合方法
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 照合方法 As String = String.Empty
    ''' <summary>
    ''' 照合結果（不適の場合には建築主に対して行った報告の内容）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 照合結果_不適の場合には建築主に対して行った報告の内容 As String = String.Empty

    ''' <summary>
    ''' 番号 and 項目名 are not checked, so a row with only a number and an item name still counts as
    ''' empty. A value made only of spaces counts as entered, because IsNullOrEmpty does not trim.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        Return String.IsNullOrEmpty(_確認を行った部位_材料の種類等) _
            AndAlso String.IsNullOrEmpty(_照合内容) _
            AndAlso String.IsNullOrEmpty(_照合を行った設計図書) _
            AndAlso String.IsNullOrEmpty(_設計図書の内容について設計者に確認した事項) _
            AndAlso String.IsNullOrEmpty(_照合方法) _
            AndAlso String.IsNullOrEmpty(_照合結果_不適の場合には建築主に対して行った報告の内容)
    End Function
End Class
End Namespace
