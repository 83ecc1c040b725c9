''' <summary>
''' Closes EntityMasterControl over 建築工事届_一の建築物ごとの内容 and adds no members.
''' </summary>
Public Class 入力フォーム_一の建築物ごとの内容_Base
    Inherits EntityMasterControl(Of Entity.建築工事届_一の建築物ごとの内容)

End Class
