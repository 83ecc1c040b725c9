''' <summary>
''' 建築工事届（Excel）の建築物別概要一棟分を書き込むセル番地
''' </summary>
Public Class 建築物別概要_Address

    ''' <summary>番号のセル</summary>
    Public ReadOnly Property 番号 As String
    ''' <summary>工事部分の床面積の合計のセル</summary>
    Public ReadOnly Property 工事部分の床面積の合計 As String
    ''' <summary>新築工事の場合における地上の階数のセル</summary>
    Public ReadOnly Property 新築工事の場合における地上の階数 As String
    ''' <summary>新築工事の場合における地下の階数のセル</summary>
    Public ReadOnly Property 新築工事の場合における地下の階数 As String

    ''' <summary>
    ''' Stores the four cell addresses exactly as passed, without checking their format, and they
    ''' cannot change afterwards because every property is read-only.
    ''' </summary>
    Public Sub New(ByVal 番号 As String, ByVal 工事部分の床面積の合計 As String, ByVal 新築工事の場合における地上の階数 As String, ByVal 新築工事の場合における地下の階数 As String)
        Me.番号 = 番号
        Me.工事部分の床面積の合計 = 工事部分の床面積の合計
        Me.新築工事の場合における地上の階数 = 新築工事の場合における地上の階数
        Me.新築工事の場合における地下の階数 = 新築工事の場合における地下の階数
    End Sub

End Class
