' Two nullable counts; Nothing means not entered, which is distinct from zero.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_建築物の数

    Public Property 申請に係る建築物の数 As Integer?
    Public Property 同一敷地内の他の建築物の数 As Integer?

  End Class

End Namespace
