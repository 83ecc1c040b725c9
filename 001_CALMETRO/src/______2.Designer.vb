Option Strict On

'''<summary>
'''入力フォーム_工作物の概要2 の概要の説明です
'''</summary>
Partial Public Class 入力フォーム_工作物の概要2_Base
    Inherits EntityMasterControl(Of Entity.工作物の概要)

End Class
