' Fixes the generic EntityMasterControl to 工事施工者 entities, adding no members.
Imports CALMETRO.Entity
Public Class 入力フォーム_工事施工者_Base
    Inherits EntityMasterControl(Of 工事施工者)

    ''' <summary>
    ''' Adds no setup beyond the implicit base constructor call.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
