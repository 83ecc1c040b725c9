Namespace Reports
Partial Public Class 確認申請書_建築物_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャはデザイナーで必要です。
    'デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第3面))
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_蓄電池の設置部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_蓄電池の設置部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_蓄電池の設置部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_自家発電設備の設置部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_自家発電設備の設置部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_貯水槽の設置部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_貯水槽の設置部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_許可_認定等_許可_認定等_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_許可_認定等_許可_認定等_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途地域等_1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途地域等_2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途地域等_1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途地域等_2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途地域等_1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途地域等_2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_老人ホームに類するものの部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_許可_認定等_許可_認定等_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_宅配ボックスの設置部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_認定機械室等の部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_認定機械室等の部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_その他の不算入部分_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積_その他の不算入部分_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築面積_建築物全体_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築面積_建築物全体_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築面積_建築物全体_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = false
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Label4, Me.Line2, Me.Line3, Me.Label5, Me.TextBox_地名地番, Me.TextBox_住居表示, Me.TextBox_都市計画区域の内外の別等_都市計画区域内, Me.Label6, Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域, Me.Label7, Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域, Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定, Me.Label8, Me.TextBox_都市計画区域の内外の別等_準都市計画区域内, Me.Label9, Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外, Me.Label10, Me.Line4, Me.Label11, Me.TextBox_防火地域_防火地域, Me.Label12, Me.TextBox_防火地域_準防火地域, Me.Label13, Me.TextBox_防火地域_指定なし, Me.Label14, Me.Line5, Me.Label15, Me.Line6, Me.Label16, Me.Label17, Me.Label18, Me.TextBox_道路_敷地と接している部分の長さ, Me.TextBox_道路_幅員, Me.Line7, Me.Label21, Me.Label22, Me.Label23, Me.TextBox_敷地面積_敷地面積1_1, Me.TextBox_敷地面積_敷地面積1_3, Me.TextBox_敷地面積_敷地面積1_2, Me.TextBox_敷地面積_敷地面積1_4, Me.Label27, Me.Label33, Me.Label38, Me.Label44, Me.Label50, Me.Label51, Me.TextBox_敷地面積の合計1, Me.Label53, Me.TextBox_敷地面積_敷地面積の合計2, Me.Label55, Me.TextBox_敷地面積_敷地に建築可能な延べ面積を敷地面積で除した数値, Me.Label57, Me.TextBox_敷地面積_敷地に建築可能な建築面積を敷地面積で除した数値, Me.Label59, Me.TextBox_敷地面積_備考, Me.Line8, Me.Label60, Me.Label61, Me.TextBox_主要用途_区分, Me.Label62, Me.Line9, Me.Label63, Me.Label64, Me.TextBox_工事種別_新築, Me.TextBox_工事種別_増築, Me.Label65, Me.TextBox_工事種別_改築, Me.Label66, Me.TextBox_工事種別_移転, Me.Label67, Me.TextBox_工事種別_用途変更, Me.Label68, Me.TextBox_工事種別_大規模の修繕, Me.Label69, Me.TextBox_工事種別_大規模の模様替, Me.Label70, Me.Line10, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.TextBox_建築面積_建ぺい率, Me.Line11, Me.Label81, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Line12, Me.Label91, Me.Label92, Me.Label93, Me.TextBox_建築物の数_同一敷地内の他の建築物の数, Me.TextBox_建築物の数_申請に係る建築物の数, Me.Line13, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Line14, Me.Label100, Me.Label101, Me.Label102, Me.Line15, Me.Line16, Me.Line17, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.Line18, Me.Label107, Me.Line19, Me.Label108, Me.Line20, Me.TextBox_延べ面積_容積率, Me.Label133, Me.Label134, Me.TextBox_建築物の高さ等_最高の高さ_他の建築物, Me.Label138, Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物, Me.Label140, Me.TextBox_建築物の高さ等_階数_地上_他の建築物, Me.Label141, Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物, Me.Label143, Me.TextBox_建築物の高さ等_階数_地下_他の建築物, Me.Label144, Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物, Me.Label146, Me.Label148, Me.Label149, Me.TextBox_建築物の高さ等_構造_主要, Me.TextBox_建築物の高さ等_構造_一部, Me.TextBox_建築物の高さ等_特例の適用の有無_有, Me.Label151, Me.Label152, Me.TextBox_建築物の高さ等_特例の適用の有無_無, Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用, Me.Label153, Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用, Me.Label154, Me.Label155, Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用, Me.TextBox_工事着手予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数, Me.Label156, Me.Label157, Me.Label158, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程, Me.Label159, Me.TextBox_工事完了予定年月日, Me.TextBox_許可_認定等_許可_認定等_1, Me.TextBox_その他必要な事項, Me.TextBox_備考, Me.TextBox_主要用途_概要, Me.TextBox_延べ面積_延べ面積_合計, Me.Label130, Me.Label131, Me.Label132, Me.Label135, Me.TextBox_その他の区域_地域_地区又は街区, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.TextBox_建築面積_建築面積_申請部分, Me.TextBox_建築面積_建築面積_申請以外の部分, Me.TextBox_建築面積_建築面積_合計, Me.Label49, Me.Label78, Me.Label79, Me.Label82, Me.Label28, Me.TextBox_敷地面積_敷地面積2_1, Me.TextBox_敷地面積_敷地面積2_3, Me.TextBox_敷地面積_敷地面積2_2, Me.TextBox_敷地面積_敷地面積2_4, Me.Label32, Me.Label_用途地域等_1_1, Me.TextBox_敷地面積_用途地域等1, Me.TextBox_敷地面積_用途地域等3, Me.TextBox_敷地面積_用途地域等2, Me.TextBox_敷地面積_用途地域等4, Me.Label_用途地域等_2_4, Me.TextBox_敷地面積_建築物の容積率1, Me.TextBox_敷地面積_建築物の容積率3, Me.TextBox_敷地面積_建築物の容積率2, Me.TextBox_敷地面積_建築物の容積率4, Me.Label161, Me.Label54, Me.TextBox_敷地面積_建築物の建ぺい率1, Me.TextBox_敷地面積_建築物の建ぺい率3, Me.TextBox_敷地面積_建築物の建ぺい率2, Me.TextBox_敷地面積_建築物の建ぺい率4, Me.Label172, Me.Label178, Me.Label83, Me.Label109, Me.Label110, Me.Label111, Me.TextBox_延べ面積_建築物全体_申請部分, Me.TextBox_延べ面積_建築物全体_申請以外の部分, Me.TextBox_延べ面積_建築物全体_合計, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.TextBox_延べ面積_地階の住宅の部分_申請部分, Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分, Me.TextBox_延べ面積_地階の住宅の部分_合計, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分, Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分, Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計, Me.Label186, Me.Label187, Me.Label188, Me.Label189, Me.TextBox_延べ面積_自動車車庫等の部分_申請部分, Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分, Me.TextBox_延べ面積_自動車車庫等の部分_合計, Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.TextBox_延べ面積_住宅の部分_申請部分, Me.TextBox_延べ面積_住宅の部分_申請以外の部分, Me.TextBox_延べ面積_住宅の部分_合計, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日, Me.Label19, Me.Label20, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label52, Me.Label56, Me.Label58, Me.Label112, Me.PageBreak1, Me.Line21, Me.Label113, Me.Label114, Me.Label119, Me.Label120, Me.Label121, Me.TextBox_延べ面積_備蓄倉庫の部分_申請部分, Me.TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分, Me.TextBox_延べ面積_備蓄倉庫の部分_合計, Me.Label126, Me.Label127, Me.Label150, Me.Label162, Me.Label163, Me.TextBox_延べ面積_蓄電池の設置部分_申請部分, Me.TextBox_延べ面積_蓄電池の設置部分_申請以外の部分, Me.TextBox_延べ面積_蓄電池の設置部分_合計, Me.Label164, Me.Label165, Me.Label167, Me.Label170, Me.Label173, Me.TextBox_延べ面積_自家発電設備の設置部分_申請部分, Me.TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分, Me.TextBox_延べ面積_自家発電設備の設置部分_合計, Me.Label174, Me.Label175, Me.Label176, Me.Label177, Me.Label179, Me.TextBox_延べ面積_貯水槽の設置部分_申請部分, Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分, Me.TextBox_延べ面積_貯水槽の設置部分_合計, Me.TextBox_許可_認定等_許可_認定等_2, Me.TextBox_許可_認定等_許可_認定等_3, Me.Label_用途地域等_1_4, Me.Label_用途地域等_2_3, Me.Label_用途地域等_1_2, Me.Label_用途地域等_2_1, Me.Label_用途地域等_1_3, Me.Label_用途地域等_2_2, Me.Label26, Me.Label35, Me.Label24, Me.Label25, Me.Label36, Me.Label37, Me.Label29, Me.Label30, Me.Label31, Me.Label136, Me.Label137, Me.Label139, Me.Label80, Me.Label142, Me.Label145, Me.Label147, Me.Label160, Me.Label166, Me.Label168, Me.Label169, Me.Label171, Me.Label180, Me.Label181, Me.Label182, Me.Label34, Me.Label43, Me.Label183, Me.Label184, Me.Label185, Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分, Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分, Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計, Me.Label190, Me.Label191, Me.Label192, Me.Label197, Me.Label198, Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分, Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分, Me.TextBox_延べ面積_老人ホームに類するものの部分_合計, Me.TextBox_許可_認定等_許可_認定等_4, Me.Label199, Me.Label200, Me.Label201, Me.Label202, Me.Label203, Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分, Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分, Me.TextBox_延べ面積_宅配ボックスの設置部分_合計, Me.Label204, Me.Label205, Me.Label206, Me.Label207, Me.Label208, Me.TextBox_延べ面積_認定機械室等の部分_申請部分, Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分, Me.TextBox_延べ面積_認定機械室等の部分_合計, Me.Label209, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.TextBox_延べ面積_その他の不算入部分_申請部分, Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分, Me.TextBox_延べ面積_その他の不算入部分_合計, Me.Label214, Me.Label215, Me.Label216, Me.Label217, Me.Label218, Me.TextBox_建築面積_建築物全体_申請部分, Me.TextBox_建築面積_建築物全体_申請以外の部分, Me.TextBox_建築面積_建築物全体_合計})
        Me.Detail.Height = 19.68504!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.16!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第三面）"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 8.34!
        '
        'Label2
        '
        Me.Label2.Height = 0.16!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.59!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; ddo-char-set: 128"
        Me.Label2.Text = "建築物及びその敷地に関する事項"
        Me.Label2.Top = 0.344!
        Me.Label2.Width = 2.844!
        '
        'Line1
        '
        Me.Line1.Height = 1.192093E-07!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.504!
        Me.Line1.Width = 7.279529!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.87008!
        Me.Line1.Y1 = 0.5040001!
        Me.Line1.Y2 = 0.504!
        '
        'Label3
        '
        Me.Label3.Height = 0.16!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【1.地名地番】"
        Me.Label3.Top = 0.569!
        Me.Label3.Width = 0.8996065!
        '
        'Label4
        '
        Me.Label4.Height = 0.16!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5905512!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" &
    "8"
        Me.Label4.Text = "【2.住居表示】"
        Me.Label4.Top = 1.033071!
        Me.Label4.Width = 0.8996065!
        '
        'Line2
        '
        Me.Line2.Height = 5.960464E-08!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9880707!
        Me.Line2.Width = 7.279529!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.87008!
        Me.Line2.Y1 = 0.9880708!
        Me.Line2.Y2 = 0.9880707!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5905512!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.350071!
        Me.Line3.Width = 7.279529!
        Me.Line3.X1 = 0.5905512!
        Me.Line3.X2 = 7.87008!
        Me.Line3.Y1 = 1.350071!
        Me.Line3.Y2 = 1.350071!
        '
        'Label5
        '
        Me.Label5.Height = 0.16!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5905512!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" &
    "8"
        Me.Label5.Text = "【3.都市計画区域及び準都市計画区域の内外の別等】"
        Me.Label5.Top = 1.406071!
        Me.Label5.Width = 3.696!
        '
        'TextBox_地名地番
        '
        Me.TextBox_地名地番.CanGrow = false
        Me.TextBox_地名地番.Height = 0.3622047!
        Me.TextBox_地名地番.Left = 1.425984!
        Me.TextBox_地名地番.Name = "TextBox_地名地番"
        Me.TextBox_地名地番.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128" &
    ""
        Me.TextBox_地名地番.Text = Nothing
        Me.TextBox_地名地番.Top = 0.5688977!
        Me.TextBox_地名地番.Width = 6.444095!
        '
        'TextBox_住居表示
        '
        Me.TextBox_住居表示.CanGrow = false
        Me.TextBox_住居表示.Height = 0.2579999!
        Me.TextBox_住居表示.Left = 1.425984!
        Me.TextBox_住居表示.Name = "TextBox_住居表示"
        Me.TextBox_住居表示.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128" &
    ""
        Me.TextBox_住居表示.Text = Nothing
        Me.TextBox_住居表示.Top = 1.033071!
        Me.TextBox_住居表示.Width = 6.444095!
        '
        'TextBox_都市計画区域の内外の別等_都市計画区域内
        '
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.CanGrow = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Height = 0.16!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Left = 1.426!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.MultiLine = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Name = "TextBox_都市計画区域の内外の別等_都市計画区域内"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set:" &
    " 128"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Text = "□"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Top = 1.566071!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域内.Width = 0.1980001!
        '
        'Label6
        '
        Me.Label6.Height = 0.16!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.624!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "都市計画区域内（ "
        Me.Label6.Top = 1.566071!
        Me.Label6.Width = 1.012!
        '
        'TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域
        '
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.CanGrow = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Height = 0.16!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Left = 2.636!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.MultiLine = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Name = "TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set:" &
    " 128"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Text = "□"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Top = 1.566071!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域.Width = 0.1980001!
        '
        'Label7
        '
        Me.Label7.Height = 0.16!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.834!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "市街化区域"
        Me.Label7.Top = 1.566071!
        Me.Label7.Width = 0.8329999!
        '
        'TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域
        '
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.CanGrow = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Height = 0.16!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Left = 3.667!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.MultiLine = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Name = "TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set:" &
    " 128"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Text = "□"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Top = 1.566071!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域.Width = 0.1980001!
        '
        'TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定
        '
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.CanGrow = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Height = 0.16!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Left = 4.98!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.MultiLine = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Name = "TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set:" &
    " 128"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Text = "□"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Top = 1.566071!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定.Width = 0.1980001!
        '
        'Label8
        '
        Me.Label8.Height = 0.16!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.178!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "区域区分非設定）"
        Me.Label8.Top = 1.566071!
        Me.Label8.Width = 1.302!
        '
        'TextBox_都市計画区域の内外の別等_準都市計画区域内
        '
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.CanGrow = false
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Height = 0.16!
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Left = 1.426!
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.MultiLine = false
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Name = "TextBox_都市計画区域の内外の別等_準都市計画区域内"
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: " &
    "128"
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Text = "□"
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Top = 1.726071!
        Me.TextBox_都市計画区域の内外の別等_準都市計画区域内.Width = 0.1980001!
        '
        'Label9
        '
        Me.Label9.Height = 0.16!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.624!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "準都市計画区域内"
        Me.Label9.Top = 1.726071!
        Me.Label9.Width = 1.042!
        '
        'TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外
        '
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.CanGrow = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Height = 0.16!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Left = 2.845!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.MultiLine = false
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Name = "TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set:" &
    " 128"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Text = "□"
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Top = 1.726071!
        Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Width = 0.1980001!
        '
        'Label10
        '
        Me.Label10.Height = 0.16!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.043!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "都市計画区域及び準都市計画区域外"
        Me.Label10.Top = 1.726071!
        Me.Label10.Width = 2.533!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.5905512!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.940071!
        Me.Line4.Width = 7.279529!
        Me.Line4.X1 = 0.5905512!
        Me.Line4.X2 = 7.87008!
        Me.Line4.Y1 = 1.940071!
        Me.Line4.Y2 = 1.940071!
        '
        'Label11
        '
        Me.Label11.Height = 0.16!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5905512!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" &
    "8"
        Me.Label11.Text = "【4.防火地域】"
        Me.Label11.Top = 1.986071!
        Me.Label11.Width = 1.135!
        '
        'TextBox_防火地域_防火地域
        '
        Me.TextBox_防火地域_防火地域.CanGrow = false
        Me.TextBox_防火地域_防火地域.Height = 0.16!
        Me.TextBox_防火地域_防火地域.Left = 1.991!
        Me.TextBox_防火地域_防火地域.MultiLine = false
        Me.TextBox_防火地域_防火地域.Name = "TextBox_防火地域_防火地域"
        Me.TextBox_防火地域_防火地域.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: " &
    "128"
        Me.TextBox_防火地域_防火地域.Text = "□"
        Me.TextBox_防火地域_防火地域.Top = 1.986071!
        Me.TextBox_防火地域_防火地域.Width = 0.1980002!
        '
        'Label12
        '
        Me.Label12.Height = 0.16!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.189!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "防火地域"
        Me.Label12.Top = 1.986071!
        Me.Label12.Width = 0.7599998!
        '
        'TextBox_防火地域_準防火地域
        '
        Me.TextBox_防火地域_準防火地域.CanGrow = false
        Me.TextBox_防火地域_準防火地域.Height = 0.16!
        Me.TextBox_防火地域_準防火地域.Left = 3.043!
        Me.TextBox_防火地域_準防火地域.MultiLine = false
        Me.TextBox_防火地域_準防火地域.Name = "TextBox_防火地域_準防火地域"
        Me.TextBox_防火地域_準防火地域.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: " &
    "128"
        Me.TextBox_防火地域_準防火地域.Text = "□"
        Me.TextBox_防火地域_準防火地域.Top = 1.986071!
        Me.TextBox_防火地域_準防火地域.Width = 0.1980002!
        '
        'Label13
        '
        Me.Label13.Height = 0.16!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.241!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "準防火地域"
        Me.Label13.Top = 1.986071!
        Me.Label13.Width = 0.9579997!
        '
        'TextBox_防火地域_指定なし
        '
        Me.TextBox_防火地域_指定なし.CanGrow = false
        Me.TextBox_防火地域_指定なし.Height = 0.16!
        Me.TextBox_防火地域_指定なし.Left = 4.209!
        Me.TextBox_防火地域_指定なし.MultiLine = false
        Me.TextBox_防火地域_指定なし.Name = "TextBox_防火地域_指定なし"
        Me.TextBox_防火地域_指定なし.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: " &
    "128"
        Me.TextBox_防火地域_指定なし.Text = "□"
        Me.TextBox_防火地域_指定なし.Top = 1.986071!
        Me.TextBox_防火地域_指定なし.Width = 0.198!
        '
        'Label14
        '
        Me.Label14.Height = 0.16!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.407!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "指定なし"
        Me.Label14.Top = 1.986071!
        Me.Label14.Width = 1.0!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.5905512!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.206071!
        Me.Line5.Width = 7.279529!
        Me.Line5.X1 = 0.5905512!
        Me.Line5.X2 = 7.87008!
        Me.Line5.Y1 = 2.206071!
        Me.Line5.Y2 = 2.206071!
        '
        'Label15
        '
        Me.Label15.Height = 0.16!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.5905512!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" &
    "8"
        Me.Label15.Text = "【5.その他の区域、地域、地区又は街区】"
        Me.Label15.Top = 2.281071!
        Me.Label15.Width = 2.382!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.5905512!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 2.873229!
        Me.Line6.Width = 7.279529!
        Me.Line6.X1 = 0.5905512!
        Me.Line6.X2 = 7.87008!
        Me.Line6.Y1 = 2.873229!
        Me.Line6.Y2 = 2.873229!
        '
        'Label16
        '
        Me.Label16.Height = 0.16!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.5905512!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; text-align: lef" &
    "t; text-justify: auto; ddo-char-set: 128"
        Me.Label16.Text = "【6.道　　路】"
        Me.Label16.Top = 2.938582!
        Me.Label16.Width = 1.135!
        '
        'Label17
        '
        Me.Label17.Height = 0.16!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.7120001!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "【ｲ.幅　　員】"
        Me.Label17.Top = 3.098583!
        Me.Label17.Width = 0.859!
        '
        'Label18
        '
        Me.Label18.Height = 0.16!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.7120001!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label18.Text = "【ﾛ.敷地と接している部分の長さ】"
        Me.Label18.Top = 3.258583!
        Me.Label18.Width = 1.935!
        '
        'TextBox_道路_敷地と接している部分の長さ
        '
        Me.TextBox_道路_敷地と接している部分の長さ.CanGrow = false
        Me.TextBox_道路_敷地と接している部分の長さ.DataField = "道路/敷地と接している部分の長さ"
        Me.TextBox_道路_敷地と接している部分の長さ.Height = 0.1600001!
        Me.TextBox_道路_敷地と接している部分の長さ.Left = 2.647!
        Me.TextBox_道路_敷地と接している部分の長さ.MultiLine = false
        Me.TextBox_道路_敷地と接している部分の長さ.Name = "TextBox_道路_敷地と接している部分の長さ"
        Me.TextBox_道路_敷地と接している部分の長さ.OutputFormat = resources.GetString("TextBox_道路_敷地と接している部分の長さ.OutputFormat")
        Me.TextBox_道路_敷地と接している部分の長さ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_道路_敷地と接している部分の長さ.Text = Nothing
        Me.TextBox_道路_敷地と接している部分の長さ.Top = 3.258583!
        Me.TextBox_道路_敷地と接している部分の長さ.Width = 1.483!
        '
        'TextBox_道路_幅員
        '
        Me.TextBox_道路_幅員.CanGrow = false
        Me.TextBox_道路_幅員.DataField = "道路/幅員"
        Me.TextBox_道路_幅員.Height = 0.1600001!
        Me.TextBox_道路_幅員.Left = 2.646851!
        Me.TextBox_道路_幅員.MultiLine = false
        Me.TextBox_道路_幅員.Name = "TextBox_道路_幅員"
        Me.TextBox_道路_幅員.OutputFormat = resources.GetString("TextBox_道路_幅員.OutputFormat")
        Me.TextBox_道路_幅員.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_道路_幅員.Text = Nothing
        Me.TextBox_道路_幅員.Top = 3.098685!
        Me.TextBox_道路_幅員.Width = 1.483079!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.5905512!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.471582!
        Me.Line7.Width = 7.279529!
        Me.Line7.X1 = 0.5905512!
        Me.Line7.X2 = 7.87008!
        Me.Line7.Y1 = 3.471582!
        Me.Line7.Y2 = 3.471582!
        '
        'Label21
        '
        Me.Label21.Height = 0.16!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.5905512!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" &
    "8"
        Me.Label21.Text = "【7.敷地面積】"
        Me.Label21.Top = 3.531583!
        Me.Label21.Width = 1.135!
        '
        'Label22
        '
        Me.Label22.Height = 0.16!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.7120001!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "【ｲ.敷地面積】"
        Me.Label22.Top = 3.691582!
        Me.Label22.Width = 0.8889999!
        '
        'Label23
        '
        Me.Label23.Height = 0.16!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.609!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label23.Text = "(1)("
        Me.Label23.Top = 3.691582!
        Me.Label23.Width = 0.344!
        '
        'TextBox_敷地面積_敷地面積1_1
        '
        Me.TextBox_敷地面積_敷地面積1_1.CanGrow = false
        Me.TextBox_敷地面積_敷地面積1_1.DataField = "敷地面積/敷地面積1_1"
        Me.TextBox_敷地面積_敷地面積1_1.Height = 0.1600001!
        Me.TextBox_敷地面積_敷地面積1_1.Left = 1.953!
        Me.TextBox_敷地面積_敷地面積1_1.MultiLine = false
        Me.TextBox_敷地面積_敷地面積1_1.Name = "TextBox_敷地面積_敷地面積1_1"
        Me.TextBox_敷地面積_敷地面積1_1.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積1_1.OutputFormat")
        Me.TextBox_敷地面積_敷地面積1_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積1_1.Text = Nothing
        Me.TextBox_敷地面積_敷地面積1_1.Top = 3.691582!
        Me.TextBox_敷地面積_敷地面積1_1.Width = 1.278!
        '
        'TextBox_敷地面積_敷地面積1_3
        '
        Me.TextBox_敷地面積_敷地面積1_3.CanGrow = false
        Me.TextBox_敷地面積_敷地面積1_3.DataField = "敷地面積/敷地面積1_3"
        Me.TextBox_敷地面積_敷地面積1_3.Height = 0.1600001!
        Me.TextBox_敷地面積_敷地面積1_3.Left = 4.871!
        Me.TextBox_敷地面積_敷地面積1_3.MultiLine = false
        Me.TextBox_敷地面積_敷地面積1_3.Name = "TextBox_敷地面積_敷地面積1_3"
        Me.TextBox_敷地面積_敷地面積1_3.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積1_3.OutputFormat")
        Me.TextBox_敷地面積_敷地面積1_3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積1_3.Text = Nothing
        Me.TextBox_敷地面積_敷地面積1_3.Top = 3.691582!
        Me.TextBox_敷地面積_敷地面積1_3.Width = 1.278!
        '
        'TextBox_敷地面積_敷地面積1_2
        '
        Me.TextBox_敷地面積_敷地面積1_2.CanGrow = false
        Me.TextBox_敷地面積_敷地面積1_2.DataField = "敷地面積/敷地面積1_2"
        Me.TextBox_敷地面積_敷地面積1_2.Height = 0.1600001!
        Me.TextBox_敷地面積_敷地面積1_2.Left = 3.412!
        Me.TextBox_敷地面積_敷地面積1_2.MultiLine = false
        Me.TextBox_敷地面積_敷地面積1_2.Name = "TextBox_敷地面積_敷地面積1_2"
        Me.TextBox_敷地面積_敷地面積1_2.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積1_2.OutputFormat")
        Me.TextBox_敷地面積_敷地面積1_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積1_2.Text = Nothing
        Me.TextBox_敷地面積_敷地面積1_2.Top = 3.691582!
        Me.TextBox_敷地面積_敷地面積1_2.Width = 1.278!
        '
        'TextBox_敷地面積_敷地面積1_4
        '
        Me.TextBox_敷地面積_敷地面積1_4.CanGrow = false
        Me.TextBox_敷地面積_敷地面積1_4.DataField = "敷地面積/敷地面積1_4"
        Me.TextBox_敷地面積_敷地面積1_4.Height = 0.1600001!
        Me.TextBox_敷地面積_敷地面積1_4.Left = 6.33!
        Me.TextBox_敷地面積_敷地面積1_4.MultiLine = false
        Me.TextBox_敷地面積_敷地面積1_4.Name = "TextBox_敷地面積_敷地面積1_4"
        Me.TextBox_敷地面積_敷地面積1_4.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積1_4.OutputFormat")
        Me.TextBox_敷地面積_敷地面積1_4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積1_4.Text = Nothing
        Me.TextBox_敷地面積_敷地面積1_4.Top = 3.691582!
        Me.TextBox_敷地面積_敷地面積1_4.Width = 1.278!
        '
        'Label27
        '
        Me.Label27.Height = 0.16!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.608!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-style: normal; text-decoration: non" &
    "e; ddo-char-set: 128"
        Me.Label27.Text = ")"
        Me.Label27.Top = 3.691582!
        Me.Label27.Width = 0.09400035!
        '
        'Label33
        '
        Me.Label33.Height = 0.16!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.7120001!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label33.Text = "【ﾛ.用途地域等】"
        Me.Label33.Top = 4.011583!
        Me.Label33.Width = 0.978!
        '
        'Label38
        '
        Me.Label38.Height = 0.16!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.7120001!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "【ﾊ.建築基準法第52条第１項及び第２項の規定による建築物の容積率】"
        Me.Label38.Top = 4.171583!
        Me.Label38.Width = 4.823!
        '
        'Label44
        '
        Me.Label44.Height = 0.16!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.7120001!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label44.Text = "【ﾆ.建築基準法第53条第１項の規定による建築物の建蔽率】"
        Me.Label44.Top = 4.491583!
        Me.Label44.Width = 4.198!
        '
        'Label50
        '
        Me.Label50.Height = 0.16!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.7120001!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "【ﾎ.敷地面積の合計】"
        Me.Label50.Top = 4.811584!
        Me.Label50.Width = 1.214!
        '
        'Label51
        '
        Me.Label51.Height = 0.16!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 1.93!
        Me.Label51.Name = "Label51"
    End Sub
End Class
End Namespace
