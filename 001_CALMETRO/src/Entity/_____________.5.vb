Namespace Entity
''' <summary>
''' Agent, designer or site supervisor record. Several properties are aliases that share storage.
''' </summary>
Public Class 代理者_設計者_工事監理者
    Implements IIndexable
    ''' <summary>
    ''' A 氏名 equal to this value is treated like a blank name by IsEmpty.
    ''' </summary>
    Public Const NotSet As String = "未定"

    ''' <summary>
    ''' 番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 番号() As System.Nullable(Of Integer) Implements IIndexable.番号

    ''' <summary>
    ''' 未定フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 未定フラグ() As Nullable(Of Boolean)

    ''' <summary>
    ''' 建築物かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築物() As Nullable(Of Boolean)

    ''' <summary>
    ''' 昇降機かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 昇降機() As Nullable(Of Boolean)

    ''' <summary>
    ''' 工作物かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物() As Nullable(Of Boolean)


    ''' <summary>
    ''' 資格(種別)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 資格_種別() As String = String.Empty

    ''' <summary>
    ''' 資格(建設業許可)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 資格_建設業許可() As String = String.Empty

    ''' <summary>
    ''' 資格(登録番号)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 資格_登録番号() As String = String.Empty

    ''' <summary>
    ''' 氏名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 氏名() As String = String.Empty

    ''' <summary>
    ''' 建築士事務所名(種別)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士事務所名_種別() As String = String.Empty

    ''' <summary>
    ''' 建築士事務所名(建設業許可)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士事務所名_建設業許可() As String = String.Empty

    ''' <summary>
    ''' 建築士事務所名(登録番号)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士事務所名_登録番号() As String = String.Empty

    ''' <summary>
    ''' 建築士事務所名(事務所名)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士事務所名_事務所名() As String = String.Empty

    ''' <summary>
    ''' 会社名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 会社名() As String
        Get
            ' Alias of 建築士事務所名_事務所名. Setting either one changes both, and IsEmpty checks only the
            ' backing property.
            Return 建築士事務所名_事務所名
        End Get
        Set(value As String)
            建築士事務所名_事務所名 = value
        End Set
    End Property

    ''' <summary>
    ''' 郵便番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 郵便番号() As String = String.Empty

    ''' <summary>
    ''' 所在地(都道府県)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 所在地_都道府県() As String = String.Empty

    ''' <summary>
    ''' 所在地(市区郡)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 所在地_市区郡() As String = String.Empty


    ''' <summary>
    ''' 所在地(区町村)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 所在地_区町村() As String = String.Empty

    ''' <summary>
    ''' 所在地(番地)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 所在地_番地() As String = String.Empty

    ''' <summary>
    ''' 電話番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 電話番号() As String = String.Empty

    ''' <summary>
    ''' ファックス番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ファックス番号() As String
        Get
            Return m_ファックス番号
        End Get
        Set(value As String)
            m_ファックス番号 = value
        End Set
    End Property
    Dim m_ファックス番号 As String = String.Empty

    ''' <summary>
    ''' 作成又は確認した設計図書
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 作成又は確認した設計図書() As String = String.Empty

    ''' <summary>
    ''' 作成した設計図書
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 作成した設計図書() As String
        Get
            ' Alias of 作成又は確認した設計図書. Both names read and write the same value.
            Return 作成又は確認した設計図書
        End Get
        Set(value As String)
            作成又は確認した設計図書 = value
        End Set
    End Property

    ''' <summary>
    ''' 工事と照合する設計図書
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事と照合する設計図書() As String = String.Empty

    ''' <summary>
    ''' 工事と照合した設計図書
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事と照合した設計図書() As String
        Get
            ' Alias of 工事と照合する設計図書. Both names read and write the same value.
            Return 工事と照合する設計図書
        End Get
        Set(value As String)
            工事と照合する設計図書 = value
        End Set
    End Property

    ''' <summary>
    ''' 構造設計資格番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 構造設計資格番号() As String = String.Empty

    ''' <summary>
    ''' 設備設計資格番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 設備設計資格番号() As String = String.Empty

    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' Any real 氏名 makes the record non-empty, whatever the other fields hold. Only a blank or
        ' 未定 name falls through to the field-by-field check.
        If String.IsNullOrEmpty(氏名) OrElse 氏名 = NotSet Then
            ' For example, 氏名 = "未定" with every other string blank gives True, but the same record
            ' with 郵便番号 filled gives False. 番号, 未定フラグ and the three Boolean flags are not checked.
            ' The alias properties are covered through their backing fields.
            Return String.IsNullOrEmpty(資格_種別) AndAlso
                    String.IsNullOrEmpty(資格_建設業許可) AndAlso
                    String.IsNullOrEmpty(資格_登録番号) AndAlso
                    String.IsNullOrEmpty(建築士事務所名_種別) AndAlso
                    String.IsNullOrEmpty(建築士事務所名_建設業許可) AndAlso
                    String.IsNullOrEmpty(建築士事務所名_登録番号) AndAlso
                    String.IsNullOrEmpty(建築士事務所名_事務所名) AndAlso
                    String.IsNullOrEmpty(郵便番号) AndAlso
                    String.IsNullOrEmpty(所在地_都道府県) AndAlso
                    String.IsNullOrEmpty(所在地_市区郡) AndAlso
                    String.IsNullOrEmpty(所在地_区町村) AndAlso
                    String.IsNullOrEmpty(所在地_番地) AndAlso
                    String.IsNullOrEmpty(電話番号) AndAlso
                    String.IsNullOrEmpty(ファックス番号) AndAlso
                    String.IsNullOrEmpty(作成又は確認した設計図書) AndAlso
                    String.IsNullOrEmpty(工事と照合する設計図書) AndAlso
                    String.IsNullOrEmpty(設備設計資格番号) AndAlso
                    String.IsNullOrEmpty(構造設計資格番号)
        End If
        ' Reached only when 氏名 holds a value other than NotSet.
        Return False
    End Function

End Class
End Namespace
