Option Explicit On

Imports CALMETRO.Entity

Public Class 入力フォーム_住宅部分の概要_Base
    Inherits EntityMasterControl(Of 建築工事届_住宅部分の概要)

End Class
