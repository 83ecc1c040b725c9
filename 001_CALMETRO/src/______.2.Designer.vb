Partial Class 入力フォーム_工作物の概要_Base
    Inherits CALMETRO.EntityMasterControl(Of CALMETRO.Entity.工作物の概要)

End Class
