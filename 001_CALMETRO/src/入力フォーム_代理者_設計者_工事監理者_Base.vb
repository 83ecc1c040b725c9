''' <summary>
''' Closes EntityMasterControl over 代理者_設計者_工事監理者 and adds no members.
''' </summary>
Public Class 入力フォーム_代理者_設計者_工事監理者_Base
    Inherits EntityMasterControl(Of Entity.代理者_設計者_工事監理者)

End Class
