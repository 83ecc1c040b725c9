Partial Public Class 入力フォーム_棟概要
    Inherits 入力フォーム_棟概要_Base

End Class
