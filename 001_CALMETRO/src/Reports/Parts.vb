' 申請書作成画面_確認申請書_建築物_第一面 が取り込む名前空間です。
Namespace Reports.Parts
End Namespace
