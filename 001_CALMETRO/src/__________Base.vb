' Empty base class specializing EntityMasterControl for 申請者, adding no members.
Imports CALMETRO.Entity
Public Class 入力フォーム_申請者_Base
    Inherits EntityMasterControl(Of 申請者)


End Class
