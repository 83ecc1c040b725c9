''' <summary>
''' Base type binding the indexed additional-contractor input list to the 工事施工者 entity.
''' </summary>
Public Class 入力フォーム_他の工事施工者_Base
    Inherits RequestInputIndexControl(Of Entity.工事施工者)

End Class
