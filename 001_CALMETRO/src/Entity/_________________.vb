' Records one person consulted on the building-equipment design, with scope flags, contact
' details, a registration number and the drawings consulted on; IsEmpty reports a blank entry.
Option Strict On

Namespace Entity

Public Class 建築設備の設計に関し意見を聴いた者
    Implements IIndexable

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 建築物() As Nullable(Of Boolean)
    Public Property 昇降機() As Nullable(Of Boolean)
    Public Property 工作物() As Nullable(Of Boolean)
    Public Property 氏名() As String = String.Empty
    Public Property 勤務先() As String = String.Empty
    Public Property 郵便番号() As String = String.Empty
    Public Property 所在地_都道府県() As String = String.Empty
    Public Property 所在地_市区郡() As String = String.Empty
    Public Property 所在地_区町村() As String = String.Empty
    Public Property 所在地_番地() As String = String.Empty
    Public Property 電話番号() As String = String.Empty
    Public Property 登録番号() As String = String.Empty
    Public Property 意見を聴いた設計図書() As String = String.Empty

    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' All ten text fields must be Nothing or empty for True; 番号 and the three flags are not
        ' checked, so an entry with only 建築物 = True still counts as empty.
        Return (String.IsNullOrEmpty(氏名)) _
                AndAlso (String.IsNullOrEmpty(勤務先)) _
                AndAlso (String.IsNullOrEmpty(郵便番号)) _
                AndAlso (String.IsNullOrEmpty(所在地_都道府県)) _
                AndAlso (String.IsNullOrEmpty(所在地_市区郡)) _
                AndAlso (String.IsNullOrEmpty(所在地_区町村)) _
                AndAlso (String.IsNullOrEmpty(所在地_番地)) _
                AndAlso (String.IsNullOrEmpty(電話番号)) _
                AndAlso (String.IsNullOrEmpty(登録番号)) _
                AndAlso (String.IsNullOrEmpty(意見を聴いた設計図書))
    End Function
End Class

End Namespace
