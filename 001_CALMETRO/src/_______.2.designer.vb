Partial Class マスタ設定画面
    Inherits CALMETRO.MasterControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BuildingMasterTab = New System.Windows.Forms.TabControl()
        Me.BuildingOwnerTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingOwnerDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.建築主_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築主_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築主_建築物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.建築主_昇降機 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.建築主_工作物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.建築主_氏名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_氏名フリガナ = New NormalDataGridView.CustomTextBoxColumnKatakanaHalf()
        Me.建築主_会社名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_会社名フリガナ = New NormalDataGridView.CustomTextBoxColumnKatakanaHalf()
        Me.建築主_郵便番号 = New NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.建築主_住所_都道府県 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.建築主_住所_市区郡 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_住所_区町村 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_住所_番地 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築主_電話番号 = New NormalDataGridView.CustomTextBoxColumnDisable()
        Me.建築主_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BottomPanel1 = New System.Windows.Forms.Panel()
        Me.BuildingOwnerImportButton = New CALMETRO.NormalButton()
        Me.BuildingOwnerExportButton = New CALMETRO.NormalButton()
        Me.BuildingOwnerSaveButton = New CALMETRO.NormalButton()
        Me.BuildingAgentTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingAgentDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.代理者_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.代理者_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.代理者_建築物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.代理者_昇降機 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.代理者_工作物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.代理者_氏名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_資格_種別 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_資格_建設業許可 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_資格_登録番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_建築士事務所名_種別 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_建築士事務所名_建設業許可 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_建築士事務所名_登録番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_建築士事務所名_事務所名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_郵便番号 = New NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.代理者_所在地_都道府県 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.代理者_所在地_市区郡 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_所在地_区町村 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_所在地_番地 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_電話番号 = New NormalDataGridView.CustomTextBoxColumnDisable()
        Me.代理者_FAX番号 = New NormalDataGridView.CustomTextBoxColumnDisable()
        Me.代理者_作成又は確認した設計図書 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_工事と照合する設計図書 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_構造設計資格番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_設備設計資格番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.代理者_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BottomPanel2 = New System.Windows.Forms.Panel()
        Me.BuildingAgentImportButton = New CALMETRO.NormalButton()
        Me.BuildingAgentExportButton = New CALMETRO.NormalButton()
        Me.BuildingAgentSaveButton = New CALMETRO.NormalButton()
        Me.BuildingContractorTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingContractorDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.施工者_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.施工者_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.施工者_建築物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.施工者_昇降機 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.施工者_工作物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.施工者_氏名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.施工者_営業所名_建設業許可 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.施工者_営業所名_登録番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.施工者_営業所名_営業所名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.施工者_郵便番号 = New NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.施工者_所在地_都道府県 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.施工者_所在地_市区郡 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.施工者_所在地_区町村 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.施工者_所在地_番地 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.施工者_電話番号 = New NormalDataGridView.CustomTextBoxColumnDisable()
        Me.施工者_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BottomPanel3 = New System.Windows.Forms.Panel()
        Me.BuildingContractorImportButton = New CALMETRO.NormalButton()
        Me.BuildingContractorExportButton = New CALMETRO.NormalButton()
        Me.BuildingContractorSaveButton = New CALMETRO.NormalButton()
        Me.BuildingOpinionTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingSupervisorDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.建築設備の設計に関し意見を聴いた者_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築設備の設計に関し意見を聴いた者_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築設備の設計に関し意見を聴いた者_建築物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.建築設備の設計に関し意見を聴いた者_昇降機 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.建築設備の設計に関し意見を聴いた者_工作物 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.建築設備の設計に関し意見を聴いた者_氏名 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_勤務先 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_郵便番号 = New NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_電話番号 = New NormalDataGridView.CustomTextBoxColumnDisable()
        Me.建築設備の設計に関し意見を聴いた者_登録番号 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_設計図書 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BottomPanel4 = New System.Windows.Forms.Panel()
        Me.BuildingSupervisorImportButton = New CALMETRO.NormalButton()
        Me.BuildingSupervisorExportButton = New CALMETRO.NormalButton()
        Me.BuildingSupervisorSaveButton = New CALMETRO.NormalButton()
        Me.AreaTabPage = New System.Windows.Forms.TabPage()
        Me.AreaDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.その他の区域_地域_地区又は街区_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.その他の区域_地域_地区又は街区_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.その他の区域_地域_地区又は街区 = New NormalDataGridView.CustomDataGridViewEditDialogColumn()
        Me.その他の区域_地域_地区又は街区_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.AreaImportButton = New CALMETRO.NormalButton()
        Me.AreaExportButton = New CALMETRO.NormalButton()
        Me.AreaSaveButton = New CALMETRO.NormalButton()
        Me.BuildingFacilityTabPage = New System.Windows.Forms.TabPage()
        Me.BuildingFacilityDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.建築設備の種類_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築設備の種類_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.建築設備の種類 = New NormalDataGridView.CustomDataGridViewEditDialogColumn()
        Me.建築設備の種類_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BuildingFacilityImportButton = New CALMETRO.NormalButton()
        Me.BuildingFacilityExportButton = New CALMETRO.NormalButton()
        Me.BuildingFacilitySaveButton = New CALMETRO.NormalButton()
        Me.RoofTabPage = New System.Windows.Forms.TabPage()
        Me.RoofDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.屋根_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.屋根_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.屋根_屋根 = New NormalDataGridView.CustomDataGridViewEditDialogColumn()
        Me.屋根_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BottomPanel5 = New System.Windows.Forms.Panel()
        Me.RoofImportButton = New CALMETRO.NormalButton()
        Me.RoofExportButton = New CALMETRO.NormalButton()
        Me.RoofSaveButton = New CALMETRO.NormalButton()
        Me.WallTabPage = New System.Windows.Forms.TabPage()
        Me.WallDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.外壁_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.外壁_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.外壁_外壁 = New NormalDataGridView.CustomDataGridViewEditDialogColumn()
        Me.外壁_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WallSaveButton = New CALMETRO.NormalButton()
        Me.WallImportButton = New CALMETRO.NormalButton()
        Me.WallExportButton = New CALMETRO.NormalButton()
        Me.SoffitTabPage = New System.Windows.Forms.TabPage()
        Me.SoffitDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.軒裏_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.軒裏_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.軒裏_軒裏 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.軒裏_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SoffitImportButton = New CALMETRO.NormalButton()
        Me.SoffitExportButton = New CALMETRO.NormalButton()
        Me.SoffitSaveButton = New CALMETRO.NormalButton()
        Me.SpecificProcessTabPage = New System.Windows.Forms.TabPage()
        Me.SpecificProcessDataGridView = New CALMETRO.CustomMasterDataGridView()
        Me.特定工程_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.特定工程_削除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.特定工程_確認申請 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.特定工程_中間検査 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.特定工程_完了検査 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.特定工程_グループ = New NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.特定工程_特定工程 = New NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.特定工程_状態フラグ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SpecificProcessImportButton = New CALMETRO.NormalButton()
        Me.SpecificProcessExportButton = New CALMETRO.NormalButton()
        Me.SpecificProcessSaveButton = New CALMETRO.NormalButton()
        Me.TitleLabel = New CALMETRO.NormalLabel()
        Me.BuildingMasterTab.SuspendLayout()
        Me.BuildingOwnerTabPage.SuspendLayout()
        CType(Me.BuildingOwnerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel1.SuspendLayout()
        Me.BuildingAgentTabPage.SuspendLayout()
        CType(Me.BuildingAgentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel2.SuspendLayout()
        Me.BuildingContractorTabPage.SuspendLayout()
        CType(Me.BuildingContractorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel3.SuspendLayout()
        Me.BuildingOpinionTabPage.SuspendLayout()
        CType(Me.BuildingSupervisorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel4.SuspendLayout()
        Me.AreaTabPage.SuspendLayout()
        CType(Me.AreaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.BuildingFacilityTabPage.SuspendLayout()
        CType(Me.BuildingFacilityDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.RoofTabPage.SuspendLayout()
        CType(Me.RoofDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel5.SuspendLayout()
        Me.WallTabPage.SuspendLayout()
        CType(Me.WallDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SoffitTabPage.SuspendLayout()
        CType(Me.SoffitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SpecificProcessTabPage.SuspendLayout()
        CType(Me.SpecificProcessDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BuildingMasterTab
        '
        Me.BuildingMasterTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingOwnerTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingAgentTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingContractorTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingOpinionTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.AreaTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.BuildingFacilityTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.RoofTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.WallTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.SoffitTabPage)
        Me.BuildingMasterTab.Controls.Add(Me.SpecificProcessTabPage)
        Me.BuildingMasterTab.Location = New System.Drawing.Point(22, 50)
        Me.BuildingMasterTab.Name = "BuildingMasterTab"
        Me.BuildingMasterTab.SelectedIndex = 0
        Me.BuildingMasterTab.Size = New System.Drawing.Size(810, 640)
        Me.BuildingMasterTab.TabIndex = 1
        '
        'BuildingOwnerTabPage
        '
        Me.BuildingOwnerTabPage.Controls.Add(Me.BuildingOwnerDataGridView)
        Me.BuildingOwnerTabPage.Controls.Add(Me.BottomPanel1)
        Me.BuildingOwnerTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingOwnerTabPage.Name = "BuildingOwnerTabPage"
        Me.BuildingOwnerTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingOwnerTabPage.TabIndex = 0
        Me.BuildingOwnerTabPage.Text = "建築主（設置者、築造主）"
        Me.BuildingOwnerTabPage.UseVisualStyleBackColor = True
        '
        'BuildingOwnerDataGridView
        '
        Me.BuildingOwnerDataGridView.AllowUserToDeleteRows = False
        Me.BuildingOwnerDataGridView.AllowUserToResizeRows = False
        Me.BuildingOwnerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingOwnerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.建築主_選択, Me.建築主_削除, Me.建築主_建築物, Me.建築主_昇降機, Me.建築主_工作物, Me.建築主_氏名, Me.建築主_氏名フリガナ, Me.建築主_会社名, Me.建築主_会社名フリガナ, Me.建築主_郵便番号, Me.建築主_住所_都道府県, Me.建築主_住所_市区郡, Me.建築主_住所_区町村, Me.建築主_住所_番地, Me.建築主_電話番号, Me.建築主_状態フラグ})
        Me.BuildingOwnerDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingOwnerDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingOwnerDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingOwnerDataGridView.MultiSelect = False
        Me.BuildingOwnerDataGridView.Name = "BuildingOwnerDataGridView"
        Me.BuildingOwnerDataGridView.RowHeadersVisible = False
        Me.BuildingOwnerDataGridView.RowTemplate.Height = 21
        Me.BuildingOwnerDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingOwnerDataGridView.TabIndex = 0
        '
        '建築主_選択
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築主_選択.DefaultCellStyle = DataGridViewCellStyle1
        Me.建築主_選択.Frozen = True
        Me.建築主_選択.HeaderText = ""
        Me.建築主_選択.Name = "建築主_選択"
        Me.建築主_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_選択.Text = "選択"
        Me.建築主_選択.UseColumnTextForButtonValue = True
        Me.建築主_選択.Width = 50
        '
        '建築主_削除
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築主_削除.DefaultCellStyle = DataGridViewCellStyle2
        Me.建築主_削除.Frozen = True
        Me.建築主_削除.HeaderText = ""
        Me.建築主_削除.Name = "建築主_削除"
        Me.建築主_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_削除.Text = "削除"
        Me.建築主_削除.UseColumnTextForButtonValue = True
        Me.建築主_削除.Width = 50
        '
        '建築主_建築物
        '
        Me.建築主_建築物.DataPropertyName = "建築物"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle3.NullValue = False
        Me.建築主_建築物.DefaultCellStyle = DataGridViewCellStyle3
        Me.建築主_建築物.FalseValue = "0"
        Me.建築主_建築物.HeaderText = "建築物"
        Me.建築主_建築物.IndeterminateValue = "0"
        Me.建築主_建築物.Name = "建築主_建築物"
        Me.建築主_建築物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_建築物.TrueValue = "1"
        Me.建築主_建築物.Width = 25
        '
        '建築主_昇降機
        '
        Me.建築主_昇降機.DataPropertyName = "昇降機"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle4.NullValue = False
        Me.建築主_昇降機.DefaultCellStyle = DataGridViewCellStyle4
        Me.建築主_昇降機.FalseValue = "0"
        Me.建築主_昇降機.HeaderText = "昇降機"
        Me.建築主_昇降機.IndeterminateValue = "0"
        Me.建築主_昇降機.Name = "建築主_昇降機"
        Me.建築主_昇降機.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_昇降機.TrueValue = "1"
        Me.建築主_昇降機.Width = 25
        '
        '建築主_工作物
        '
        Me.建築主_工作物.DataPropertyName = "工作物"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle5.NullValue = False
        Me.建築主_工作物.DefaultCellStyle = DataGridViewCellStyle5
        Me.建築主_工作物.FalseValue = "0"
        Me.建築主_工作物.HeaderText = "工作物"
        Me.建築主_工作物.IndeterminateValue = "0"
        Me.建築主_工作物.Name = "建築主_工作物"
        Me.建築主_工作物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築主_工作物.TrueValue = "1"
        Me.建築主_工作物.Width = 25
        '
        '建築主_氏名
        '
        Me.建築主_氏名.DataPropertyName = "氏名"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_氏名.DefaultCellStyle = DataGridViewCellStyle6
        Me.建築主_氏名.HeaderText = "氏名"
        Me.建築主_氏名.MaxInputLength = 100
        Me.建築主_氏名.Name = "建築主_氏名"
        Me.建築主_氏名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_氏名.Width = 120
        '
        '建築主_氏名フリガナ
        '
        Me.建築主_氏名フリガナ.DataPropertyName = "氏名のフリガナ"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_氏名フリガナ.DefaultCellStyle = DataGridViewCellStyle7
        Me.建築主_氏名フリガナ.HeaderText = "氏名のフリガナ"
        Me.建築主_氏名フリガナ.MaxInputLength = 100
        Me.建築主_氏名フリガナ.Name = "建築主_氏名フリガナ"
        Me.建築主_氏名フリガナ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_氏名フリガナ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_氏名フリガナ.Width = 150
        '
        '建築主_会社名
        '
        Me.建築主_会社名.DataPropertyName = "会社名"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_会社名.DefaultCellStyle = DataGridViewCellStyle8
        Me.建築主_会社名.HeaderText = "会社名"
        Me.建築主_会社名.MaxInputLength = 100
        Me.建築主_会社名.Name = "建築主_会社名"
        Me.建築主_会社名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_会社名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_会社名.Width = 120
        '
        '建築主_会社名フリガナ
        '
        Me.建築主_会社名フリガナ.DataPropertyName = "会社名のフリガナ"
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_会社名フリガナ.DefaultCellStyle = DataGridViewCellStyle9
        Me.建築主_会社名フリガナ.HeaderText = "会社名のフリガナ"
        Me.建築主_会社名フリガナ.MaxInputLength = 100
        Me.建築主_会社名フリガナ.Name = "建築主_会社名フリガナ"
        Me.建築主_会社名フリガナ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_会社名フリガナ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_会社名フリガナ.Width = 150
        '
        '建築主_郵便番号
        '
        Me.建築主_郵便番号.DataPropertyName = "郵便番号"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_郵便番号.DefaultCellStyle = DataGridViewCellStyle10
        Me.建築主_郵便番号.HeaderText = "郵便番号"
        Me.建築主_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.建築主_郵便番号.Mask = "000-0000"
        Me.建築主_郵便番号.Name = "建築主_郵便番号"
        Me.建築主_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        '建築主_住所_都道府県
        '
        Me.建築主_住所_都道府県.DataPropertyName = "住所_都道府県"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_都道府県.DefaultCellStyle = DataGridViewCellStyle11
        Me.建築主_住所_都道府県.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.建築主_住所_都道府県.HeaderText = "住所（都道府県）"
        Me.建築主_住所_都道府県.Name = "建築主_住所_都道府県"
        Me.建築主_住所_都道府県.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_都道府県.Width = 120
        '
        '建築主_住所_市区郡
        '
        Me.建築主_住所_市区郡.DataPropertyName = "住所_市区郡"
        DataGridViewCellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_市区郡.DefaultCellStyle = DataGridViewCellStyle12
        Me.建築主_住所_市区郡.HeaderText = "住所（市区郡）"
        Me.建築主_住所_市区郡.MaxInputLength = 16
        Me.建築主_住所_市区郡.Name = "建築主_住所_市区郡"
        Me.建築主_住所_市区郡.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_住所_市区郡.Width = 110
        '
        '建築主_住所_区町村
        '
        Me.建築主_住所_区町村.DataPropertyName = "住所_区町村"
        DataGridViewCellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_区町村.DefaultCellStyle = DataGridViewCellStyle13
        Me.建築主_住所_区町村.HeaderText = "住所（区町村）"
        Me.建築主_住所_区町村.MaxInputLength = 40
        Me.建築主_住所_区町村.Name = "建築主_住所_区町村"
        Me.建築主_住所_区町村.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_住所_区町村.Width = 120
        '
        '建築主_住所_番地
        '
        Me.建築主_住所_番地.DataPropertyName = "住所_番地"
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_住所_番地.DefaultCellStyle = DataGridViewCellStyle14
        Me.建築主_住所_番地.HeaderText = "住所（番地）"
        Me.建築主_住所_番地.MaxInputLength = 100
        Me.建築主_住所_番地.Name = "建築主_住所_番地"
        Me.建築主_住所_番地.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_住所_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '建築主_電話番号
        '
        Me.建築主_電話番号.DataPropertyName = "電話番号"
        DataGridViewCellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_電話番号.DefaultCellStyle = DataGridViewCellStyle15
        Me.建築主_電話番号.HeaderText = "電話番号"
        Me.建築主_電話番号.MaxInputLength = 20
        Me.建築主_電話番号.Name = "建築主_電話番号"
        Me.建築主_電話番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_電話番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '建築主_状態フラグ
        '
        DataGridViewCellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築主_状態フラグ.DefaultCellStyle = DataGridViewCellStyle16
        Me.建築主_状態フラグ.HeaderText = "状態フラグ"
        Me.建築主_状態フラグ.Name = "建築主_状態フラグ"
        Me.建築主_状態フラグ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築主_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築主_状態フラグ.Visible = False
        '
        'BottomPanel1
        '
        Me.BottomPanel1.Controls.Add(Me.BuildingOwnerImportButton)
        Me.BottomPanel1.Controls.Add(Me.BuildingOwnerExportButton)
        Me.BottomPanel1.Controls.Add(Me.BuildingOwnerSaveButton)
        Me.BottomPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel1.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel1.Name = "BottomPanel1"
        Me.BottomPanel1.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel1.TabIndex = 2
        '
        'BuildingOwnerImportButton
        '
        Me.BuildingOwnerImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingOwnerImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingOwnerImportButton.Name = "BuildingOwnerImportButton"
        Me.BuildingOwnerImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingOwnerImportButton.TabIndex = 2
        Me.BuildingOwnerImportButton.Text = "マスタインポート"
        Me.BuildingOwnerImportButton.UseVisualStyleBackColor = True
        '
        'BuildingOwnerExportButton
        '
        Me.BuildingOwnerExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingOwnerExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingOwnerExportButton.Name = "BuildingOwnerExportButton"
        Me.BuildingOwnerExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingOwnerExportButton.TabIndex = 1
        Me.BuildingOwnerExportButton.Text = "マスタエクスポート"
        Me.BuildingOwnerExportButton.UseVisualStyleBackColor = True
        '
        'BuildingOwnerSaveButton
        '
        Me.BuildingOwnerSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingOwnerSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingOwnerSaveButton.Name = "BuildingOwnerSaveButton"
        Me.BuildingOwnerSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingOwnerSaveButton.TabIndex = 3
        Me.BuildingOwnerSaveButton.Text = "保存"
        Me.BuildingOwnerSaveButton.UseVisualStyleBackColor = True
        '
        'BuildingAgentTabPage
        '
        Me.BuildingAgentTabPage.Controls.Add(Me.BuildingAgentDataGridView)
        Me.BuildingAgentTabPage.Controls.Add(Me.BottomPanel2)
        Me.BuildingAgentTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingAgentTabPage.Name = "BuildingAgentTabPage"
        Me.BuildingAgentTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingAgentTabPage.TabIndex = 1
        Me.BuildingAgentTabPage.Text = "代理者、設計者、工事監理者"
        Me.BuildingAgentTabPage.UseVisualStyleBackColor = True
        '
        'BuildingAgentDataGridView
        '
        Me.BuildingAgentDataGridView.AllowUserToDeleteRows = False
        Me.BuildingAgentDataGridView.AllowUserToResizeRows = False
        Me.BuildingAgentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingAgentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.代理者_選択, Me.代理者_削除, Me.代理者_建築物, Me.代理者_昇降機, Me.代理者_工作物, Me.代理者_氏名, Me.代理者_資格_種別, Me.代理者_資格_建設業許可, Me.代理者_資格_登録番号, Me.代理者_建築士事務所名_種別, Me.代理者_建築士事務所名_建設業許可, Me.代理者_建築士事務所名_登録番号, Me.代理者_建築士事務所名_事務所名, Me.代理者_郵便番号, Me.代理者_所在地_都道府県, Me.代理者_所在地_市区郡, Me.代理者_所在地_区町村, Me.代理者_所在地_番地, Me.代理者_電話番号, Me.代理者_FAX番号, Me.代理者_作成又は確認した設計図書, Me.代理者_工事と照合する設計図書, Me.代理者_構造設計資格番号, Me.代理者_設備設計資格番号, Me.代理者_状態フラグ})
        Me.BuildingAgentDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingAgentDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingAgentDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingAgentDataGridView.MultiSelect = False
        Me.BuildingAgentDataGridView.Name = "BuildingAgentDataGridView"
        Me.BuildingAgentDataGridView.RowHeadersVisible = False
        Me.BuildingAgentDataGridView.RowTemplate.Height = 21
        Me.BuildingAgentDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingAgentDataGridView.TabIndex = 2
        '
        '代理者_選択
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.代理者_選択.DefaultCellStyle = DataGridViewCellStyle17
        Me.代理者_選択.Frozen = True
        Me.代理者_選択.HeaderText = ""
        Me.代理者_選択.Name = "代理者_選択"
        Me.代理者_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_選択.Text = "選択"
        Me.代理者_選択.UseColumnTextForButtonValue = True
        Me.代理者_選択.Width = 50
        '
        '代理者_削除
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.代理者_削除.DefaultCellStyle = DataGridViewCellStyle18
        Me.代理者_削除.Frozen = True
        Me.代理者_削除.HeaderText = ""
        Me.代理者_削除.Name = "代理者_削除"
        Me.代理者_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_削除.Text = "削除"
        Me.代理者_削除.UseColumnTextForButtonValue = True
        Me.代理者_削除.Width = 50
        '
        '代理者_建築物
        '
        Me.代理者_建築物.DataPropertyName = "建築物"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle19.NullValue = False
        Me.代理者_建築物.DefaultCellStyle = DataGridViewCellStyle19
        Me.代理者_建築物.FalseValue = "0"
        Me.代理者_建築物.HeaderText = "建築物"
        Me.代理者_建築物.IndeterminateValue = "0"
        Me.代理者_建築物.Name = "代理者_建築物"
        Me.代理者_建築物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_建築物.TrueValue = "1"
        Me.代理者_建築物.Width = 25
        '
        '代理者_昇降機
        '
        Me.代理者_昇降機.DataPropertyName = "昇降機"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle20.NullValue = False
        Me.代理者_昇降機.DefaultCellStyle = DataGridViewCellStyle20
        Me.代理者_昇降機.FalseValue = "0"
        Me.代理者_昇降機.HeaderText = "昇降機"
        Me.代理者_昇降機.IndeterminateValue = "0"
        Me.代理者_昇降機.Name = "代理者_昇降機"
        Me.代理者_昇降機.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_昇降機.TrueValue = "1"
        Me.代理者_昇降機.Width = 25
        '
        '代理者_工作物
        '
        Me.代理者_工作物.DataPropertyName = "工作物"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle21.NullValue = False
        Me.代理者_工作物.DefaultCellStyle = DataGridViewCellStyle21
        Me.代理者_工作物.FalseValue = "0"
        Me.代理者_工作物.HeaderText = "工作物"
        Me.代理者_工作物.IndeterminateValue = "0"
        Me.代理者_工作物.Name = "代理者_工作物"
        Me.代理者_工作物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.代理者_工作物.TrueValue = "1"
        Me.代理者_工作物.Width = 25
        '
        '代理者_氏名
        '
        Me.代理者_氏名.DataPropertyName = "氏名"
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_氏名.DefaultCellStyle = DataGridViewCellStyle22
        Me.代理者_氏名.HeaderText = "氏名"
        Me.代理者_氏名.MaxInputLength = 100
        Me.代理者_氏名.Name = "代理者_氏名"
        Me.代理者_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_氏名.Width = 120
        '
        '代理者_資格_種別
        '
        Me.代理者_資格_種別.DataPropertyName = "資格_種別"
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_資格_種別.DefaultCellStyle = DataGridViewCellStyle23
        Me.代理者_資格_種別.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_資格_種別.HeaderText = "資格（種別）"
        Me.代理者_資格_種別.Name = "代理者_資格_種別"
        Me.代理者_資格_種別.Width = 120
        '
        '代理者_資格_建設業許可
        '
        Me.代理者_資格_建設業許可.DataPropertyName = "資格_建設業許可"
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_資格_建設業許可.DefaultCellStyle = DataGridViewCellStyle24
        Me.代理者_資格_建設業許可.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_資格_建設業許可.HeaderText = "資格（建設業許可）"
        Me.代理者_資格_建設業許可.Name = "代理者_資格_建設業許可"
        Me.代理者_資格_建設業許可.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_資格_建設業許可.Width = 130
        '
        '代理者_資格_登録番号
        '
        Me.代理者_資格_登録番号.DataPropertyName = "資格_登録番号"
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_資格_登録番号.DefaultCellStyle = DataGridViewCellStyle25
        Me.代理者_資格_登録番号.HeaderText = "資格（登録番号）"
        Me.代理者_資格_登録番号.MaxInputLength = 20
        Me.代理者_資格_登録番号.Name = "代理者_資格_登録番号"
        Me.代理者_資格_登録番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_資格_登録番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_資格_登録番号.Width = 120
        '
        '代理者_建築士事務所名_種別
        '
        Me.代理者_建築士事務所名_種別.DataPropertyName = "建築士事務所名_種別"
        DataGridViewCellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_種別.DefaultCellStyle = DataGridViewCellStyle26
        Me.代理者_建築士事務所名_種別.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_建築士事務所名_種別.HeaderText = "建築士事務所名（種別）"
        Me.代理者_建築士事務所名_種別.Name = "代理者_建築士事務所名_種別"
        Me.代理者_建築士事務所名_種別.Width = 150
        '
        '代理者_建築士事務所名_建設業許可
        '
        Me.代理者_建築士事務所名_建設業許可.DataPropertyName = "建築士事務所名_建設業許可"
        DataGridViewCellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_建設業許可.DefaultCellStyle = DataGridViewCellStyle27
        Me.代理者_建築士事務所名_建設業許可.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_建築士事務所名_建設業許可.HeaderText = "建築士事務所名（建設業許可）"
        Me.代理者_建築士事務所名_建設業許可.Name = "代理者_建築士事務所名_建設業許可"
        Me.代理者_建築士事務所名_建設業許可.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_建築士事務所名_建設業許可.Width = 200
        '
        '代理者_建築士事務所名_登録番号
        '
        Me.代理者_建築士事務所名_登録番号.DataPropertyName = "建築士事務所名_登録番号"
        DataGridViewCellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_登録番号.DefaultCellStyle = DataGridViewCellStyle28
        Me.代理者_建築士事務所名_登録番号.HeaderText = "建築士事務所名（登録番号）"
        Me.代理者_建築士事務所名_登録番号.MaxInputLength = 20
        Me.代理者_建築士事務所名_登録番号.Name = "代理者_建築士事務所名_登録番号"
        Me.代理者_建築士事務所名_登録番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_建築士事務所名_登録番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_建築士事務所名_登録番号.Width = 180
        '
        '代理者_建築士事務所名_事務所名
        '
        Me.代理者_建築士事務所名_事務所名.DataPropertyName = "建築士事務所名_事務所名"
        DataGridViewCellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_建築士事務所名_事務所名.DefaultCellStyle = DataGridViewCellStyle30
        Me.代理者_建築士事務所名_事務所名.HeaderText = "建築士事務所名（事務所名）"
        Me.代理者_建築士事務所名_事務所名.MaxInputLength = 100
        Me.代理者_建築士事務所名_事務所名.Name = "代理者_建築士事務所名_事務所名"
        Me.代理者_建築士事務所名_事務所名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_建築士事務所名_事務所名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_建築士事務所名_事務所名.Width = 180
        '
        '代理者_郵便番号
        '
        Me.代理者_郵便番号.DataPropertyName = "郵便番号"
        DataGridViewCellStyle31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_郵便番号.DefaultCellStyle = DataGridViewCellStyle31
        Me.代理者_郵便番号.HeaderText = "郵便番号"
        Me.代理者_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.代理者_郵便番号.Mask = "000-0000"
        Me.代理者_郵便番号.Name = "代理者_郵便番号"
        Me.代理者_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        '代理者_所在地_都道府県
        '
        Me.代理者_所在地_都道府県.DataPropertyName = "所在地_都道府県"
        DataGridViewCellStyle32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_都道府県.DefaultCellStyle = DataGridViewCellStyle32
        Me.代理者_所在地_都道府県.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.代理者_所在地_都道府県.HeaderText = "所在地（都道府県）"
        Me.代理者_所在地_都道府県.Name = "代理者_所在地_都道府県"
        Me.代理者_所在地_都道府県.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_都道府県.Width = 130
        '
        '代理者_所在地_市区郡
        '
        Me.代理者_所在地_市区郡.DataPropertyName = "所在地_市区郡"
        DataGridViewCellStyle33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_市区郡.DefaultCellStyle = DataGridViewCellStyle33
        Me.代理者_所在地_市区郡.HeaderText = "所在地（市区郡）"
        Me.代理者_所在地_市区郡.MaxInputLength = 16
        Me.代理者_所在地_市区郡.Name = "代理者_所在地_市区郡"
        Me.代理者_所在地_市区郡.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_所在地_市区郡.Width = 120
        '
        '代理者_所在地_区町村
        '
        Me.代理者_所在地_区町村.DataPropertyName = "所在地_区町村"
        DataGridViewCellStyle34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_区町村.DefaultCellStyle = DataGridViewCellStyle34
        Me.代理者_所在地_区町村.HeaderText = "所在地（区町村）"
        Me.代理者_所在地_区町村.MaxInputLength = 40
        Me.代理者_所在地_区町村.Name = "代理者_所在地_区町村"
        Me.代理者_所在地_区町村.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_所在地_区町村.Width = 120
        '
        '代理者_所在地_番地
        '
        Me.代理者_所在地_番地.DataPropertyName = "所在地_番地"
        DataGridViewCellStyle35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_所在地_番地.DefaultCellStyle = DataGridViewCellStyle35
        Me.代理者_所在地_番地.HeaderText = "所在地（番地）"
        Me.代理者_所在地_番地.MaxInputLength = 100
        Me.代理者_所在地_番地.Name = "代理者_所在地_番地"
        Me.代理者_所在地_番地.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_所在地_番地.Width = 110
        '
        '代理者_電話番号
        '
        Me.代理者_電話番号.DataPropertyName = "電話番号"
        DataGridViewCellStyle36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_電話番号.DefaultCellStyle = DataGridViewCellStyle36
        Me.代理者_電話番号.HeaderText = "電話番号"
        Me.代理者_電話番号.MaxInputLength = 20
        Me.代理者_電話番号.Name = "代理者_電話番号"
        Me.代理者_電話番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_電話番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '代理者_FAX番号
        '
        Me.代理者_FAX番号.DataPropertyName = "ファックス番号"
        DataGridViewCellStyle37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_FAX番号.DefaultCellStyle = DataGridViewCellStyle37
        Me.代理者_FAX番号.HeaderText = "ファックス番号"
        Me.代理者_FAX番号.MaxInputLength = 20
        Me.代理者_FAX番号.Name = "代理者_FAX番号"
        Me.代理者_FAX番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_FAX番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '代理者_作成又は確認した設計図書
        '
        Me.代理者_作成又は確認した設計図書.DataPropertyName = "作成又は確認した設計図書"
        DataGridViewCellStyle38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_作成又は確認した設計図書.DefaultCellStyle = DataGridViewCellStyle38
        Me.代理者_作成又は確認した設計図書.HeaderText = "作成又は確認した設計図書"
        Me.代理者_作成又は確認した設計図書.MaxInputLength = 100
        Me.代理者_作成又は確認した設計図書.Name = "代理者_作成又は確認した設計図書"
        Me.代理者_作成又は確認した設計図書.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_作成又は確認した設計図書.Width = 200
        '
        '代理者_工事と照合する設計図書
        '
        Me.代理者_工事と照合する設計図書.DataPropertyName = "工事と照合する設計図書"
        DataGridViewCellStyle39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_工事と照合する設計図書.DefaultCellStyle = DataGridViewCellStyle39
        Me.代理者_工事と照合する設計図書.HeaderText = "工事と照合する設計図書"
        Me.代理者_工事と照合する設計図書.MaxInputLength = 100
        Me.代理者_工事と照合する設計図書.Name = "代理者_工事と照合する設計図書"
        Me.代理者_工事と照合する設計図書.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_工事と照合する設計図書.Width = 200
        '
        '代理者_構造設計資格番号
        '
        Me.代理者_構造設計資格番号.DataPropertyName = "構造設計資格番号"
        DataGridViewCellStyle40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_構造設計資格番号.DefaultCellStyle = DataGridViewCellStyle40
        Me.代理者_構造設計資格番号.HeaderText = "構造設計資格番号"
        Me.代理者_構造設計資格番号.MaxInputLength = 20
        Me.代理者_構造設計資格番号.Name = "代理者_構造設計資格番号"
        Me.代理者_構造設計資格番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_構造設計資格番号.Width = 200
        '
        '代理者_設備設計資格番号
        '
        Me.代理者_設備設計資格番号.DataPropertyName = "設備設計資格番号"
        DataGridViewCellStyle41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_設備設計資格番号.DefaultCellStyle = DataGridViewCellStyle41
        Me.代理者_設備設計資格番号.HeaderText = "設備設計資格番号"
        Me.代理者_設備設計資格番号.MaxInputLength = 20
        Me.代理者_設備設計資格番号.Name = "代理者_設備設計資格番号"
        Me.代理者_設備設計資格番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_設備設計資格番号.Width = 200
        '
        '代理者_状態フラグ
        '
        DataGridViewCellStyle42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.代理者_状態フラグ.DefaultCellStyle = DataGridViewCellStyle42
        Me.代理者_状態フラグ.HeaderText = "状態フラグ"
        Me.代理者_状態フラグ.Name = "代理者_状態フラグ"
        Me.代理者_状態フラグ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.代理者_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.代理者_状態フラグ.Visible = False
        '
        'BottomPanel2
        '
        Me.BottomPanel2.Controls.Add(Me.BuildingAgentImportButton)
        Me.BottomPanel2.Controls.Add(Me.BuildingAgentExportButton)
        Me.BottomPanel2.Controls.Add(Me.BuildingAgentSaveButton)
        Me.BottomPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel2.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel2.Name = "BottomPanel2"
        Me.BottomPanel2.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel2.TabIndex = 4
        '
        'BuildingAgentImportButton
        '
        Me.BuildingAgentImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingAgentImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingAgentImportButton.Name = "BuildingAgentImportButton"
        Me.BuildingAgentImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingAgentImportButton.TabIndex = 2
        Me.BuildingAgentImportButton.Text = "マスタインポート"
        Me.BuildingAgentImportButton.UseVisualStyleBackColor = True
        '
        'BuildingAgentExportButton
        '
        Me.BuildingAgentExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingAgentExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingAgentExportButton.Name = "BuildingAgentExportButton"
        Me.BuildingAgentExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingAgentExportButton.TabIndex = 1
        Me.BuildingAgentExportButton.Text = "マスタエクスポート"
        Me.BuildingAgentExportButton.UseVisualStyleBackColor = True
        '
        'BuildingAgentSaveButton
        '
        Me.BuildingAgentSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingAgentSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingAgentSaveButton.Name = "BuildingAgentSaveButton"
        Me.BuildingAgentSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingAgentSaveButton.TabIndex = 3
        Me.BuildingAgentSaveButton.Text = "保存"
        Me.BuildingAgentSaveButton.UseVisualStyleBackColor = True
        '
        'BuildingContractorTabPage
        '
        Me.BuildingContractorTabPage.Controls.Add(Me.BuildingContractorDataGridView)
        Me.BuildingContractorTabPage.Controls.Add(Me.BottomPanel3)
        Me.BuildingContractorTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingContractorTabPage.Name = "BuildingContractorTabPage"
        Me.BuildingContractorTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingContractorTabPage.TabIndex = 4
        Me.BuildingContractorTabPage.Text = "工事施工者"
        Me.BuildingContractorTabPage.UseVisualStyleBackColor = True
        '
        'BuildingContractorDataGridView
        '
        Me.BuildingContractorDataGridView.AllowUserToDeleteRows = False
        Me.BuildingContractorDataGridView.AllowUserToResizeRows = False
        Me.BuildingContractorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingContractorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.施工者_選択, Me.施工者_削除, Me.施工者_建築物, Me.施工者_昇降機, Me.施工者_工作物, Me.施工者_氏名, Me.施工者_営業所名_建設業許可, Me.施工者_営業所名_登録番号, Me.施工者_営業所名_営業所名, Me.施工者_郵便番号, Me.施工者_所在地_都道府県, Me.施工者_所在地_市区郡, Me.施工者_所在地_区町村, Me.施工者_所在地_番地, Me.施工者_電話番号, Me.施工者_状態フラグ})
        Me.BuildingContractorDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingContractorDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingContractorDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingContractorDataGridView.MultiSelect = False
        Me.BuildingContractorDataGridView.Name = "BuildingContractorDataGridView"
        Me.BuildingContractorDataGridView.RowHeadersVisible = False
        Me.BuildingContractorDataGridView.RowTemplate.Height = 21
        Me.BuildingContractorDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingContractorDataGridView.TabIndex = 5
        '
        '施工者_選択
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.施工者_選択.DefaultCellStyle = DataGridViewCellStyle43
        Me.施工者_選択.Frozen = True
        Me.施工者_選択.HeaderText = ""
        Me.施工者_選択.Name = "施工者_選択"
        Me.施工者_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.施工者_選択.Text = "選択"
        Me.施工者_選択.UseColumnTextForButtonValue = True
        Me.施工者_選択.Width = 50
        '
        '施工者_削除
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.施工者_削除.DefaultCellStyle = DataGridViewCellStyle44
        Me.施工者_削除.Frozen = True
        Me.施工者_削除.HeaderText = ""
        Me.施工者_削除.Name = "施工者_削除"
        Me.施工者_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.施工者_削除.Text = "削除"
        Me.施工者_削除.UseColumnTextForButtonValue = True
        Me.施工者_削除.Width = 50
        '
        '施工者_建築物
        '
        Me.施工者_建築物.DataPropertyName = "建築物"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle45.NullValue = False
        Me.施工者_建築物.DefaultCellStyle = DataGridViewCellStyle45
        Me.施工者_建築物.FalseValue = "0"
        Me.施工者_建築物.HeaderText = "建築物"
        Me.施工者_建築物.IndeterminateValue = "0"
        Me.施工者_建築物.Name = "施工者_建築物"
        Me.施工者_建築物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.施工者_建築物.TrueValue = "1"
        Me.施工者_建築物.Width = 25
        '
        '施工者_昇降機
        '
        Me.施工者_昇降機.DataPropertyName = "昇降機"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle46.NullValue = False
        Me.施工者_昇降機.DefaultCellStyle = DataGridViewCellStyle46
        Me.施工者_昇降機.FalseValue = "0"
        Me.施工者_昇降機.HeaderText = "昇降機"
        Me.施工者_昇降機.IndeterminateValue = "0"
        Me.施工者_昇降機.Name = "施工者_昇降機"
        Me.施工者_昇降機.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.施工者_昇降機.TrueValue = "1"
        Me.施工者_昇降機.Width = 25
        '
        '施工者_工作物
        '
        Me.施工者_工作物.DataPropertyName = "工作物"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle47.NullValue = False
        Me.施工者_工作物.DefaultCellStyle = DataGridViewCellStyle47
        Me.施工者_工作物.FalseValue = "0"
        Me.施工者_工作物.HeaderText = "工作物"
        Me.施工者_工作物.IndeterminateValue = "0"
        Me.施工者_工作物.Name = "施工者_工作物"
        Me.施工者_工作物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.施工者_工作物.TrueValue = "1"
        Me.施工者_工作物.Width = 25
        '
        '施工者_氏名
        '
        Me.施工者_氏名.DataPropertyName = "氏名"
        DataGridViewCellStyle48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_氏名.DefaultCellStyle = DataGridViewCellStyle48
        Me.施工者_氏名.HeaderText = "氏名"
        Me.施工者_氏名.MaxInputLength = 100
        Me.施工者_氏名.Name = "施工者_氏名"
        Me.施工者_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_氏名.Width = 120
        '
        '施工者_営業所名_建設業許可
        '
        Me.施工者_営業所名_建設業許可.DataPropertyName = "営業所名_建設業許可"
        DataGridViewCellStyle49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_営業所名_建設業許可.DefaultCellStyle = DataGridViewCellStyle49
        Me.施工者_営業所名_建設業許可.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.施工者_営業所名_建設業許可.HeaderText = "営業所名（建設業許可）"
        Me.施工者_営業所名_建設業許可.Name = "施工者_営業所名_建設業許可"
        Me.施工者_営業所名_建設業許可.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_営業所名_建設業許可.Width = 160
        '
        '施工者_営業所名_登録番号
        '
        Me.施工者_営業所名_登録番号.DataPropertyName = "営業所名_登録番号"
        DataGridViewCellStyle50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_営業所名_登録番号.DefaultCellStyle = DataGridViewCellStyle50
        Me.施工者_営業所名_登録番号.HeaderText = "営業所名（登録番号）"
        Me.施工者_営業所名_登録番号.MaxInputLength = 20
        Me.施工者_営業所名_登録番号.Name = "施工者_営業所名_登録番号"
        Me.施工者_営業所名_登録番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_営業所名_登録番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_営業所名_登録番号.Width = 140
        '
        '施工者_営業所名_営業所名
        '
        Me.施工者_営業所名_営業所名.DataPropertyName = "営業所名_営業所名"
        DataGridViewCellStyle51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_営業所名_営業所名.DefaultCellStyle = DataGridViewCellStyle51
        Me.施工者_営業所名_営業所名.HeaderText = "営業所名（営業所名）"
        Me.施工者_営業所名_営業所名.MaxInputLength = 100
        Me.施工者_営業所名_営業所名.Name = "施工者_営業所名_営業所名"
        Me.施工者_営業所名_営業所名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_営業所名_営業所名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_営業所名_営業所名.Width = 140
        '
        '施工者_郵便番号
        '
        Me.施工者_郵便番号.DataPropertyName = "郵便番号"
        DataGridViewCellStyle52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_郵便番号.DefaultCellStyle = DataGridViewCellStyle52
        Me.施工者_郵便番号.HeaderText = "郵便番号"
        Me.施工者_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.施工者_郵便番号.Mask = "000-0000"
        Me.施工者_郵便番号.Name = "施工者_郵便番号"
        Me.施工者_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        '施工者_所在地_都道府県
        '
        Me.施工者_所在地_都道府県.DataPropertyName = "所在地_都道府県"
        DataGridViewCellStyle53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_所在地_都道府県.DefaultCellStyle = DataGridViewCellStyle53
        Me.施工者_所在地_都道府県.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.施工者_所在地_都道府県.HeaderText = "所在地（都道府県）"
        Me.施工者_所在地_都道府県.Name = "施工者_所在地_都道府県"
        Me.施工者_所在地_都道府県.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_所在地_都道府県.Width = 130
        '
        '施工者_所在地_市区郡
        '
        Me.施工者_所在地_市区郡.DataPropertyName = "所在地_市区郡"
        DataGridViewCellStyle54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_所在地_市区郡.DefaultCellStyle = DataGridViewCellStyle54
        Me.施工者_所在地_市区郡.HeaderText = "所在地（市区郡）"
        Me.施工者_所在地_市区郡.MaxInputLength = 16
        Me.施工者_所在地_市区郡.Name = "施工者_所在地_市区郡"
        Me.施工者_所在地_市区郡.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_所在地_市区郡.Width = 120
        '
        '施工者_所在地_区町村
        '
        Me.施工者_所在地_区町村.DataPropertyName = "所在地_区町村"
        DataGridViewCellStyle55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_所在地_区町村.DefaultCellStyle = DataGridViewCellStyle55
        Me.施工者_所在地_区町村.HeaderText = "所在地（区町村）"
        Me.施工者_所在地_区町村.MaxInputLength = 40
        Me.施工者_所在地_区町村.Name = "施工者_所在地_区町村"
        Me.施工者_所在地_区町村.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_所在地_区町村.Width = 120
        '
        '施工者_所在地_番地
        '
        Me.施工者_所在地_番地.DataPropertyName = "所在地_番地"
        DataGridViewCellStyle56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_所在地_番地.DefaultCellStyle = DataGridViewCellStyle56
        Me.施工者_所在地_番地.HeaderText = "所在地（番地）"
        Me.施工者_所在地_番地.MaxInputLength = 100
        Me.施工者_所在地_番地.Name = "施工者_所在地_番地"
        Me.施工者_所在地_番地.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_所在地_番地.Width = 110
        '
        '施工者_電話番号
        '
        Me.施工者_電話番号.DataPropertyName = "電話番号"
        DataGridViewCellStyle57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_電話番号.DefaultCellStyle = DataGridViewCellStyle57
        Me.施工者_電話番号.HeaderText = "電話番号"
        Me.施工者_電話番号.MaxInputLength = 20
        Me.施工者_電話番号.Name = "施工者_電話番号"
        Me.施工者_電話番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_電話番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '施工者_状態フラグ
        '
        DataGridViewCellStyle58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.施工者_状態フラグ.DefaultCellStyle = DataGridViewCellStyle58
        Me.施工者_状態フラグ.HeaderText = "状態フラグ"
        Me.施工者_状態フラグ.Name = "施工者_状態フラグ"
        Me.施工者_状態フラグ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.施工者_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.施工者_状態フラグ.Visible = False
        '
        'BottomPanel3
        '
        Me.BottomPanel3.Controls.Add(Me.BuildingContractorImportButton)
        Me.BottomPanel3.Controls.Add(Me.BuildingContractorExportButton)
        Me.BottomPanel3.Controls.Add(Me.BuildingContractorSaveButton)
        Me.BottomPanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel3.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel3.Name = "BottomPanel3"
        Me.BottomPanel3.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel3.TabIndex = 7
        '
        'BuildingContractorImportButton
        '
        Me.BuildingContractorImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingContractorImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingContractorImportButton.Name = "BuildingContractorImportButton"
        Me.BuildingContractorImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingContractorImportButton.TabIndex = 2
        Me.BuildingContractorImportButton.Text = "マスタインポート"
        Me.BuildingContractorImportButton.UseVisualStyleBackColor = True
        '
        'BuildingContractorExportButton
        '
        Me.BuildingContractorExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingContractorExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingContractorExportButton.Name = "BuildingContractorExportButton"
        Me.BuildingContractorExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingContractorExportButton.TabIndex = 1
        Me.BuildingContractorExportButton.Text = "マスタエクスポート"
        Me.BuildingContractorExportButton.UseVisualStyleBackColor = True
        '
        'BuildingContractorSaveButton
        '
        Me.BuildingContractorSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingContractorSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingContractorSaveButton.Name = "BuildingContractorSaveButton"
        Me.BuildingContractorSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingContractorSaveButton.TabIndex = 3
        Me.BuildingContractorSaveButton.Text = "保存"
        Me.BuildingContractorSaveButton.UseVisualStyleBackColor = True
        '
        'BuildingOpinionTabPage
        '
        Me.BuildingOpinionTabPage.Controls.Add(Me.BuildingSupervisorDataGridView)
        Me.BuildingOpinionTabPage.Controls.Add(Me.BottomPanel4)
        Me.BuildingOpinionTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingOpinionTabPage.Name = "BuildingOpinionTabPage"
        Me.BuildingOpinionTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingOpinionTabPage.TabIndex = 3
        Me.BuildingOpinionTabPage.Text = "建築設備の設計に関し意見を聴いた者"
        Me.BuildingOpinionTabPage.UseVisualStyleBackColor = True
        '
        'BuildingSupervisorDataGridView
        '
        Me.BuildingSupervisorDataGridView.AllowUserToDeleteRows = False
        Me.BuildingSupervisorDataGridView.AllowUserToResizeRows = False
        Me.BuildingSupervisorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingSupervisorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.建築設備の設計に関し意見を聴いた者_選択, Me.建築設備の設計に関し意見を聴いた者_削除, Me.建築設備の設計に関し意見を聴いた者_建築物, Me.建築設備の設計に関し意見を聴いた者_昇降機, Me.建築設備の設計に関し意見を聴いた者_工作物, Me.建築設備の設計に関し意見を聴いた者_氏名, Me.建築設備の設計に関し意見を聴いた者_勤務先, Me.建築設備の設計に関し意見を聴いた者_郵便番号, Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県, Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡, Me.建築設備の設計に関し意見を聴いた者_所在地_区町村, Me.建築設備の設計に関し意見を聴いた者_所在地_番地, Me.建築設備の設計に関し意見を聴いた者_電話番号, Me.建築設備の設計に関し意見を聴いた者_登録番号, Me.建築設備の設計に関し意見を聴いた者_設計図書, Me.建築設備の設計に関し意見を聴いた者_状態フラグ})
        Me.BuildingSupervisorDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingSupervisorDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingSupervisorDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingSupervisorDataGridView.MultiSelect = False
        Me.BuildingSupervisorDataGridView.Name = "BuildingSupervisorDataGridView"
        Me.BuildingSupervisorDataGridView.RowHeadersVisible = False
        Me.BuildingSupervisorDataGridView.RowTemplate.Height = 21
        Me.BuildingSupervisorDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingSupervisorDataGridView.TabIndex = 4
        '
        '建築設備の設計に関し意見を聴いた者_選択
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築設備の設計に関し意見を聴いた者_選択.DefaultCellStyle = DataGridViewCellStyle59
        Me.建築設備の設計に関し意見を聴いた者_選択.Frozen = True
        Me.建築設備の設計に関し意見を聴いた者_選択.HeaderText = ""
        Me.建築設備の設計に関し意見を聴いた者_選択.Name = "建築設備の設計に関し意見を聴いた者_選択"
        Me.建築設備の設計に関し意見を聴いた者_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の設計に関し意見を聴いた者_選択.Text = "選択"
        Me.建築設備の設計に関し意見を聴いた者_選択.UseColumnTextForButtonValue = True
        Me.建築設備の設計に関し意見を聴いた者_選択.Width = 50
        '
        '建築設備の設計に関し意見を聴いた者_削除
        '
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築設備の設計に関し意見を聴いた者_削除.DefaultCellStyle = DataGridViewCellStyle60
        Me.建築設備の設計に関し意見を聴いた者_削除.Frozen = True
        Me.建築設備の設計に関し意見を聴いた者_削除.HeaderText = ""
        Me.建築設備の設計に関し意見を聴いた者_削除.Name = "建築設備の設計に関し意見を聴いた者_削除"
        Me.建築設備の設計に関し意見を聴いた者_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の設計に関し意見を聴いた者_削除.Text = "削除"
        Me.建築設備の設計に関し意見を聴いた者_削除.UseColumnTextForButtonValue = True
        Me.建築設備の設計に関し意見を聴いた者_削除.Width = 50
        '
        '建築設備の設計に関し意見を聴いた者_建築物
        '
        Me.建築設備の設計に関し意見を聴いた者_建築物.DataPropertyName = "建築物"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle61.NullValue = False
        Me.建築設備の設計に関し意見を聴いた者_建築物.DefaultCellStyle = DataGridViewCellStyle61
        Me.建築設備の設計に関し意見を聴いた者_建築物.FalseValue = "0"
        Me.建築設備の設計に関し意見を聴いた者_建築物.HeaderText = "建築物"
        Me.建築設備の設計に関し意見を聴いた者_建築物.IndeterminateValue = "0"
        Me.建築設備の設計に関し意見を聴いた者_建築物.Name = "建築設備の設計に関し意見を聴いた者_建築物"
        Me.建築設備の設計に関し意見を聴いた者_建築物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の設計に関し意見を聴いた者_建築物.TrueValue = "1"
        Me.建築設備の設計に関し意見を聴いた者_建築物.Width = 25
        '
        '建築設備の設計に関し意見を聴いた者_昇降機
        '
        Me.建築設備の設計に関し意見を聴いた者_昇降機.DataPropertyName = "昇降機"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle62.NullValue = False
        Me.建築設備の設計に関し意見を聴いた者_昇降機.DefaultCellStyle = DataGridViewCellStyle62
        Me.建築設備の設計に関し意見を聴いた者_昇降機.FalseValue = "0"
        Me.建築設備の設計に関し意見を聴いた者_昇降機.HeaderText = "昇降機"
        Me.建築設備の設計に関し意見を聴いた者_昇降機.IndeterminateValue = "0"
        Me.建築設備の設計に関し意見を聴いた者_昇降機.Name = "建築設備の設計に関し意見を聴いた者_昇降機"
        Me.建築設備の設計に関し意見を聴いた者_昇降機.ReadOnly = True
        Me.建築設備の設計に関し意見を聴いた者_昇降機.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の設計に関し意見を聴いた者_昇降機.TrueValue = "1"
        Me.建築設備の設計に関し意見を聴いた者_昇降機.Width = 25
        '
        '建築設備の設計に関し意見を聴いた者_工作物
        '
        Me.建築設備の設計に関し意見を聴いた者_工作物.DataPropertyName = "工作物"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle63.NullValue = False
        Me.建築設備の設計に関し意見を聴いた者_工作物.DefaultCellStyle = DataGridViewCellStyle63
        Me.建築設備の設計に関し意見を聴いた者_工作物.FalseValue = "0"
        Me.建築設備の設計に関し意見を聴いた者_工作物.HeaderText = "工作物"
        Me.建築設備の設計に関し意見を聴いた者_工作物.IndeterminateValue = "0"
        Me.建築設備の設計に関し意見を聴いた者_工作物.Name = "建築設備の設計に関し意見を聴いた者_工作物"
        Me.建築設備の設計に関し意見を聴いた者_工作物.ReadOnly = True
        Me.建築設備の設計に関し意見を聴いた者_工作物.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の設計に関し意見を聴いた者_工作物.TrueValue = "1"
        Me.建築設備の設計に関し意見を聴いた者_工作物.Width = 25
        '
        '建築設備の設計に関し意見を聴いた者_氏名
        '
        Me.建築設備の設計に関し意見を聴いた者_氏名.DataPropertyName = "氏名"
        DataGridViewCellStyle64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_氏名.DefaultCellStyle = DataGridViewCellStyle64
        Me.建築設備の設計に関し意見を聴いた者_氏名.HeaderText = "氏名"
        Me.建築設備の設計に関し意見を聴いた者_氏名.MaxInputLength = 100
        Me.建築設備の設計に関し意見を聴いた者_氏名.Name = "建築設備の設計に関し意見を聴いた者_氏名"
        Me.建築設備の設計に関し意見を聴いた者_氏名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_氏名.Width = 120
        '
        '建築設備の設計に関し意見を聴いた者_勤務先
        '
        Me.建築設備の設計に関し意見を聴いた者_勤務先.DataPropertyName = "勤務先"
        DataGridViewCellStyle65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_勤務先.DefaultCellStyle = DataGridViewCellStyle65
        Me.建築設備の設計に関し意見を聴いた者_勤務先.HeaderText = "勤務先"
        Me.建築設備の設計に関し意見を聴いた者_勤務先.MaxInputLength = 100
        Me.建築設備の設計に関し意見を聴いた者_勤務先.Name = "建築設備の設計に関し意見を聴いた者_勤務先"
        Me.建築設備の設計に関し意見を聴いた者_勤務先.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_勤務先.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_勤務先.Width = 110
        '
        '建築設備の設計に関し意見を聴いた者_郵便番号
        '
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.DataPropertyName = "郵便番号"
        DataGridViewCellStyle66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.DefaultCellStyle = DataGridViewCellStyle66
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.HeaderText = "郵便番号"
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.Mask = "000-0000"
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.Name = "建築設備の設計に関し意見を聴いた者_郵便番号"
        Me.建築設備の設計に関し意見を聴いた者_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        '建築設備の設計に関し意見を聴いた者_所在地_都道府県
        '
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.DataPropertyName = "所在地_都道府県"
        DataGridViewCellStyle67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.DefaultCellStyle = DataGridViewCellStyle67
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.HeaderText = "所在地（都道府県）"
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.Name = "建築設備の設計に関し意見を聴いた者_所在地_都道府県"
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_所在地_都道府県.Width = 130
        '
        '建築設備の設計に関し意見を聴いた者_所在地_市区郡
        '
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.DataPropertyName = "所在地_市区郡"
        DataGridViewCellStyle68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.DefaultCellStyle = DataGridViewCellStyle68
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.HeaderText = "所在地（市区郡）"
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.MaxInputLength = 16
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.Name = "建築設備の設計に関し意見を聴いた者_所在地_市区郡"
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_所在地_市区郡.Width = 120
        '
        '建築設備の設計に関し意見を聴いた者_所在地_区町村
        '
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.DataPropertyName = "所在地_区町村"
        DataGridViewCellStyle69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.DefaultCellStyle = DataGridViewCellStyle69
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.HeaderText = "所在地（区町村）"
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.MaxInputLength = 40
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.Name = "建築設備の設計に関し意見を聴いた者_所在地_区町村"
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_所在地_区町村.Width = 120
        '
        '建築設備の設計に関し意見を聴いた者_所在地_番地
        '
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.DataPropertyName = "所在地_番地"
        DataGridViewCellStyle70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.DefaultCellStyle = DataGridViewCellStyle70
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.HeaderText = "所在地（番地）"
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.MaxInputLength = 100
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.Name = "建築設備の設計に関し意見を聴いた者_所在地_番地"
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_所在地_番地.Width = 110
        '
        '建築設備の設計に関し意見を聴いた者_電話番号
        '
        Me.建築設備の設計に関し意見を聴いた者_電話番号.DataPropertyName = "電話番号"
        DataGridViewCellStyle71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_電話番号.DefaultCellStyle = DataGridViewCellStyle71
        Me.建築設備の設計に関し意見を聴いた者_電話番号.HeaderText = "電話番号"
        Me.建築設備の設計に関し意見を聴いた者_電話番号.MaxInputLength = 20
        Me.建築設備の設計に関し意見を聴いた者_電話番号.Name = "建築設備の設計に関し意見を聴いた者_電話番号"
        Me.建築設備の設計に関し意見を聴いた者_電話番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_電話番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '建築設備の設計に関し意見を聴いた者_登録番号
        '
        Me.建築設備の設計に関し意見を聴いた者_登録番号.DataPropertyName = "登録番号"
        DataGridViewCellStyle72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_登録番号.DefaultCellStyle = DataGridViewCellStyle72
        Me.建築設備の設計に関し意見を聴いた者_登録番号.HeaderText = "登録番号"
        Me.建築設備の設計に関し意見を聴いた者_登録番号.MaxInputLength = 20
        Me.建築設備の設計に関し意見を聴いた者_登録番号.Name = "建築設備の設計に関し意見を聴いた者_登録番号"
        Me.建築設備の設計に関し意見を聴いた者_登録番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_登録番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '建築設備の設計に関し意見を聴いた者_設計図書
        '
        Me.建築設備の設計に関し意見を聴いた者_設計図書.DataPropertyName = "意見を聴いた設計図書"
        DataGridViewCellStyle73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_設計図書.DefaultCellStyle = DataGridViewCellStyle73
        Me.建築設備の設計に関し意見を聴いた者_設計図書.HeaderText = "意見を聴いた設計図書"
        Me.建築設備の設計に関し意見を聴いた者_設計図書.MaxInputLength = 100
        Me.建築設備の設計に関し意見を聴いた者_設計図書.Name = "建築設備の設計に関し意見を聴いた者_設計図書"
        Me.建築設備の設計に関し意見を聴いた者_設計図書.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_設計図書.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_設計図書.Width = 200
        '
        '建築設備の設計に関し意見を聴いた者_状態フラグ
        '
        DataGridViewCellStyle74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ.DefaultCellStyle = DataGridViewCellStyle74
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ.HeaderText = "状態フラグ"
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ.Name = "建築設備の設計に関し意見を聴いた者_状態フラグ"
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の設計に関し意見を聴いた者_状態フラグ.Visible = False
        '
        'BottomPanel4
        '
        Me.BottomPanel4.Controls.Add(Me.BuildingSupervisorImportButton)
        Me.BottomPanel4.Controls.Add(Me.BuildingSupervisorExportButton)
        Me.BottomPanel4.Controls.Add(Me.BuildingSupervisorSaveButton)
        Me.BottomPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel4.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel4.Name = "BottomPanel4"
        Me.BottomPanel4.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel4.TabIndex = 6
        '
        'BuildingSupervisorImportButton
        '
        Me.BuildingSupervisorImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingSupervisorImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingSupervisorImportButton.Name = "BuildingSupervisorImportButton"
        Me.BuildingSupervisorImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingSupervisorImportButton.TabIndex = 2
        Me.BuildingSupervisorImportButton.Text = "マスタインポート"
        Me.BuildingSupervisorImportButton.UseVisualStyleBackColor = True
        '
        'BuildingSupervisorExportButton
        '
        Me.BuildingSupervisorExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingSupervisorExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingSupervisorExportButton.Name = "BuildingSupervisorExportButton"
        Me.BuildingSupervisorExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingSupervisorExportButton.TabIndex = 1
        Me.BuildingSupervisorExportButton.Text = "マスタエクスポート"
        Me.BuildingSupervisorExportButton.UseVisualStyleBackColor = True
        '
        'BuildingSupervisorSaveButton
        '
        Me.BuildingSupervisorSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingSupervisorSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingSupervisorSaveButton.Name = "BuildingSupervisorSaveButton"
        Me.BuildingSupervisorSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingSupervisorSaveButton.TabIndex = 3
        Me.BuildingSupervisorSaveButton.Text = "保存"
        Me.BuildingSupervisorSaveButton.UseVisualStyleBackColor = True
        '
        'AreaTabPage
        '
        Me.AreaTabPage.Controls.Add(Me.AreaDataGridView)
        Me.AreaTabPage.Controls.Add(Me.Panel4)
        Me.AreaTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AreaTabPage.Name = "AreaTabPage"
        Me.AreaTabPage.Size = New System.Drawing.Size(802, 614)
        Me.AreaTabPage.TabIndex = 8
        Me.AreaTabPage.Text = "その他の区域、地域、地区又は街区"
        Me.AreaTabPage.UseVisualStyleBackColor = True
        '
        'AreaDataGridView
        '
        Me.AreaDataGridView.AllowUserToDeleteRows = False
        Me.AreaDataGridView.AllowUserToResizeRows = False
        Me.AreaDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.AreaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AreaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.その他の区域_地域_地区又は街区_選択, Me.その他の区域_地域_地区又は街区_削除, Me.その他の区域_地域_地区又は街区, Me.その他の区域_地域_地区又は街区_状態フラグ})
        Me.AreaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AreaDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.AreaDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AreaDataGridView.MultiSelect = False
        Me.AreaDataGridView.Name = "AreaDataGridView"
        Me.AreaDataGridView.RowHeadersVisible = False
        Me.AreaDataGridView.RowTemplate.Height = 21
        Me.AreaDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.AreaDataGridView.TabIndex = 2
        '
        'その他の区域_地域_地区又は街区_選択
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.その他の区域_地域_地区又は街区_選択.DefaultCellStyle = DataGridViewCellStyle75
        Me.その他の区域_地域_地区又は街区_選択.Frozen = True
        Me.その他の区域_地域_地区又は街区_選択.HeaderText = ""
        Me.その他の区域_地域_地区又は街区_選択.Name = "その他の区域_地域_地区又は街区_選択"
        Me.その他の区域_地域_地区又は街区_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.その他の区域_地域_地区又は街区_選択.Text = "選択"
        Me.その他の区域_地域_地区又は街区_選択.UseColumnTextForButtonValue = True
        Me.その他の区域_地域_地区又は街区_選択.Width = 50
        '
        'その他の区域_地域_地区又は街区_削除
        '
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.その他の区域_地域_地区又は街区_削除.DefaultCellStyle = DataGridViewCellStyle76
        Me.その他の区域_地域_地区又は街区_削除.Frozen = True
        Me.その他の区域_地域_地区又は街区_削除.HeaderText = ""
        Me.その他の区域_地域_地区又は街区_削除.Name = "その他の区域_地域_地区又は街区_削除"
        Me.その他の区域_地域_地区又は街区_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.その他の区域_地域_地区又は街区_削除.Text = "削除"
        Me.その他の区域_地域_地区又は街区_削除.UseColumnTextForButtonValue = True
        Me.その他の区域_地域_地区又は街区_削除.Width = 50
        '
        'その他の区域_地域_地区又は街区
        '
        Me.その他の区域_地域_地区又は街区.DataPropertyName = "その他の区域_地域_地区又は街区"
        DataGridViewCellStyle77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.その他の区域_地域_地区又は街区.DefaultCellStyle = DataGridViewCellStyle77
        Me.その他の区域_地域_地区又は街区.HeaderText = "その他の区域_地域_地区又は街区"
        Me.その他の区域_地域_地区又は街区.MasterType = GlobalConst.マスタ種別.建築主_設置者_築造主
        Me.その他の区域_地域_地区又は街区.Name = "その他の区域_地域_地区又は街区"
        Me.その他の区域_地域_地区又は街区.Width = 679
        '
        'その他の区域_地域_地区又は街区_状態フラグ
        '
        DataGridViewCellStyle78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.その他の区域_地域_地区又は街区_状態フラグ.DefaultCellStyle = DataGridViewCellStyle78
        Me.その他の区域_地域_地区又は街区_状態フラグ.HeaderText = "状態フラグ"
        Me.その他の区域_地域_地区又は街区_状態フラグ.Name = "その他の区域_地域_地区又は街区_状態フラグ"
        Me.その他の区域_地域_地区又は街区_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.その他の区域_地域_地区又は街区_状態フラグ.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.AreaImportButton)
        Me.Panel4.Controls.Add(Me.AreaExportButton)
        Me.Panel4.Controls.Add(Me.AreaSaveButton)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 564)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(802, 50)
        Me.Panel4.TabIndex = 3
        '
        'AreaImportButton
        '
        Me.AreaImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AreaImportButton.Location = New System.Drawing.Point(130, 8)
        Me.AreaImportButton.Name = "AreaImportButton"
        Me.AreaImportButton.Size = New System.Drawing.Size(100, 35)
        Me.AreaImportButton.TabIndex = 1
        Me.AreaImportButton.Text = "マスタインポート"
        Me.AreaImportButton.UseVisualStyleBackColor = True
        '
        'AreaExportButton
        '
        Me.AreaExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AreaExportButton.Location = New System.Drawing.Point(15, 8)
        Me.AreaExportButton.Name = "AreaExportButton"
        Me.AreaExportButton.Size = New System.Drawing.Size(100, 35)
        Me.AreaExportButton.TabIndex = 0
        Me.AreaExportButton.Text = "マスタエクスポート"
        Me.AreaExportButton.UseVisualStyleBackColor = True
        '
        'AreaSaveButton
        '
        Me.AreaSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AreaSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.AreaSaveButton.Name = "AreaSaveButton"
        Me.AreaSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.AreaSaveButton.TabIndex = 2
        Me.AreaSaveButton.Text = "保存"
        Me.AreaSaveButton.UseVisualStyleBackColor = True
        '
        'BuildingFacilityTabPage
        '
        Me.BuildingFacilityTabPage.Controls.Add(Me.BuildingFacilityDataGridView)
        Me.BuildingFacilityTabPage.Controls.Add(Me.Panel5)
        Me.BuildingFacilityTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BuildingFacilityTabPage.Name = "BuildingFacilityTabPage"
        Me.BuildingFacilityTabPage.Size = New System.Drawing.Size(802, 614)
        Me.BuildingFacilityTabPage.TabIndex = 9
        Me.BuildingFacilityTabPage.Text = "建築設備の種類"
        Me.BuildingFacilityTabPage.UseVisualStyleBackColor = True
        '
        'BuildingFacilityDataGridView
        '
        Me.BuildingFacilityDataGridView.AllowUserToDeleteRows = False
        Me.BuildingFacilityDataGridView.AllowUserToResizeRows = False
        Me.BuildingFacilityDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.BuildingFacilityDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuildingFacilityDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.建築設備の種類_選択, Me.建築設備の種類_削除, Me.建築設備の種類, Me.建築設備の種類_状態フラグ})
        Me.BuildingFacilityDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuildingFacilityDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.BuildingFacilityDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuildingFacilityDataGridView.Margin = New System.Windows.Forms.Padding(0)
        Me.BuildingFacilityDataGridView.MultiSelect = False
        Me.BuildingFacilityDataGridView.Name = "BuildingFacilityDataGridView"
        Me.BuildingFacilityDataGridView.RowHeadersVisible = False
        Me.BuildingFacilityDataGridView.RowTemplate.Height = 21
        Me.BuildingFacilityDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.BuildingFacilityDataGridView.TabIndex = 0
        '
        '建築設備の種類_選択
        '
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築設備の種類_選択.DefaultCellStyle = DataGridViewCellStyle79
        Me.建築設備の種類_選択.Frozen = True
        Me.建築設備の種類_選択.HeaderText = ""
        Me.建築設備の種類_選択.Name = "建築設備の種類_選択"
        Me.建築設備の種類_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の種類_選択.Text = "選択"
        Me.建築設備の種類_選択.UseColumnTextForButtonValue = True
        Me.建築設備の種類_選択.Width = 50
        '
        '建築設備の種類_削除
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.建築設備の種類_削除.DefaultCellStyle = DataGridViewCellStyle29
        Me.建築設備の種類_削除.Frozen = True
        Me.建築設備の種類_削除.HeaderText = ""
        Me.建築設備の種類_削除.Name = "建築設備の種類_削除"
        Me.建築設備の種類_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.建築設備の種類_削除.Text = "削除"
        Me.建築設備の種類_削除.UseColumnTextForButtonValue = True
        Me.建築設備の種類_削除.Width = 50
        '
        '建築設備の種類
        '
        Me.建築設備の種類.DataPropertyName = "建築設備の種類"
        DataGridViewCellStyle80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の種類.DefaultCellStyle = DataGridViewCellStyle80
        Me.建築設備の種類.HeaderText = "建築設備の種類"
        Me.建築設備の種類.MasterType = GlobalConst.マスタ種別.建築主_設置者_築造主
        Me.建築設備の種類.Name = "建築設備の種類"
        Me.建築設備の種類.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.建築設備の種類.Width = 679
        '
        '建築設備の種類_状態フラグ
        '
        DataGridViewCellStyle81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.建築設備の種類_状態フラグ.DefaultCellStyle = DataGridViewCellStyle81
        Me.建築設備の種類_状態フラグ.HeaderText = "状態フラグ"
        Me.建築設備の種類_状態フラグ.Name = "建築設備の種類_状態フラグ"
        Me.建築設備の種類_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.建築設備の種類_状態フラグ.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BuildingFacilityImportButton)
        Me.Panel5.Controls.Add(Me.BuildingFacilityExportButton)
        Me.Panel5.Controls.Add(Me.BuildingFacilitySaveButton)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 564)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(802, 50)
        Me.Panel5.TabIndex = 1
        '
        'BuildingFacilityImportButton
        '
        Me.BuildingFacilityImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingFacilityImportButton.Location = New System.Drawing.Point(130, 8)
        Me.BuildingFacilityImportButton.Name = "BuildingFacilityImportButton"
        Me.BuildingFacilityImportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingFacilityImportButton.TabIndex = 1
        Me.BuildingFacilityImportButton.Text = "マスタインポート"
        Me.BuildingFacilityImportButton.UseVisualStyleBackColor = True
        '
        'BuildingFacilityExportButton
        '
        Me.BuildingFacilityExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BuildingFacilityExportButton.Location = New System.Drawing.Point(15, 8)
        Me.BuildingFacilityExportButton.Name = "BuildingFacilityExportButton"
        Me.BuildingFacilityExportButton.Size = New System.Drawing.Size(100, 35)
        Me.BuildingFacilityExportButton.TabIndex = 0
        Me.BuildingFacilityExportButton.Text = "マスタエクスポート"
        Me.BuildingFacilityExportButton.UseVisualStyleBackColor = True
        '
        'BuildingFacilitySaveButton
        '
        Me.BuildingFacilitySaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BuildingFacilitySaveButton.Location = New System.Drawing.Point(726, 10)
        Me.BuildingFacilitySaveButton.Name = "BuildingFacilitySaveButton"
        Me.BuildingFacilitySaveButton.Size = New System.Drawing.Size(70, 35)
        Me.BuildingFacilitySaveButton.TabIndex = 2
        Me.BuildingFacilitySaveButton.Text = "保存"
        Me.BuildingFacilitySaveButton.UseVisualStyleBackColor = True
        '
        'RoofTabPage
        '
        Me.RoofTabPage.Controls.Add(Me.RoofDataGridView)
        Me.RoofTabPage.Controls.Add(Me.BottomPanel5)
        Me.RoofTabPage.Location = New System.Drawing.Point(4, 22)
        Me.RoofTabPage.Name = "RoofTabPage"
        Me.RoofTabPage.Size = New System.Drawing.Size(802, 614)
        Me.RoofTabPage.TabIndex = 4
        Me.RoofTabPage.Text = "屋根"
        Me.RoofTabPage.UseVisualStyleBackColor = True
        '
        'RoofDataGridView
        '
        Me.RoofDataGridView.AllowUserToDeleteRows = False
        Me.RoofDataGridView.AllowUserToResizeRows = False
        Me.RoofDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.RoofDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RoofDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.屋根_選択, Me.屋根_削除, Me.屋根_屋根, Me.屋根_状態フラグ})
        Me.RoofDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoofDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.RoofDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.RoofDataGridView.MultiSelect = False
        Me.RoofDataGridView.Name = "RoofDataGridView"
        Me.RoofDataGridView.RowHeadersVisible = False
        Me.RoofDataGridView.RowTemplate.Height = 21
        Me.RoofDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.RoofDataGridView.TabIndex = 0
        '
        '屋根_選択
        '
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle82.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.屋根_選択.DefaultCellStyle = DataGridViewCellStyle82
        Me.屋根_選択.Frozen = True
        Me.屋根_選択.HeaderText = ""
        Me.屋根_選択.Name = "屋根_選択"
        Me.屋根_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.屋根_選択.Text = "選択"
        Me.屋根_選択.UseColumnTextForButtonValue = True
        Me.屋根_選択.Width = 50
        '
        '屋根_削除
        '
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.屋根_削除.DefaultCellStyle = DataGridViewCellStyle83
        Me.屋根_削除.Frozen = True
        Me.屋根_削除.HeaderText = ""
        Me.屋根_削除.Name = "屋根_削除"
        Me.屋根_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.屋根_削除.Text = "削除"
        Me.屋根_削除.UseColumnTextForButtonValue = True
        Me.屋根_削除.Width = 50
        '
        '屋根_屋根
        '
        Me.屋根_屋根.DataPropertyName = "屋根"
        DataGridViewCellStyle84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.屋根_屋根.DefaultCellStyle = DataGridViewCellStyle84
        Me.屋根_屋根.HeaderText = "屋根"
        Me.屋根_屋根.MasterType = GlobalConst.マスタ種別.建築主_設置者_築造主
        Me.屋根_屋根.Name = "屋根_屋根"
        Me.屋根_屋根.Width = 679
        '
        '屋根_状態フラグ
        '
        DataGridViewCellStyle85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.屋根_状態フラグ.DefaultCellStyle = DataGridViewCellStyle85
        Me.屋根_状態フラグ.HeaderText = "状態フラグ"
        Me.屋根_状態フラグ.Name = "屋根_状態フラグ"
        Me.屋根_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.屋根_状態フラグ.Visible = False
        '
        'BottomPanel5
        '
        Me.BottomPanel5.Controls.Add(Me.RoofImportButton)
        Me.BottomPanel5.Controls.Add(Me.RoofExportButton)
        Me.BottomPanel5.Controls.Add(Me.RoofSaveButton)
        Me.BottomPanel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel5.Location = New System.Drawing.Point(0, 564)
        Me.BottomPanel5.Name = "BottomPanel5"
        Me.BottomPanel5.Size = New System.Drawing.Size(802, 50)
        Me.BottomPanel5.TabIndex = 1
        '
        'RoofImportButton
        '
        Me.RoofImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RoofImportButton.Location = New System.Drawing.Point(130, 8)
        Me.RoofImportButton.Name = "RoofImportButton"
        Me.RoofImportButton.Size = New System.Drawing.Size(100, 35)
        Me.RoofImportButton.TabIndex = 1
        Me.RoofImportButton.Text = "マスタインポート"
        Me.RoofImportButton.UseVisualStyleBackColor = True
        '
        'RoofExportButton
        '
        Me.RoofExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RoofExportButton.Location = New System.Drawing.Point(15, 8)
        Me.RoofExportButton.Name = "RoofExportButton"
        Me.RoofExportButton.Size = New System.Drawing.Size(100, 35)
        Me.RoofExportButton.TabIndex = 0
        Me.RoofExportButton.Text = "マスタエクスポート"
        Me.RoofExportButton.UseVisualStyleBackColor = True
        '
        'RoofSaveButton
        '
        Me.RoofSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RoofSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.RoofSaveButton.Name = "RoofSaveButton"
        Me.RoofSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.RoofSaveButton.TabIndex = 2
        Me.RoofSaveButton.Text = "保存"
        Me.RoofSaveButton.UseVisualStyleBackColor = True
        '
        'WallTabPage
        '
        Me.WallTabPage.Controls.Add(Me.WallDataGridView)
        Me.WallTabPage.Controls.Add(Me.Panel1)
        Me.WallTabPage.Location = New System.Drawing.Point(4, 22)
        Me.WallTabPage.Name = "WallTabPage"
        Me.WallTabPage.Size = New System.Drawing.Size(802, 614)
        Me.WallTabPage.TabIndex = 5
        Me.WallTabPage.Text = "外壁"
        Me.WallTabPage.UseVisualStyleBackColor = True
        '
        'WallDataGridView
        '
        Me.WallDataGridView.AllowUserToDeleteRows = False
        Me.WallDataGridView.AllowUserToResizeRows = False
        Me.WallDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.WallDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WallDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.外壁_選択, Me.外壁_削除, Me.外壁_外壁, Me.外壁_状態フラグ})
        Me.WallDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WallDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.WallDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.WallDataGridView.MultiSelect = False
        Me.WallDataGridView.Name = "WallDataGridView"
        Me.WallDataGridView.RowHeadersVisible = False
        Me.WallDataGridView.RowTemplate.Height = 21
        Me.WallDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.WallDataGridView.TabIndex = 0
        '
        '外壁_選択
        '
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.外壁_選択.DefaultCellStyle = DataGridViewCellStyle86
        Me.外壁_選択.Frozen = True
        Me.外壁_選択.HeaderText = ""
        Me.外壁_選択.Name = "外壁_選択"
        Me.外壁_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.外壁_選択.Text = "選択"
        Me.外壁_選択.UseColumnTextForButtonValue = True
        Me.外壁_選択.Width = 50
        '
        '外壁_削除
        '
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.外壁_削除.DefaultCellStyle = DataGridViewCellStyle87
        Me.外壁_削除.Frozen = True
        Me.外壁_削除.HeaderText = ""
        Me.外壁_削除.Name = "外壁_削除"
        Me.外壁_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.外壁_削除.Text = "削除"
        Me.外壁_削除.UseColumnTextForButtonValue = True
        Me.外壁_削除.Width = 50
        '
        '外壁_外壁
        '
        Me.外壁_外壁.DataPropertyName = "外壁"
        DataGridViewCellStyle88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.外壁_外壁.DefaultCellStyle = DataGridViewCellStyle88
        Me.外壁_外壁.HeaderText = "外壁"
        Me.外壁_外壁.MasterType = GlobalConst.マスタ種別.建築主_設置者_築造主
        Me.外壁_外壁.Name = "外壁_外壁"
        Me.外壁_外壁.Width = 679
        '
        '外壁_状態フラグ
        '
        DataGridViewCellStyle89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.外壁_状態フラグ.DefaultCellStyle = DataGridViewCellStyle89
        Me.外壁_状態フラグ.HeaderText = "状態フラグ"
        Me.外壁_状態フラグ.Name = "外壁_状態フラグ"
        Me.外壁_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.外壁_状態フラグ.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.WallSaveButton)
        Me.Panel1.Controls.Add(Me.WallImportButton)
        Me.Panel1.Controls.Add(Me.WallExportButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 564)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 50)
        Me.Panel1.TabIndex = 1
        '
        'WallSaveButton
        '
        Me.WallSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WallSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.WallSaveButton.Name = "WallSaveButton"
        Me.WallSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.WallSaveButton.TabIndex = 2
        Me.WallSaveButton.Text = "保存"
        Me.WallSaveButton.UseVisualStyleBackColor = True
        '
        'WallImportButton
        '
        Me.WallImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WallImportButton.Location = New System.Drawing.Point(130, 8)
        Me.WallImportButton.Name = "WallImportButton"
        Me.WallImportButton.Size = New System.Drawing.Size(100, 35)
        Me.WallImportButton.TabIndex = 1
        Me.WallImportButton.Text = "マスタインポート"
        Me.WallImportButton.UseVisualStyleBackColor = True
        '
        'WallExportButton
        '
        Me.WallExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WallExportButton.Location = New System.Drawing.Point(15, 8)
        Me.WallExportButton.Name = "WallExportButton"
        Me.WallExportButton.Size = New System.Drawing.Size(100, 35)
        Me.WallExportButton.TabIndex = 0
        Me.WallExportButton.Text = "マスタエクスポート"
        Me.WallExportButton.UseVisualStyleBackColor = True
        '
        'SoffitTabPage
        '
        Me.SoffitTabPage.Controls.Add(Me.SoffitDataGridView)
        Me.SoffitTabPage.Controls.Add(Me.Panel2)
        Me.SoffitTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SoffitTabPage.Name = "SoffitTabPage"
        Me.SoffitTabPage.Size = New System.Drawing.Size(802, 614)
        Me.SoffitTabPage.TabIndex = 6
        Me.SoffitTabPage.Text = "軒裏"
        Me.SoffitTabPage.UseVisualStyleBackColor = True
        '
        'SoffitDataGridView
        '
        Me.SoffitDataGridView.AllowUserToDeleteRows = False
        Me.SoffitDataGridView.AllowUserToResizeRows = False
        Me.SoffitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SoffitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.軒裏_選択, Me.軒裏_削除, Me.軒裏_軒裏, Me.軒裏_状態フラグ})
        Me.SoffitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SoffitDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SoffitDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SoffitDataGridView.Margin = New System.Windows.Forms.Padding(0)
        Me.SoffitDataGridView.MultiSelect = False
        Me.SoffitDataGridView.Name = "SoffitDataGridView"
        Me.SoffitDataGridView.RowHeadersVisible = False
        Me.SoffitDataGridView.RowTemplate.Height = 21
        Me.SoffitDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.SoffitDataGridView.TabIndex = 0
        '
        '軒裏_選択
        '
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.軒裏_選択.DefaultCellStyle = DataGridViewCellStyle90
        Me.軒裏_選択.Frozen = True
        Me.軒裏_選択.HeaderText = ""
        Me.軒裏_選択.Name = "軒裏_選択"
        Me.軒裏_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.軒裏_選択.Text = "選択"
        Me.軒裏_選択.UseColumnTextForButtonValue = True
        Me.軒裏_選択.Width = 50
        '
        '軒裏_削除
        '
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle91.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle91.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle91.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.軒裏_削除.DefaultCellStyle = DataGridViewCellStyle91
        Me.軒裏_削除.Frozen = True
        Me.軒裏_削除.HeaderText = ""
        Me.軒裏_削除.Name = "軒裏_削除"
        Me.軒裏_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.軒裏_削除.Text = "削除"
        Me.軒裏_削除.UseColumnTextForButtonValue = True
        Me.軒裏_削除.Width = 50
        '
        '軒裏_軒裏
        '
        Me.軒裏_軒裏.DataPropertyName = "軒裏"
        DataGridViewCellStyle92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.軒裏_軒裏.DefaultCellStyle = DataGridViewCellStyle92
        Me.軒裏_軒裏.HeaderText = "軒裏"
        Me.軒裏_軒裏.Name = "軒裏_軒裏"
        Me.軒裏_軒裏.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.軒裏_軒裏.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.軒裏_軒裏.Width = 679
        '
        '軒裏_状態フラグ
        '
        DataGridViewCellStyle93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.軒裏_状態フラグ.DefaultCellStyle = DataGridViewCellStyle93
        Me.軒裏_状態フラグ.HeaderText = "状態フラグ"
        Me.軒裏_状態フラグ.Name = "軒裏_状態フラグ"
        Me.軒裏_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.軒裏_状態フラグ.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SoffitImportButton)
        Me.Panel2.Controls.Add(Me.SoffitExportButton)
        Me.Panel2.Controls.Add(Me.SoffitSaveButton)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 564)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(802, 50)
        Me.Panel2.TabIndex = 1
        '
        'SoffitImportButton
        '
        Me.SoffitImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SoffitImportButton.Location = New System.Drawing.Point(130, 8)
        Me.SoffitImportButton.Name = "SoffitImportButton"
        Me.SoffitImportButton.Size = New System.Drawing.Size(100, 35)
        Me.SoffitImportButton.TabIndex = 1
        Me.SoffitImportButton.Text = "マスタインポート"
        Me.SoffitImportButton.UseVisualStyleBackColor = True
        '
        'SoffitExportButton
        '
        Me.SoffitExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SoffitExportButton.Location = New System.Drawing.Point(15, 8)
        Me.SoffitExportButton.Name = "SoffitExportButton"
        Me.SoffitExportButton.Size = New System.Drawing.Size(100, 35)
        Me.SoffitExportButton.TabIndex = 0
        Me.SoffitExportButton.Text = "マスタエクスポート"
        Me.SoffitExportButton.UseVisualStyleBackColor = True
        '
        'SoffitSaveButton
        '
        Me.SoffitSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SoffitSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.SoffitSaveButton.Name = "SoffitSaveButton"
        Me.SoffitSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.SoffitSaveButton.TabIndex = 2
        Me.SoffitSaveButton.Text = "保存"
        Me.SoffitSaveButton.UseVisualStyleBackColor = True
        '
        'SpecificProcessTabPage
        '
        Me.SpecificProcessTabPage.Controls.Add(Me.SpecificProcessDataGridView)
        Me.SpecificProcessTabPage.Controls.Add(Me.Panel3)
        Me.SpecificProcessTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SpecificProcessTabPage.Name = "SpecificProcessTabPage"
        Me.SpecificProcessTabPage.Size = New System.Drawing.Size(802, 614)
        Me.SpecificProcessTabPage.TabIndex = 7
        Me.SpecificProcessTabPage.Text = "特定工程"
        Me.SpecificProcessTabPage.UseVisualStyleBackColor = True
        '
        'SpecificProcessDataGridView
        '
        Me.SpecificProcessDataGridView.AllowUserToDeleteRows = False
        Me.SpecificProcessDataGridView.AllowUserToResizeRows = False
        Me.SpecificProcessDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SpecificProcessDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.特定工程_選択, Me.特定工程_削除, Me.特定工程_確認申請, Me.特定工程_中間検査, Me.特定工程_完了検査, Me.特定工程_グループ, Me.特定工程_特定工程, Me.特定工程_状態フラグ})
        Me.SpecificProcessDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpecificProcessDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SpecificProcessDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SpecificProcessDataGridView.Margin = New System.Windows.Forms.Padding(0)
        Me.SpecificProcessDataGridView.MultiSelect = False
        Me.SpecificProcessDataGridView.Name = "SpecificProcessDataGridView"
        Me.SpecificProcessDataGridView.RowHeadersVisible = False
        Me.SpecificProcessDataGridView.RowTemplate.Height = 21
        Me.SpecificProcessDataGridView.Size = New System.Drawing.Size(802, 564)
        Me.SpecificProcessDataGridView.TabIndex = 0
        '
        '特定工程_選択
        '
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle94.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle94.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.特定工程_選択.DefaultCellStyle = DataGridViewCellStyle94
        Me.特定工程_選択.Frozen = True
        Me.特定工程_選択.HeaderText = ""
        Me.特定工程_選択.Name = "特定工程_選択"
        Me.特定工程_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.特定工程_選択.Text = "選択"
        Me.特定工程_選択.UseColumnTextForButtonValue = True
        Me.特定工程_選択.Width = 50
        '
        '特定工程_削除
        '
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.特定工程_削除.DefaultCellStyle = DataGridViewCellStyle95
        Me.特定工程_削除.Frozen = True
        Me.特定工程_削除.HeaderText = ""
        Me.特定工程_削除.Name = "特定工程_削除"
        Me.特定工程_削除.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.特定工程_削除.Text = "削除"
        Me.特定工程_削除.UseColumnTextForButtonValue = True
        Me.特定工程_削除.Width = 50
        '
        '特定工程_確認申請
        '
        Me.特定工程_確認申請.DataPropertyName = "確認申請"
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle96.NullValue = False
        Me.特定工程_確認申請.DefaultCellStyle = DataGridViewCellStyle96
        Me.特定工程_確認申請.FalseValue = "0"
        Me.特定工程_確認申請.HeaderText = "確認申請"
        Me.特定工程_確認申請.IndeterminateValue = "0"
        Me.特定工程_確認申請.Name = "特定工程_確認申請"
        Me.特定工程_確認申請.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.特定工程_確認申請.TrueValue = "1"
        Me.特定工程_確認申請.Width = 25
        '
        '特定工程_中間検査
        '
        Me.特定工程_中間検査.DataPropertyName = "中間検査"
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle97.NullValue = False
        Me.特定工程_中間検査.DefaultCellStyle = DataGridViewCellStyle97
        Me.特定工程_中間検査.FalseValue = "0"
        Me.特定工程_中間検査.HeaderText = "中間検査"
        Me.特定工程_中間検査.IndeterminateValue = "0"
        Me.特定工程_中間検査.Name = "特定工程_中間検査"
        Me.特定工程_中間検査.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.特定工程_中間検査.TrueValue = "1"
        Me.特定工程_中間検査.Width = 25
        '
        '特定工程_完了検査
        '
        Me.特定工程_完了検査.DataPropertyName = "完了検査"
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle98.NullValue = False
        Me.特定工程_完了検査.DefaultCellStyle = DataGridViewCellStyle98
        Me.特定工程_完了検査.FalseValue = "0"
        Me.特定工程_完了検査.HeaderText = "完了検査"
        Me.特定工程_完了検査.IndeterminateValue = "0"
        Me.特定工程_完了検査.Name = "特定工程_完了検査"
        Me.特定工程_完了検査.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.特定工程_完了検査.TrueValue = "1"
        Me.特定工程_完了検査.Width = 25
        '
        '特定工程_グループ
        '
        Me.特定工程_グループ.DataPropertyName = "グループ"
        DataGridViewCellStyle99.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.特定工程_グループ.DefaultCellStyle = DataGridViewCellStyle99
        Me.特定工程_グループ.HeaderText = "グループ"
        Me.特定工程_グループ.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.特定工程_グループ.MaxLength = 0
        Me.特定工程_グループ.Name = "特定工程_グループ"
        Me.特定工程_グループ.Width = 200
        '
        '特定工程_特定工程
        '
        Me.特定工程_特定工程.DataPropertyName = "特定工程"
        DataGridViewCellStyle100.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.特定工程_特定工程.DefaultCellStyle = DataGridViewCellStyle100
        Me.特定工程_特定工程.HeaderText = "特定工程"
        Me.特定工程_特定工程.Name = "特定工程_特定工程"
        Me.特定工程_特定工程.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.特定工程_特定工程.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.特定工程_特定工程.Width = 404
        '
        '特定工程_状態フラグ
        '
        DataGridViewCellStyle101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.特定工程_状態フラグ.DefaultCellStyle = DataGridViewCellStyle101
        Me.特定工程_状態フラグ.HeaderText = "状態フラグ"
        Me.特定工程_状態フラグ.Name = "特定工程_状態フラグ"
        Me.特定工程_状態フラグ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.特定工程_状態フラグ.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.SpecificProcessImportButton)
        Me.Panel3.Controls.Add(Me.SpecificProcessExportButton)
        Me.Panel3.Controls.Add(Me.SpecificProcessSaveButton)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 564)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(802, 50)
        Me.Panel3.TabIndex = 1
        '
        'SpecificProcessImportButton
        '
        Me.SpecificProcessImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SpecificProcessImportButton.Location = New System.Drawing.Point(130, 8)
        Me.SpecificProcessImportButton.Name = "SpecificProcessImportButton"
        Me.SpecificProcessImportButton.Size = New System.Drawing.Size(100, 35)
        Me.SpecificProcessImportButton.TabIndex = 1
        Me.SpecificProcessImportButton.Text = "マスタインポート"
        Me.SpecificProcessImportButton.UseVisualStyleBackColor = True
        '
        'SpecificProcessExportButton
        '
        Me.SpecificProcessExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SpecificProcessExportButton.Location = New System.Drawing.Point(15, 8)
        Me.SpecificProcessExportButton.Name = "SpecificProcessExportButton"
        Me.SpecificProcessExportButton.Size = New System.Drawing.Size(100, 35)
        Me.SpecificProcessExportButton.TabIndex = 0
        Me.SpecificProcessExportButton.Text = "マスタエクスポート"
        Me.SpecificProcessExportButton.UseVisualStyleBackColor = True
        '
        'SpecificProcessSaveButton
        '
        Me.SpecificProcessSaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecificProcessSaveButton.Location = New System.Drawing.Point(726, 10)
        Me.SpecificProcessSaveButton.Name = "SpecificProcessSaveButton"
        Me.SpecificProcessSaveButton.Size = New System.Drawing.Size(70, 35)
        Me.SpecificProcessSaveButton.TabIndex = 2
        Me.SpecificProcessSaveButton.Text = "保存"
        Me.SpecificProcessSaveButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(20, 10)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(810, 30)
        Me.TitleLabel.Style = NormalLabel.EnumStyle.Title
        Me.TitleLabel.TabIndex = 17
        Me.TitleLabel.Text = "マスタ設定"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'マスタ設定画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.BuildingMasterTab)
        Me.Name = "マスタ設定画面"
        Me.Padding = New System.Windows.Forms.Padding(20, 10, 20, 20)
        Me.Size = New System.Drawing.Size(850, 700)
        Me.BuildingMasterTab.ResumeLayout(False)
        Me.BuildingOwnerTabPage.ResumeLayout(False)
        CType(Me.BuildingOwnerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel1.ResumeLayout(False)
        Me.BuildingAgentTabPage.ResumeLayout(False)
        CType(Me.BuildingAgentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel2.ResumeLayout(False)
        Me.BuildingContractorTabPage.ResumeLayout(False)
        CType(Me.BuildingContractorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel3.ResumeLayout(False)
        Me.BuildingOpinionTabPage.ResumeLayout(False)
        CType(Me.BuildingSupervisorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel4.ResumeLayout(False)
        Me.AreaTabPage.ResumeLayout(False)
        CType(Me.AreaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.BuildingFacilityTabPage.ResumeLayout(False)
        CType(Me.BuildingFacilityDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.RoofTabPage.ResumeLayout(False)
        CType(Me.RoofDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel5.ResumeLayout(False)
        Me.WallTabPage.ResumeLayout(False)
        CType(Me.WallDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.SoffitTabPage.ResumeLayout(False)
        CType(Me.SoffitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.SpecificProcessTabPage.ResumeLayout(False)
        CType(Me.SpecificProcessDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
