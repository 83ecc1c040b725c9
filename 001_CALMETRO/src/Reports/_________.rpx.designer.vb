Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_2_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_3_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_4_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_5_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_6_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_7_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_8_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_9_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_10_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_11_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_12_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_13_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_14_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_15_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_2_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_3_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_4_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_5_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_6_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_7_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_8_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_9_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_10_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_11_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_12_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_13_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_14_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_15_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_2_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_3_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_4_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_5_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_6_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_7_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_8_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_9_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_10_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_11_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_12_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_13_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_14_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_15_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_2_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_3_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_4_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_5_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_6_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_7_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_8_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_9_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_10_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_11_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_12_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_13_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_14_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_15_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_合計_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_合計_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_合計_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_審査の特例の適用の有無_有, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_審査の特例の適用の有無_無, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_準耐火構造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_適合する一連の規定の区分_イ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_適合する一連の規定の区分_ロ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_防火地域又は準防火地域における対策の状況_延焼防止建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_防火地域又は準防火地域における対策の状況_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築基準法第21条及び第27条の規定の適用_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_防火地域又は準防火地域における対策の状況_耐火建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_防火地域又は準防火地域における対策の状況_準耐火建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_区分7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_区分6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_区分8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_区分9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_区分10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_概要6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_概要7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_概要8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_概要9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_概要10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_16_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_16_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_16_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_16_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_17_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_18_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_19_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_20_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_21_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_22_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_23_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_24_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_25_階名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_17_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_18_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_19_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_20_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_21_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_22_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_23_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_24_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_25_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_17_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_18_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_19_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_20_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_21_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_22_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_23_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_24_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_25_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_17_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_18_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_19_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_20_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_21_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_22_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_23_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_24_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_床面積_階別_階_25_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_審査の特例の区分_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_審査の特例の区分_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_構造設計一級建築士_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認の特例_構造設計一級建築士_資格, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Label4, Me.Line2, Me.Label9, Me.Label10, Me.Line3, Me.Label11, Me.Line4, Me.Label12, Me.Line5, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Line6, Me.Label18, Me.Label19, Me.Label20, Me.Line7, Me.Label21, Me.Line8, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Line9, Me.Label28, Me.Label29, Me.Label44, Me.Line10, Me.Label45, Me.Line11, Me.Label46, Me.Line12, Me.Label47, Me.Line13, Me.Label48, Me.Line14, Me.Label49, Me.Label50, Me.Line16, Me.Label52, Me.Line19, Me.Label51, Me.Line17, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.TextBox_用途_区分2, Me.TextBox_用途_区分1, Me.TextBox_用途_区分3, Me.TextBox_用途_区分4, Me.TextBox_用途_区分5, Me.TextBox_構造_主要, Me.Label184, Me.TextBox_構造_一部, Me.TextBox_階数_地階を除く階数, Me.TextBox_階数_地階の階数, Me.TextBox_階数_昇降機塔等の階の数, Me.TextBox_階数_地階の倉庫等の階の数, Me.TextBox_高さ_最高の高さ, Me.TextBox_高さ_最高の軒の高さ, Me.TextBox_建築設備の種類, Me.TextBox_床面積_階別_階_1_階名, Me.TextBox_屋根, Me.TextBox_外壁, Me.TextBox_軒裏, Me.TextBox_居室の床の高さ, Me.TextBox_便所の種類, Me.TextBox_その他必要な事項, Me.TextBox_用途_概要1, Me.TextBox_用途_概要2, Me.TextBox_用途_概要3, Me.TextBox_用途_概要4, Me.TextBox_用途_概要5, Me.TextBox_工事種別_新築, Me.TextBox_工事種別_増築, Me.TextBox93, Me.TextBox_工事種別_改築, Me.TextBox95, Me.TextBox_工事種別_移転, Me.TextBox98, Me.TextBox_工事種別_用途変更, Me.TextBox100, Me.TextBox_工事種別_大規模の修繕, Me.TextBox102, Me.TextBox_工事種別_大規模の模様替, Me.Label186, Me.TextBox_確認の特例_建築物の区分, Me.TextBox_確認の特例_当該認定型式の認定番号の区分, Me.TextBox_確認の特例_確認の特例の適用の有無_有, Me.Label191, Me.TextBox_確認の特例_確認の特例の適用の有無_無, Me.Label192, Me.TextBox_確認の特例_当該認証型式部材の認証番号, Me.Label194, Me.Label195, Me.Label196, Me.Label197, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.TextBox_床面積_階別_階_1_申請部分, Me.TextBox_床面積_階別_階_1_申請以外の部分, Me.TextBox_床面積_階別_階_1_合計, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Label142, Me.TextBox_番号, Me.TextBox_床面積_階別_階_2_階名, Me.TextBox_床面積_階別_階_3_階名, Me.TextBox_床面積_階別_階_4_階名, Me.TextBox_床面積_階別_階_5_階名, Me.TextBox_床面積_階別_階_6_階名, Me.TextBox_床面積_階別_階_7_階名, Me.TextBox_床面積_階別_階_8_階名, Me.TextBox_床面積_階別_階_9_階名, Me.TextBox_床面積_階別_階_10_階名, Me.TextBox_床面積_階別_階_11_階名, Me.TextBox_床面積_階別_階_12_階名, Me.TextBox_床面積_階別_階_13_階名, Me.TextBox_床面積_階別_階_14_階名, Me.TextBox_床面積_階別_階_15_階名, Me.TextBox_床面積_階別_階_2_申請部分, Me.TextBox_床面積_階別_階_3_申請部分, Me.TextBox_床面積_階別_階_4_申請部分, Me.TextBox_床面積_階別_階_5_申請部分, Me.TextBox_床面積_階別_階_6_申請部分, Me.TextBox_床面積_階別_階_7_申請部分, Me.TextBox_床面積_階別_階_8_申請部分, Me.TextBox_床面積_階別_階_9_申請部分, Me.TextBox_床面積_階別_階_10_申請部分, Me.TextBox_床面積_階別_階_11_申請部分, Me.TextBox_床面積_階別_階_12_申請部分, Me.TextBox_床面積_階別_階_13_申請部分, Me.TextBox_床面積_階別_階_14_申請部分, Me.TextBox_床面積_階別_階_15_申請部分, Me.TextBox_床面積_階別_階_2_申請以外の部分, Me.TextBox_床面積_階別_階_3_申請以外の部分, Me.TextBox_床面積_階別_階_4_申請以外の部分, Me.TextBox_床面積_階別_階_5_申請以外の部分, Me.TextBox_床面積_階別_階_6_申請以外の部分, Me.TextBox_床面積_階別_階_7_申請以外の部分, Me.TextBox_床面積_階別_階_8_申請以外の部分, Me.TextBox_床面積_階別_階_9_申請以外の部分, Me.TextBox_床面積_階別_階_10_申請以外の部分, Me.TextBox_床面積_階別_階_11_申請以外の部分, Me.TextBox_床面積_階別_階_12_申請以外の部分, Me.TextBox_床面積_階別_階_13_申請以外の部分, Me.TextBox_床面積_階別_階_14_申請以外の部分, Me.TextBox_床面積_階別_階_15_申請以外の部分, Me.TextBox_床面積_階別_階_2_合計, Me.TextBox_床面積_階別_階_3_合計, Me.TextBox_床面積_階別_階_4_合計, Me.TextBox_床面積_階別_階_5_合計, Me.TextBox_床面積_階別_階_6_合計, Me.TextBox_床面積_階別_階_7_合計, Me.TextBox_床面積_階別_階_8_合計, Me.TextBox_床面積_階別_階_9_合計, Me.TextBox_床面積_階別_階_10_合計, Me.TextBox_床面積_階別_階_11_合計, Me.TextBox_床面積_階別_階_12_合計, Me.TextBox_床面積_階別_階_13_合計, Me.TextBox_床面積_階別_階_14_合計, Me.TextBox_床面積_階別_階_15_合計, Me.TextBox_床面積_合計_申請部分, Me.TextBox_床面積_合計_申請以外の部分, Me.TextBox_床面積_合計_合計, Me.TextBox_備考, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label143, Me.Label144, Me.Label145, Me.Label146, Me.Label147, Me.Label148, Me.Label149, Me.Label150, Me.Label151, Me.Label152, Me.Label153, Me.Label154, Me.Label155, Me.Label156, Me.Label157, Me.Label158, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Line18, Me.Label58, Me.TextBox_確認の特例_審査の特例の適用の有無_有, Me.Label59, Me.TextBox_確認の特例_審査の特例の適用の有無_無, Me.Label169, Me.Label170, Me.TextBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合, Me.TextBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造, Me.TextBox_主要構造部_準耐火構造, Me.TextBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1, Me.TextBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2, Me.Label171, Me.Label173, Me.Label174, Me.Label175, Me.Label178, Me.TextBox_確認の特例_適合する一連の規定の区分_イ, Me.Label179, Me.TextBox_確認の特例_適合する一連の規定の区分_ロ, Me.Label180, Me.Label181, Me.Label182, Me.Label183, Me.Label185, Me.Line15, Me.Label177, Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造, Me.Label187, Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物, Me.Label188, Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造, Me.Label189, Me.Line20, Me.Label190, Me.TextBox_防火地域又は準防火地域における対策の状況_延焼防止建築物, Me.Label193, Me.TextBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物, Me.Label198, Me.TextBox_防火地域又は準防火地域における対策の状況_その他, Me.Label199, Me.PageBreak1, Me.Line21, Me.TextBox_主要構造部_その他, Me.Label172, Me.TextBox_建築基準法第21条及び第27条の規定の適用_その他, Me.Label176, Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない, Me.Label200, Me.TextBox_防火地域又は準防火地域における対策の状況_耐火建築物, Me.Label201, Me.TextBox_防火地域又は準防火地域における対策の状況_準耐火建築物, Me.Label202, Me.TextBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない, Me.Label203, Me.TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造, Me.Label204, Me.Label205, Me.TextBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合, Me.Label206, Me.Label207, Me.Label208, Me.Label209, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.Label214, Me.Label215, Me.TextBox_用途_区分7, Me.TextBox_用途_区分6, Me.TextBox_用途_区分8, Me.TextBox_用途_区分9, Me.TextBox_用途_区分10, Me.TextBox_用途_概要6, Me.TextBox_用途_概要7, Me.TextBox_用途_概要8, Me.TextBox_用途_概要9, Me.TextBox_用途_概要10, Me.Label216, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.Label222, Me.Label223, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Label228, Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.Label233, Me.Label234, Me.Label235, Me.TextBox_床面積_階別_階_16_階名, Me.Label236, Me.Label237, Me.Label238, Me.Label239, Me.TextBox_床面積_階別_階_16_申請部分, Me.TextBox_床面積_階別_階_16_申請以外の部分, Me.TextBox_床面積_階別_階_16_合計, Me.Label240, Me.Label241, Me.Label242, Me.Label243, Me.Label244, Me.Label245, Me.Label246, Me.Label247, Me.Label248, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Label253, Me.Label254, Me.Label255, Me.Label256, Me.Label257, Me.Label258, Me.Label259, Me.Label260, Me.Label261, Me.Label262, Me.Label263, Me.Label264, Me.Label265, Me.Label266, Me.Label267, Me.Label268, Me.Label269, Me.Label270, Me.Label271, Me.Label272, Me.Label273, Me.Label274, Me.Label275, Me.TextBox_床面積_階別_階_17_階名, Me.TextBox_床面積_階別_階_18_階名, Me.TextBox_床面積_階別_階_19_階名, Me.TextBox_床面積_階別_階_20_階名, Me.TextBox_床面積_階別_階_21_階名, Me.TextBox_床面積_階別_階_22_階名, Me.TextBox_床面積_階別_階_23_階名, Me.TextBox_床面積_階別_階_24_階名, Me.TextBox_床面積_階別_階_25_階名, Me.TextBox_床面積_階別_階_17_申請部分, Me.TextBox_床面積_階別_階_18_申請部分, Me.TextBox_床面積_階別_階_19_申請部分, Me.TextBox_床面積_階別_階_20_申請部分, Me.TextBox_床面積_階別_階_21_申請部分, Me.TextBox_床面積_階別_階_22_申請部分, Me.TextBox_床面積_階別_階_23_申請部分, Me.TextBox_床面積_階別_階_24_申請部分, Me.TextBox_床面積_階別_階_25_申請部分, Me.TextBox_床面積_階別_階_17_申請以外の部分, Me.TextBox_床面積_階別_階_18_申請以外の部分, Me.TextBox_床面積_階別_階_19_申請以外の部分, Me.TextBox_床面積_階別_階_20_申請以外の部分, Me.TextBox_床面積_階別_階_21_申請以外の部分, Me.TextBox_床面積_階別_階_22_申請以外の部分, Me.TextBox_床面積_階別_階_23_申請以外の部分, Me.TextBox_床面積_階別_階_24_申請以外の部分, Me.TextBox_床面積_階別_階_25_申請以外の部分, Me.TextBox_床面積_階別_階_17_合計, Me.TextBox_床面積_階別_階_18_合計, Me.TextBox_床面積_階別_階_19_合計, Me.TextBox_床面積_階別_階_20_合計, Me.TextBox_床面積_階別_階_21_合計, Me.TextBox_床面積_階別_階_22_合計, Me.TextBox_床面積_階別_階_23_合計, Me.TextBox_床面積_階別_階_24_合計, Me.TextBox_床面積_階別_階_25_合計, Me.Label276, Me.Label277, Me.Label278, Me.Label279, Me.Label280, Me.Label281, Me.Label282, Me.Label283, Me.Label284, Me.Label285, Me.Label286, Me.Label287, Me.Label288, Me.Label289, Me.Label290, Me.Label291, Me.Label292, Me.Label293, Me.Label294, Me.Label295, Me.Label296, Me.TextBox_確認の特例_審査の特例の区分_1, Me.Label297, Me.TextBox_確認の特例_審査の特例の区分_2, Me.Label298, Me.Label299, Me.Label300, Me.Label301, Me.TextBox_確認の特例_構造設計一級建築士_氏名, Me.TextBox_確認の特例_構造設計一級建築士_資格, Me.Label302, Me.Label303})
        Me.Detail.Height = 19.68504!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.146!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第四面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.27!
        '
        'Label2
        '
        Me.Label2.Height = 0.146!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.591!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label2.Text = "【1.番　号】"
        Me.Label2.Top = 0.389!
        Me.Label2.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.591!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.569!
        Me.Line1.Width = 7.283465!
        Me.Line1.X1 = 0.591!
        Me.Line1.X2 = 7.874465!
        Me.Line1.Y1 = 0.569!
        Me.Line1.Y2 = 0.569!
        '
        'Label3
        '
        Me.Label3.Height = 0.146!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.591!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label3.Text = "【2.用　途】"
        Me.Label3.Top = 0.64!
        Me.Label3.Width = 0.6771655!
        '
        'Label4
        '
        Me.Label4.Height = 0.146!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.226992!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label4.Text = "（区分"
        Me.Label4.Top = 0.6400236!
        Me.Label4.Width = 0.4269997!
        '
        'Line2
        '
        Me.Line2.Height = 7.867813E-06!
        Me.Line2.Left = 0.5909449!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.144663!
        Me.Line2.Width = 7.283465!
        Me.Line2.X1 = 0.5909449!
        Me.Line2.X2 = 7.87441!
        Me.Line2.Y1 = 2.144663!
        Me.Line2.Y2 = 2.144671!
        '
        'Label9
        '
        Me.Label9.Height = 0.146!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.5909449!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label9.Text = "【3.工事種別】"
        Me.Label9.Top = 2.208662!
        Me.Label9.Width = 0.9170001!
        '
        'Label10
        '
        Me.Label10.Height = 0.146!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.768945!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label10.Text = "新築"
        Me.Label10.Top = 2.204662!
        Me.Label10.Width = 0.3960014!
        '
        'Line3
        '
        Me.Line3.Height = 0.0009911056!
        Me.Line3.Left = 0.5909449!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.405671!
        Me.Line3.Width = 7.283465!
        Me.Line3.X1 = 0.5909449!
        Me.Line3.X2 = 7.87441!
        Me.Line3.Y1 = 2.406662!
        Me.Line3.Y2 = 2.405671!
        '
        'Label11
        '
        Me.Label11.Height = 0.146!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5909449!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label11.Text = "【4.構　造】"
        Me.Label11.Top = 2.465662!
        Me.Label11.Width = 0.9168741!
        '
        'Line4
        '
        Me.Line4.Height = 9.489059E-05!
        Me.Line4.Left = 0.5909449!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.664567!
        Me.Line4.Width = 7.283465!
        Me.Line4.X1 = 0.5909449!
        Me.Line4.X2 = 7.87441!
        Me.Line4.Y1 = 2.664662!
        Me.Line4.Y2 = 2.664567!
        '
        'Label12
        '
        Me.Label12.Height = 0.146!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5908898!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label12.Text = "【5.主要構造部】"
        Me.Label12.Top = 2.707733!
        Me.Label12.Width = 0.9879999!
        '
        'Line5
        '
        Me.Line5.Height = 1.001358E-05!
        Me.Line5.Left = 0.5916772!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 6.251787!
        Me.Line5.Width = 7.283465!
        Me.Line5.X1 = 0.5916772!
        Me.Line5.X2 = 7.875142!
        Me.Line5.Y1 = 6.251787!
        Me.Line5.Y2 = 6.251797!
        '
        'Label13
        '
        Me.Label13.Height = 0.146!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5916772!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label13.Text = "【8.階　数】"
        Me.Label13.Top = 6.303785!
        Me.Label13.Width = 0.6769999!
        '
        'Label14
        '
        Me.Label14.Height = 0.146!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.549677!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label14.Text = "【ｲ.地階を除く階数】"
        Me.Label14.Top = 6.299784!
        Me.Label14.Width = 1.363!
        '
        'Label15
        '
        Me.Label15.Height = 0.146!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.549677!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label15.Text = "【ﾛ.地階の階数】"
        Me.Label15.Top = 6.445781!
        Me.Label15.Width = 1.363!
        '
        'Label16
        '
        Me.Label16.Height = 0.146!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.549677!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label16.Text = "【ﾊ.昇降機塔等の階の数】"
        Me.Label16.Top = 6.591782!
        Me.Label16.Width = 1.571!
        '
        'Label17
        '
        Me.Label17.Height = 0.146!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.549677!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label17.Text = "【ﾆ.地階の倉庫等の階の数】"
        Me.Label17.Top = 6.737782!
        Me.Label17.Width = 1.571!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.5916772!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 6.93722!
        Me.Line6.Width = 7.283465!
        Me.Line6.X1 = 0.5916772!
        Me.Line6.X2 = 7.875142!
        Me.Line6.Y1 = 6.93722!
        Me.Line6.Y2 = 6.93722!
        '
        'Label18
        '
        Me.Label18.Height = 0.146!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5916772!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label18.Text = "【9.高　さ】"
        Me.Label18.Top = 6.990781!
        Me.Label18.Width = 0.6769999!
        '
        'Label19
        '
        Me.Label19.Height = 0.146!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.549677!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label19.Text = "【ｲ.最高の高さ】"
        Me.Label19.Top = 6.996781!
        Me.Label19.Width = 1.24!
        '
        'Label20
        '
        Me.Label20.Height = 0.146!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.549677!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label20.Text = "【ﾛ.最高の軒の高さ】"
        Me.Label20.Top = 7.14278!
        Me.Label20.Width = 1.24!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.5916772!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 7.337781!
        Me.Line7.Width = 7.283465!
        Me.Line7.X1 = 0.5916772!
        Me.Line7.X2 = 7.875142!
        Me.Line7.Y1 = 7.337781!
        Me.Line7.Y2 = 7.337781!
        '
        'Label21
        '
        Me.Label21.Height = 0.146!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.5916772!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label21.Text = "【10.建築設備の種類】"
        Me.Label21.Top = 7.388781!
        Me.Label21.Width = 1.145614!
        '
        'Line8
        '
        Me.Line8.Height = 5.00679E-05!
        Me.Line8.Left = 0.5917323!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 7.894833!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5917323!
        Me.Line8.X2 = 7.875197!
        Me.Line8.Y1 = 7.894883!
        Me.Line8.Y2 = 7.894833!
        '
        'Label22
        '
        Me.Label22.Height = 0.146!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.5917875!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label22.Text = "【11.確認の特例】"
        Me.Label22.Top = 7.942865!
        Me.Label22.Width = 1.322!
        '
        'Label23
        '
        Me.Label23.Height = 0.1460005!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.7661418!

    End Sub

End Class
End Namespace
