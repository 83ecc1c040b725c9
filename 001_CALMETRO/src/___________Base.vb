''' <summary>
''' Form base for editing 確認申請書_建築物_建築物の階別概要 entities through EntityMasterControl.
''' </summary>
Public Class 入力フォーム_階概要_Base
    Inherits EntityMasterControl(Of Entity.確認申請書_建築物_建築物の階別概要)

End Class
