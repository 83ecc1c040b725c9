''' <summary>
''' Binds the index-control base to 建築工事届_一の建築物ごとの内容 entities and adds no members.
''' </summary>
Public Class 入力フォーム_他の一の建築物ごとの内容_Base
    Inherits RequestInputIndexControl(Of Entity.建築工事届_一の建築物ごとの内容)

End Class
