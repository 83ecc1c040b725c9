' Plain data holder: one nullable flag and two nullable decimal measurements.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_道路

    Public Property 建築基準法第43条第1項ただし書の許可あり As Boolean?

    Public Property 幅員 As Decimal?

    Public Property 敷地と接している部分の長さ As Decimal?

  End Class

End Namespace
