' Declares the controls that the Windows Forms designer manages for a partial class deriving from
' CALMETRO.MasterControl, a three-page tabbed entry screen, plus one public delegate field used
' for preview. Each control field is WithEvents, so any method with a Handles clause naming it is
' attached and detached automatically whenever the field is assigned. Controls are grouped by
' topic: a panel holds each text box together with its caption and unit labels. The
' GrapeCity.ActiveReports.Document import is what makes SectionDocument resolve in the delegate's
' signature.
Imports CALMETRO.ExtensionMethods
Imports CALMETRO.Util
Imports GrapeCity.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits CALMETRO.MasterControl

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Root container; the three TabPage fields below are its pages, so changing what a page shows
    ''' means editing that page's child panels.
    ''' </summary>
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_建築物及びその敷地に関する事項 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_他の許可_認定等 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_他の特定工程 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Lays out the first page's groups in flow order, so the order in which children are added
    ''' decides where they appear on screen.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_建築物及びその敷地に関する事項 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_住居表示 As CALMETRO.NormalLabel
    ''' <summary>
    ''' A TableLayoutPanel places its children in row and column cells, so moving a 住居表示 control
    ''' means changing its cell, not its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel_住居表示 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_都市計画区域及び準都市計画区域の内外の別等 As CALMETRO.NormalLabel
    Friend WithEvents Label_防火地域 As CALMETRO.NormalLabel
    Friend WithEvents Panel_住居表示_郵便番号 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A masked text box, so input is limited to whatever mask is set on it rather than free text.
    ''' </summary>
    Friend WithEvents TextBox_住居表示_郵便番号 As CALMETRO.NormalMaskedTextBox
    ''' <summary>
    ''' A CALMETRO.AddressSearchButton that sits in its own field next to the postal code box within
    ''' the 住居表示 group.
    ''' </summary>
    Friend WithEvents Button_住居表示_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Panel_住居表示_都道府県 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_住居表示_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_住居表示_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_住居表示_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_住居表示_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_住居表示_番地 As CALMETRO.NormalTextBox
    Friend WithEvents Label_住居表示_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_住居表示_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_住居表示_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_住居表示_郵便番号 As CALMETRO.NormalLabel
    ''' <summary>
    ''' The three 都市計画区域 options are separate check boxes, not radio buttons, so nothing in these
    ''' declarations stops more than one from being checked at once.
    ''' </summary>
    Friend WithEvents CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域 As CALMETRO.NormalCheckBox
    Friend WithEvents Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2 As CALMETRO.NormalLabel
    Friend WithEvents Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1 As CALMETRO.NormalLabel
    Friend WithEvents Label_道路 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_道路 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_敷地面積 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_敷地面積 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_その他の区域_地域_地区又は街区 As CALMETRO.NormalLabel
    ''' <summary>
    ''' 防火地域 follows the same pattern: three independent check boxes grouped in one panel.
    ''' </summary>
    Friend WithEvents Panel_防火地域 As Panel
    Friend WithEvents CheckBox_防火地域_指定なし As NormalCheckBox
    Friend WithEvents CheckBox_防火地域_準防火地域 As NormalCheckBox
    Friend WithEvents CheckBox_防火地域_防火地域 As NormalCheckBox
    Friend WithEvents Label_道路_敷地と接している部分の長さ As NormalLabel
    Friend WithEvents Label_道路_幅員 As NormalLabel
    Friend WithEvents Panel_道路_敷地と接している部分の長さ As Panel
    ''' <summary>
    ''' NumberTextBox fields hold the numeric values; each is paired with a _単位 label in the same
    ''' panel, so the unit is label text kept apart from the value.
    ''' </summary>
    Friend WithEvents TextBox_道路_敷地と接している部分の長さ As NumberTextBox
    Friend WithEvents Label_道路_敷地と接している部分の長さ_単位 As NormalLabel
    Friend WithEvents Panel_道路_幅員 As Panel
    Friend WithEvents TextBox_道路_幅員 As NumberTextBox
    Friend WithEvents Label_道路_幅員_単位 As NormalLabel
    ''' <summary>
    ''' The 敷地面積 rows use the suffixes _1_1, _1_3, _1_4 and _2_1, each with a matching label; keep
    ''' the text box and label names in step when adding a row.
    ''' </summary>
    Friend WithEvents TextBox_敷地面積_敷地面積_1_3 As NumberTextBox
    Friend WithEvents Label_敷地面積_敷地面積_1_3 As NormalLabel
    Friend WithEvents TextBox_敷地面積_敷地面積_1_4 As NumberTextBox
    Friend WithEvents Label_敷地面積_敷地面積_1_4 As NormalLabel
    Friend WithEvents Panel_敷地面積_敷地面積 As Panel
    Friend WithEvents TextBox_敷地面積_敷地面積_1_1 As NumberTextBox
    Friend WithEvents Label_敷地面積_敷地面積_1_1 As NormalLabel
    Friend WithEvents Label_敷地面積_敷地面積_1 As NormalLabel
    Friend WithEvents Label_敷地面積_敷地面積 As NormalLabel
    Friend WithEvents Label_敷地面積_容積率 As NormalLabel
    ''' <summary>
    ''' Combo boxes _2 to _4 serve 用途地域等; no _1 combo box is declared among these fields.
    ''' </summary>
    Friend WithEvents ComboBox_敷地面積_用途地域等_4 As NormalComboBox
    Friend WithEvents ComboBox_敷地面積_用途地域等_3 As NormalComboBox
    Friend WithEvents ComboBox_敷地面積_用途地域等_2 As NormalComboBox
    Friend WithEvents Label_敷地面積_用途地域等 As NormalLabel
    Friend WithEvents Label_敷地面積_敷地面積_2 As NormalLabel
    Friend WithEvents TextBox_敷地面積_敷地面積_2_1 As NumberTextBox
    ''' <summary>
    ''' Each 延べ面積 item is split into a 申請部分 number box and, where present, a 申請以外の部分 number box.
    ''' </summary>
    Friend WithEvents TextBox_延べ面積_老人ホームに類するものの部分_申請部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_老人ホームに類するものの部分_申請部分 As NormalLabel
    Friend WithEvents Label_延べ面積_老人ホームに類するものの部分 As NormalLabel
    Friend WithEvents Panel_延べ面積_宅配ボックスの設置部分 As Panel
    ''' <summary>
    ''' The _合計_表示 fields are labels, not text boxes, so any 合計 they show is set from code rather
    ''' than typed by the user.
    ''' </summary>
    Friend WithEvents Label_延べ面積_宅配ボックスの設置部分_合計_表示 As NormalLabel
    Friend WithEvents Label_延べ面積_宅配ボックスの設置部分_合計_単位 As NormalLabel
    Friend WithEvents TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_宅配ボックスの設置部分_申請以外の部分 As NormalLabel
    Friend WithEvents TextBox_延べ面積_宅配ボックスの設置部分_申請部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_宅配ボックスの設置部分_申請部分 As NormalLabel
    Friend WithEvents Label_延べ面積_宅配ボックスの設置部分 As NormalLabel
    Friend WithEvents Panel_その他の区域_地域_地区又は街区 As Panel
    Friend WithEvents Button_その他の区域_地域_地区又は街区_参照 As NormalButton
    Friend WithEvents Button_その他の区域_地域_地区又は街区_登録 As NormalButton
    Friend WithEvents Panel_延べ面積_その他の不算入部分 As Panel
    Friend WithEvents Label_延べ面積_その他の不算入部分_合計_表示 As NormalLabel
    Friend WithEvents Label_延べ面積_その他の不算入部分_合計_単位 As NormalLabel
    Friend WithEvents TextBox_延べ面積_その他の不算入部分_申請以外の部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_その他の不算入部分_申請以外の部分 As NormalLabel
    Friend WithEvents TextBox_延べ面積_その他の不算入部分_申請部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_その他の不算入部分_申請部分 As NormalLabel
    Friend WithEvents Label_延べ面積_その他の不算入部分 As NormalLabel
    Friend WithEvents Panel_延べ面積_認定機械室等の部分 As Panel
    Friend WithEvents Label_延べ面積_認定機械室等の部分_合計_表示 As NormalLabel
    Friend WithEvents Label_延べ面積_認定機械室等の部分_合計_単位 As NormalLabel
    Friend WithEvents TextBox_延べ面積_認定機械室等の部分_申請以外の部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_認定機械室等の部分_申請以外の部分 As NormalLabel
    Friend WithEvents TextBox_延べ面積_認定機械室等の部分_申請部分 As NumberTextBox
    Friend WithEvents Label_延べ面積_認定機械室等の部分_申請部分 As NormalLabel
    Friend WithEvents Label_延べ面積_認定機械室等の部分 As NormalLabel
    ''' <summary>
    ''' 建築面積 uses the same 申請部分 / 申請以外の部分 / 合計 layout as the 延べ面積 panels.
    ''' </summary>
    Friend WithEvents Panel_建築面積_建築物全体 As Panel
    Friend WithEvents Label_建築面積_建築物全体_合計_表示 As NormalLabel
    Friend WithEvents Label_建築面積_建築物全体_合計_単位 As NormalLabel
    Friend WithEvents Label_建築面積_建築物全体 As NormalLabel
    Friend WithEvents TextBox_建築面積_建築物全体_申請以外の部分 As NumberTextBox
    Friend WithEvents Label_建築面積_建築物全体_申請以外の部分 As NormalLabel
    Friend WithEvents TextBox_建築面積_建築物全体_申請部分 As NumberTextBox
    Friend WithEvents Label_建築面積_建築物全体_申請部分 As NormalLabel

#Region "フィールド"

#End Region

#Region "イベント"
    ''' <summary>
    ''' Despite its name and region, this is a public field holding an Action, not a VB Event.
    ''' Callers assign it directly, and it has no initializer, so it is Nothing until assigned. Its
    ''' first argument is a function from String to SectionDocument; its second is a
    ''' GlobalConst.申請書出力種別 value.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, SectionDocument), GlobalConst.申請書出力種別)

#End Region
End Class
