' Holds the data of a delegation form (委任状) as plain objects that start with empty strings, new
' child objects and an empty list, so no property begins as Nothing except the nullable flags and
' dates. 委任状 combines the tasks being delegated, stored as nullable Boolean flags, with the
' building name, the lot, one 委任先 and one 委任者. Additional principals go in the その他の委任者 list.
' 委任状_委任者 exposes 番号 and IsEmpty through IIndexable.
Namespace Entity
    ''' <summary>
    ''' 委任状（完了検査業務）
    ''' </summary>
    Public Class 委任状
        ''' <summary>委任する業務</summary>
        Public Property 委任する業務 As New 委任状_委任する業務

        ''' <summary>建築物等の名称</summary>
        Public Property 建築物等の名称 As String = String.Empty
        ''' <summary>敷地の地名地番</summary>
        Public Property 敷地の地名地番 As String = String.Empty

        ''' <summary>委任先</summary>
        Public Property 委任先 As New 委任状_委任先
        ''' <summary>委任者</summary>
        Public Property 委任者 As New 委任状_委任者

        ''' <summary>その他の委任者</summary>
        Public Property その他の委任者 As New List(Of 委任状_委任者)
    End Class

    ''' <summary>
    ''' 委任状（完了検査業務）委任する業務
    ''' </summary>
    Public Class 委任状_委任する業務
        ''' <summary>確認申請業務</summary>
        Public Property 確認申請業務 As Boolean?
        ''' <summary>計画変更確認申請業務</summary>
        Public Property 計画変更確認申請業務 As Boolean?
        ''' <summary>中間検査申請業務</summary>
        Public Property 中間検査申請業務 As Boolean?
        ''' <summary>完了検査申請業務</summary>
        Public Property 完了検査申請業務 As Boolean?
        ''' <summary>仮使用認定申請業務</summary>
        Public Property 仮使用認定申請業務 As Boolean?
        ''' <summary>工事施工者届</summary>
        Public Property 工事施工者届 As Boolean?
        ''' <summary>工事監理者届</summary>
        Public Property 工事監理者届 As Boolean?
        ''' <summary>軽微な変更説明書</summary>
        Public Property 軽微な変更説明書 As Boolean?
    End Class

    ''' <summary>
    ''' 委任状（完了検査業務）委任先
    ''' </summary>
    Public Class 委任状_委任先
        ''' <summary>委任する代行者名</summary>
        Public Property 氏名 As String = String.Empty
        ''' <summary>委任する代行者会社名又は登録番号</summary>
        Public Property 会社名 As String = String.Empty

        ''' <summary>委任する代行者会社住所</summary>
        Public Property 住所 As String = String.Empty

    End Class

    ''' <summary>
    ''' 委任状（完了検査業務）委任者
    ''' </summary>
    Public Class 委任状_委任者
        Implements IIndexable
        ''' <summary>番号</summary>
        Public Property 番号 As Integer? Implements IIndexable.番号
        ''' <summary>委任する年月日</summary>
        Public Property 日付 As Date?
        ''' <summary>委任する方本人住所</summary>
        Public Property 住所 As String = String.Empty
        ''' <summary>委任する方本人氏名</summary>
        Public Property 氏名 As String = String.Empty
        ''' <summary>
        ''' Treats a principal row as empty only when it has no date, no name and no address. 番号 is
        ''' not checked, so a row with a number but none of these three values still counts as
        ''' empty.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' A row with 日付 = Nothing, 氏名 = "" and 住所 = "x" returns False, because AndAlso needs
            ' every test to pass. A null string and an empty string are treated the same.
            Return 日付 Is Nothing AndAlso String.IsNullOrEmpty(氏名) AndAlso String.IsNullOrEmpty(Me.住所)
        End Function
    End Class

End Namespace
