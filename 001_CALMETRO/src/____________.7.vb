''' <summary>
''' Binds the indexed request-input control base to per-floor building overview entities.
''' </summary>
Public Class 入力フォーム_他の階概要_Base
    Inherits RequestInputIndexControl(Of Entity.確認申請書_建築物_建築物の階別概要)
End Class
