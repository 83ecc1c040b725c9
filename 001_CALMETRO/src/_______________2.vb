''' <summary>
''' Base type binding this indexed structure-summary input list to the 工作物の概要 entity.
''' </summary>
Public Class 入力フォーム_他の工作物の概要2_Base
    Inherits RequestInputIndexControl(Of Entity.工作物の概要)

End Class
