Partial Class マスタ設定画面
    Inherits CALMETRO.MasterControl

End Class
