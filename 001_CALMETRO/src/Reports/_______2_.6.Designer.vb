Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Left = 1.816992!
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Name = "TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check"
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Text = "□"
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Top = 3.29048!
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.Width = 0.1574803!
        '
        'TextBox_敷地の位置_都市計画_準都市計画区域_Check
        '
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Left = 4.774473!
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Name = "TextBox_敷地の位置_都市計画_準都市計画区域_Check"
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Text = "□"
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Top = 3.289693!
        Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check.Width = 0.1574803!
        '
        'TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check
        '
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Left = 1.815811!
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Name = "TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check"
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Text = "□"
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Top = 3.48615!
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check.Width = 0.1574803!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.7366142!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label10.Text = "【ｲ.着工予定期日】"
        Me.Label10.Top = 0.5358268!
        Me.Label10.Width = 1.732283!
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.7366142!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label16.Text = "【ﾛ.工事完了予定期日】"
        Me.Label16.Top = 0.7330709!
        Me.Label16.Width = 1.732283!
        '
        'TextBox_工事種別_新築_Check
        '
        Me.TextBox_工事種別_新築_Check.CanGrow = False
        Me.TextBox_工事種別_新築_Check.Height = 0.2!
        Me.TextBox_工事種別_新築_Check.Left = 1.816929!
        Me.TextBox_工事種別_新築_Check.MultiLine = False
        Me.TextBox_工事種別_新築_Check.Name = "TextBox_工事種別_新築_Check"
        Me.TextBox_工事種別_新築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_工事種別_新築_Check.Text = "□"
        Me.TextBox_工事種別_新築_Check.Top = 3.822048!
        Me.TextBox_工事種別_新築_Check.Width = 0.1574803!
        '
        'TextBox_工事種別_増築_Check
        '
        Me.TextBox_工事種別_増築_Check.CanGrow = False
        Me.TextBox_工事種別_増築_Check.Height = 0.2!
        Me.TextBox_工事種別_増築_Check.Left = 2.887795!
        Me.TextBox_工事種別_増築_Check.MultiLine = False
        Me.TextBox_工事種別_増築_Check.Name = "TextBox_工事種別_増築_Check"
        Me.TextBox_工事種別_増築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_工事種別_増築_Check.Text = "□"
        Me.TextBox_工事種別_増築_Check.Top = 3.825591!
        Me.TextBox_工事種別_増築_Check.Width = 0.1574803!
        '
        'TextBox_工事種別_改築_Check
        '
        Me.TextBox_工事種別_改築_Check.CanGrow = False
        Me.TextBox_工事種別_改築_Check.Height = 0.2!
        Me.TextBox_工事種別_改築_Check.Left = 3.961418!
        Me.TextBox_工事種別_改築_Check.MultiLine = False
        Me.TextBox_工事種別_改築_Check.Name = "TextBox_工事種別_改築_Check"
        Me.TextBox_工事種別_改築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_工事種別_改築_Check.Text = "□"
        Me.TextBox_工事種別_改築_Check.Top = 3.826379!
        Me.TextBox_工事種別_改築_Check.Width = 0.1574803!
        '
        'TextBox_工事種別_移転_Check
        '
        Me.TextBox_工事種別_移転_Check.CanGrow = False
        Me.TextBox_工事種別_移転_Check.Height = 0.2!
        Me.TextBox_工事種別_移転_Check.Left = 5.035433!
        Me.TextBox_工事種別_移転_Check.MultiLine = False
        Me.TextBox_工事種別_移転_Check.Name = "TextBox_工事種別_移転_Check"
        Me.TextBox_工事種別_移転_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_工事種別_移転_Check.Text = "□"
        Me.TextBox_工事種別_移転_Check.Top = 3.825591!
        Me.TextBox_工事種別_移転_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Top = 5.26062!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Top = 5.264163!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Top = 5.261013!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Top = 5.462588!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Top = 5.770069!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Top = 5.972825!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Top = 6.1681!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Top = 6.367313!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Top = 6.566133!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Top = 5.462195!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Top = 5.768495!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Top = 5.972825!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Top = 6.165344!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Top = 6.364557!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Top = 6.564557!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Top = 5.45747!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Top = 5.768495!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Top = 5.966526!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Top = 6.16692!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Top = 6.368494!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Top = 6.565344!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Top = 6.759439!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Top = 6.761802!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Top = 6.759439!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Top = 6.959439!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Top = 7.159045!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Top = 7.359439!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Top = 7.550777!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Top = 7.74999!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Left = 2.33189!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Top = 7.948415!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Top = 6.95747!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Top = 7.155108!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Top = 7.35314!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Top = 7.551171!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Top = 7.750384!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Left = 4.165355!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Top = 7.946841!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check.Width = 0.1574803!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.CanGrow = False
    End Sub

End Class
End Namespace
