''' <summary>
''' Empty base class specializing EntityMasterControl for 特定工程工事終了予定年月日 entities.
''' </summary>
Public Class 入力フォーム_特定工程終了予定年月日_Base
    Inherits EntityMasterControl(Of CALMETRO.Entity.特定工程工事終了予定年月日)

End Class
