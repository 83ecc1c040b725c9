Public Class 入力フォーム_棟概要_Base
    Inherits EntityMasterControl(Of Entity.確認申請書_建築物_建築物別概要)
End Class
