''' <summary> 
''' 入力フォーム_建築物独立部分概要_Base
''' </summary> 
Public Class 入力フォーム_建築物独立部分概要_Base
    Inherits EntityMasterControl(Of Entity.確認申請書_建築物_建築物独立部分概要)

End Class
