''' <summary>
''' Fixes the generic EntityMasterControl to the Entity.建築主_設置者_築造主 type, adding no members of its
''' own.
''' </summary>
Public Class 入力フォーム_建築主_設置者_築造主_Base
    Inherits EntityMasterControl(Of Entity.建築主_設置者_築造主)

End Class
