' Carries floor-area figures as a flat set of nullable decimals grouped in threes by a shared
' prefix: a 申請部分 value, a 申請以外の部分 value and a _合計 value, with a standalone 容積率 at the end. Nothing
' here computes or checks anything, so whoever fills the object supplies every value. A property
' left unset stays Nothing, which a reader can tell apart from an entered zero.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_延べ面積

    ''' <summary>
    ''' Each _合計 is stored, not derived: setting 申請部分 to 100 and 申請以外の部分 to 50 leaves 建築物全体_合計 at
    ''' Nothing until something assigns it 150.
    ''' </summary>
    Public Property 建築物全体_申請部分 As Decimal?
    Public Property 建築物全体_申請以外の部分 As Decimal?
    Public Property 建築物全体_合計 As Decimal?
    Public Property 地階の住宅の部分_申請部分 As Decimal?
    Public Property 地階の住宅の部分_申請以外の部分 As Decimal?
    Public Property 地階の住宅の部分_合計 As Decimal?
    Public Property エレベーターの昇降路の部分_申請部分 As Decimal?
    Public Property エレベーターの昇降路の部分_申請以外の部分 As Decimal?
    Public Property エレベーターの昇降路の部分_合計 As Decimal?
    Public Property 共同住宅の共用の廊下等の部分_申請部分 As Decimal?
    Public Property 共同住宅の共用の廊下等の部分_申請以外の部分 As Decimal?
    Public Property 共同住宅の共用の廊下等の部分_合計 As Decimal?
    Public Property 認定機械室等の部分_申請部分 As Decimal?
    Public Property 認定機械室等の部分_申請以外の部分 As Decimal?
    Public Property 認定機械室等の部分_合計 As Decimal?
    Public Property 自動車車庫等の部分_申請部分 As Decimal?
    Public Property 自動車車庫等の部分_申請以外の部分 As Decimal?
    Public Property 自動車車庫等の部分_合計 As Decimal?
    Public Property 備蓄倉庫の部分_申請部分 As Decimal?
    Public Property 備蓄倉庫の部分_申請以外の部分 As Decimal?
    Public Property 備蓄倉庫の部分_合計 As Decimal?
    Public Property 蓄電池の設置部分_申請部分 As Decimal?
    Public Property 蓄電池の設置部分_申請以外の部分 As Decimal?
    Public Property 蓄電池の設置部分_合計 As Decimal?
    Public Property 自家発電設備の設置部分_申請部分 As Decimal?
    Public Property 自家発電設備の設置部分_申請以外の部分 As Decimal?
    Public Property 自家発電設備の設置部分_合計 As Decimal?
    Public Property 貯水槽の設置部分_申請部分 As Decimal?
    Public Property 貯水槽の設置部分_申請以外の部分 As Decimal?
    Public Property 貯水槽の設置部分_合計 As Decimal?
    Public Property 宅配ボックスの設置部分_申請部分 As Decimal?
    Public Property 宅配ボックスの設置部分_申請以外の部分 As Decimal?
    Public Property 宅配ボックスの設置部分_合計 As Decimal?
    Public Property その他の不算入部分_申請部分 As Decimal?
    Public Property その他の不算入部分_申請以外の部分 As Decimal?
    Public Property その他の不算入部分_合計 As Decimal?
    Public Property 住宅の部分_申請部分 As Decimal?
    Public Property 住宅の部分_申請以外の部分 As Decimal?
    Public Property 住宅の部分_合計 As Decimal?
    Public Property 老人ホームに類するものの部分_申請部分 As Decimal?
    Public Property 老人ホームに類するものの部分_申請以外の部分 As Decimal?
    Public Property 老人ホームに類するものの部分_合計 As Decimal?
    Public Property 延べ面積_申請部分 As Decimal?
    Public Property 延べ面積_申請以外の部分 As Decimal?
    Public Property 延べ面積_合計 As Decimal?
    ''' <summary>
    ''' 容積率 stands outside the three-part pattern, and no code here ties it to the 延べ面積 values
    ''' above.
    ''' </summary>
    Public Property 容積率 As Decimal?

  End Class

End Namespace
