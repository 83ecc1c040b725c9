''' <summary>
''' Fixes RequestInputIndexControl to 確認申請書_建築物_建築物別概要 entities and adds no members.
''' </summary>
Public Class 入力フォーム_他の棟概要_Base
    Inherits RequestInputIndexControl(Of Entity.確認申請書_建築物_建築物別概要)

End Class
