' Declares the designer-side fields of a partial class that inherits MasterControl: radio buttons,
' panels, labels, buttons, check boxes, combo boxes, a link label and the column objects for
' several inspection grids. Fields declared WithEvents can be tied to handlers through Handles
' clauses in the other part of the partial class, while the remaining columns can only be reached
' from code. The Option settings require every variable to be declared with a type and forbid
' implicit narrowing conversions in this part.
Option Strict On
Option Explicit On
Option Infer Off

Imports CALMETRO.Util
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申請書作成画面_中間検査申請書_第三面
Inherits MasterControl

'Windows フォーム デザイナーで必要です。
Private components As System.ComponentModel.IContainer

''' <summary>
''' The 無 and 有 buttons come in pairs for each check, and WithEvents lets a Handles clause react
''' when either button changes.
''' </summary>
Friend WithEvents RadioButton_今回申請以前の中間検査チェック_無 As NormalRadioButton
Friend WithEvents RadioButton_今回申請以前の中間検査チェック_有 As NormalRadioButton
Friend WithEvents RadioButton_今回申請以降の中間検査チェック_無 As NormalRadioButton
Friend WithEvents RadioButton_今回申請以降の中間検査チェック_有 As NormalRadioButton
Friend WithEvents Panel_今回申請以前の中間検査の有無 As Panel
Friend WithEvents Panel_確認以降の軽微な変更の概要_変更の概要 As Panel
Friend WithEvents Label_備考 As NormalLabel
Friend WithEvents Label_他の許可_認定等_最大入力件数 As NormalLabel
Friend WithEvents NormalLabel1 As NormalLabel
Friend WithEvents Panel_地名地番 As Panel
Friend WithEvents Panel_住居表示 As Panel
Friend WithEvents Panel_他の今回申請以前の中間検査を入力 As Panel
Friend WithEvents Label_今回申請以前の中間検査_注意L1 As Label
Friend WithEvents Label_今回申請以前の中間検査_注意L2 As Label
Friend WithEvents Panel_特例に係る認証番号 As Panel
Friend WithEvents Panel_特定工程_特定工程 As Panel
Friend WithEvents Panel_確認以降の軽微な変更の概要_変更された設計図書の種類 As Panel
Friend WithEvents Button_地名地番の内容を住居表示にコピー As NormalButton
Friend WithEvents Button_登録 As NormalButton
Friend WithEvents CheckBox_特定工程_特定工程_特定工程マスタの内容を表示 As NormalCheckBox
Friend WithEvents CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示 As NormalCheckBox
Friend WithEvents CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示 As NormalCheckBox
Friend WithEvents ComboBox_今回申請以前の中間検査_特定工程マスタグループ As NormalComboBox
Friend WithEvents ComboBox_特定工程_特定工程マスタグループ As NormalComboBox
Friend WithEvents ComboBox_今回申請以降の中間検査_特定工程マスタグループ As NormalComboBox
Friend WithEvents LinkLabel_交付者について As LinkLabel
''' <summary>
''' The 今回申請以前 grid columns mix WithEvents and plain declarations, so only the combo box, button and
''' 和暦 columns here can appear in a Handles clause.
''' </summary>
Friend WithEvents 申請する工事の概要_今回申請以前の中間検査_検査機関 As DataGridViewComboBoxColumn
''' <summary>
''' Because this custom column is not declared WithEvents, no Handles clause can target it, and any
''' event wiring would need AddHandler.
''' </summary>
Friend 申請する工事の概要_今回申請以前の中間検査_回数 As NormalDataGridView.CustomMaskedTextBoxColumn
Friend 申請する工事の概要_今回申請以前の中間検査_特定工程 As NormalDataGridView.CustumDataGridViewComboBoxColumn
''' <summary>
''' Clicks on cells of a DataGridViewButtonColumn are raised by the owning DataGridView rather than
''' by the column, so handling them means subscribing to the grid's cell events.
''' </summary>
Friend WithEvents 申請する工事の概要_今回申請以前の中間検査_登録 As DataGridViewButtonColumn
Friend 申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者 As NormalDataGridView.CustomTextBoxColumnHiragana
Friend 申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号 As NormalDataGridView.CustomTextBoxColumnHiragana
Friend 申請する工事の概要_今回申請以前の中間検査_交付年月日 As NormalDataGridView.CustumDataGridViewDatePickerColumn
Friend WithEvents 申請する工事の概要_今回申請以前の中間検査_和暦 As DataGridViewTextBoxColumn
Friend 申請する工事の概要_今回申請以降の中間検査_回数 As NormalDataGridView.CustomMaskedTextBoxColumn
Friend 申請する工事の概要_今回申請以降の中間検査_特定工程 As NormalDataGridView.CustumDataGridViewComboBoxColumn
Friend WithEvents 申請する工事の概要_今回申請以降の中間検査_登録 As DataGridViewButtonColumn
Friend 申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日 As NormalDataGridView.CustumDataGridViewDatePickerColumn
Friend WithEvents 申請する工事の概要_今回申請以降の中間検査_和暦 As DataGridViewTextBoxColumn
''' <summary>
''' The No columns use the plain DataGridViewTextBoxColumn, unlike the custom masked and Hiragana
''' columns used for input.
''' </summary>
Friend WithEvents 他の今回申請以前の中間検査_No As DataGridViewTextBoxColumn
Friend WithEvents 他の今回申請以前の中間検査_検査機関 As DataGridViewComboBoxColumn
Friend 他の今回申請以前の中間検査_回数 As NormalDataGridView.CustomMaskedTextBoxColumn
Friend 他の今回申請以前の中間検査_特定工程 As NormalDataGridView.CustumDataGridViewComboBoxColumn
Friend WithEvents 他の今回申請以前の中間検査_登録 As DataGridViewButtonColumn
Friend 他の今回申請以前の中間検査_合格証交付者 As NormalDataGridView.CustomTextBoxColumnHiragana
Friend 他の今回申請以前の中間検査_合格証番号 As NormalDataGridView.CustomTextBoxColumnHiragana
Friend 他の今回申請以前の中間検査_交付年月日 As NormalDataGridView.CustumDataGridViewDatePickerColumn
Friend WithEvents 他の今回申請以前の中間検査_和暦 As DataGridViewTextBoxColumn
Friend WithEvents Label_備考_説明 As Label
Friend WithEvents Label_変更された設計図書の種類_説明 As Label
Friend WithEvents Label_変更の概要_説明 As Label
Friend WithEvents 他の今回申請以降の中間検査_No As DataGridViewTextBoxColumn
Friend 他の今回申請以降の中間検査_回数 As NormalDataGridView.CustomMaskedTextBoxColumn
Friend 他の今回申請以降の中間検査_特定工程 As NormalDataGridView.CustumDataGridViewComboBoxColumn
Friend WithEvents 他の今回申請以降の中間検査_登録 As DataGridViewButtonColumn
Friend 他の今回申請以降の中間検査_特定工程工事終了予定年月日 As NormalDataGridView.CustumDataGridViewDatePickerColumn
Friend WithEvents 他の今回申請以降の中間検査_和暦 As DataGridViewTextBoxColumn

''' <summary>
''' This Private field holds the form's 申請書_基本情報 entity and cannot be reached directly from other
''' classes.
''' </summary>
Private _申請書_基本情報 As Entity.申請書_基本情報

End Class
