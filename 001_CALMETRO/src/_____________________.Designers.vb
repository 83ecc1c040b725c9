Partial Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits CALMETRO.MasterControl

End Class
