''' <summary>
''' Fixes EntityMasterControl to 昇降機の概要 entities and adds no members of its own.
''' </summary>
Public Class 入力フォーム_昇降機の概要_Base
    Inherits EntityMasterControl(Of Entity.昇降機の概要)

End Class
