<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ設定画面
    Inherits MasterControl

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BuildingMasterTab As System.Windows.Forms.TabControl
    Friend WithEvents BuildingOwnerTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BuildingAgentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BuildingOpinionTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BuildingOwnerDataGridView As CALMETRO.CustomMasterDataGridView
    Friend WithEvents BuildingOwnerSaveButton As CALMETRO.NormalButton
    Friend WithEvents BuildingAgentSaveButton As CALMETRO.NormalButton
    Friend WithEvents BuildingAgentDataGridView As CALMETRO.CustomMasterDataGridView
    Friend WithEvents BuildingContractorTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BuildingSupervisorSaveButton As CALMETRO.NormalButton
    Friend WithEvents BuildingSupervisorDataGridView As CALMETRO.CustomMasterDataGridView
    Friend WithEvents BuildingContractorSaveButton As CALMETRO.NormalButton
    Friend WithEvents BuildingContractorDataGridView As CALMETRO.CustomMasterDataGridView
    Friend WithEvents TitleLabel As CALMETRO.NormalLabel
    Friend WithEvents BottomPanel1 As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel2 As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel3 As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel4 As System.Windows.Forms.Panel
    Friend WithEvents 施工者_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 施工者_削除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 施工者_建築物 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 施工者_昇降機 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 施工者_工作物 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend 施工者_氏名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents 施工者_営業所名_建設業許可 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 施工者_営業所名_登録番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 施工者_営業所名_営業所名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 施工者_郵便番号 As CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend WithEvents 施工者_所在地_都道府県 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 施工者_所在地_市区郡 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 施工者_所在地_区町村 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 施工者_所在地_番地 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 施工者_電話番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable
    Friend WithEvents 施工者_状態フラグ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_削除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_建築物 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_昇降機 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_工作物 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend 建築設備の設計に関し意見を聴いた者_氏名 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築設備の設計に関し意見を聴いた者_勤務先 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築設備の設計に関し意見を聴いた者_郵便番号 As NormalDataGridView.CustomMaskedTextBoxColumn
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_所在地_都道府県 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 建築設備の設計に関し意見を聴いた者_所在地_市区郡 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築設備の設計に関し意見を聴いた者_所在地_区町村 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築設備の設計に関し意見を聴いた者_所在地_番地 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築設備の設計に関し意見を聴いた者_電話番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend 建築設備の設計に関し意見を聴いた者_登録番号 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築設備の設計に関し意見を聴いた者_設計図書 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents 建築設備の設計に関し意見を聴いた者_状態フラグ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 建築主_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 建築主_削除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 建築主_建築物 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 建築主_昇降機 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 建築主_工作物 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend 建築主_氏名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_氏名フリガナ As CALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalf
    Friend 建築主_会社名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_会社名フリガナ As CALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalf
    Friend 建築主_郵便番号 As CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend WithEvents 建築主_住所_都道府県 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend 建築主_住所_市区郡 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_住所_区町村 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_住所_番地 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 建築主_電話番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable
    Friend WithEvents 建築主_状態フラグ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BuildingOwnerExportButton As NormalButton
    Friend WithEvents BuildingOwnerImportButton As NormalButton
    Friend WithEvents BuildingAgentImportButton As NormalButton
    Friend WithEvents BuildingAgentExportButton As NormalButton
    Friend WithEvents BuildingContractorImportButton As NormalButton
    Friend WithEvents BuildingContractorExportButton As NormalButton
    Friend WithEvents BuildingSupervisorImportButton As NormalButton
    Friend WithEvents BuildingSupervisorExportButton As NormalButton
    Friend WithEvents RoofTabPage As System.Windows.Forms.TabPage
    Friend WithEvents RoofDataGridView As CustomMasterDataGridView
    Friend WithEvents BottomPanel5 As System.Windows.Forms.Panel
    Friend WithEvents RoofImportButton As NormalButton
    Friend WithEvents RoofExportButton As NormalButton
    Friend 軒裏_軒裏 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 特定工程_グループ As CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn
    Friend 特定工程_特定工程 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_氏名 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_資格_登録番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_建築士事務所名_登録番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_建築士事務所名_事務所名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_郵便番号 As CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend 代理者_所在地_市区郡 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_所在地_区町村 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_所在地_番地 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_電話番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend 代理者_FAX番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend 代理者_作成又は確認した設計図書 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_工事と照合する設計図書 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_構造設計資格番号 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 代理者_設備設計資格番号 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend その他の区域_地域_地区又は街区 As NormalDataGridView.CustomDataGridViewEditDialogColumn
    Friend 屋根_屋根 As NormalDataGridView.CustomDataGridViewEditDialogColumn
    Friend 外壁_外壁 As NormalDataGridView.CustomDataGridViewEditDialogColumn
    Friend WithEvents BuildingFacilityExportButton As NormalButton
    Friend WithEvents BuildingFacilitySaveButton As NormalButton
    Friend WithEvents BuildingFacilityDataGridView As CustomMasterDataGridView
    Friend WithEvents 建築設備の種類_選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 建築設備の種類_削除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend 建築設備の種類 As NormalDataGridView.CustomDataGridViewEditDialogColumn
    Friend WithEvents 建築設備の種類_状態フラグ As System.Windows.Forms.DataGridViewTextBoxColumn
    Private _TabIndex As Integer

End Class
