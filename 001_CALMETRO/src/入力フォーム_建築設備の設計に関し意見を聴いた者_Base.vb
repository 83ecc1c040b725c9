''' <summary>
''' Closes EntityMasterControl over 建築設備の設計に関し意見を聴いた者 and adds no members.
''' </summary>
Public Class 入力フォーム_建築設備の設計に関し意見を聴いた者_Base
    Inherits EntityMasterControl(Of Entity.建築設備の設計に関し意見を聴いた者)

End Class
