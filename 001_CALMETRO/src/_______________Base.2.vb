''' <summary>
''' Base type binding the indexed additional-applicant input list to the 申請者 entity.
''' </summary>
Public Class 入力フォーム_その他の申請者_Base
    Inherits RequestInputIndexControl(Of Entity.申請者)

End Class
