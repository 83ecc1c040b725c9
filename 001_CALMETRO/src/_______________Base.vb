''' <summary>
''' Base type binding the indexed additional-delegator input list to the 委任状_委任者 entity.
''' </summary>
Public Class 入力フォーム_その他の委任者_Base
    Inherits RequestInputIndexControl(Of Entity.委任状_委任者)

End Class
