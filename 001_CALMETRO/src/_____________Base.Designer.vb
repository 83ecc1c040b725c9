Partial Class 入力フォーム_工事施工者_Base
End Class
