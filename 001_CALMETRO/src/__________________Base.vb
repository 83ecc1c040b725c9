''' <summary>
''' Fixes EntityMasterControl to the 建築工事届_工事施工者_設計者又は代理者 entity type and adds no members of its
''' own.
''' </summary>
Public Class 入力フォーム_建築工事届_建築主等_Base
    Inherits EntityMasterControl(Of CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者)

End Class
