' Declares part of a designer-generated partial input form that inherits 入力フォーム_棟概要_Base and holds
' its control fields, state constants and per-form data. The controls cover the floor-area grid
' columns, the use-category panels 6 and 7, the explanatory labels, and the confirmation
' special-case section with its radio buttons, combo box, text boxes and check boxes. Because the
' class is Partial, these fields join every other declaration of 入力フォーム_棟概要 into one type, so code
' there can read them and wire their events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 入力フォーム_棟概要
    Inherits CALMETRO.入力フォーム_棟概要_Base

    'ContainerControl の Component Designer で必要とされます。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These three grid-column fields are declared without WithEvents, so no Handles clause can
    ''' target them; any event on them would have to be attached with AddHandler.
    ''' </summary>
    Friend 床面積_階名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 床面積_申請部分 As CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable
    Friend 床面積_申請以外の部分 As CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable
    ''' <summary>
    ''' WithEvents makes Handles clauses possible, and assigning a new instance to such a field
    ''' moves every Handles-wired handler from the old control to the new one.
    ''' </summary>
    Friend WithEvents Panel_区分_6 As System.Windows.Forms.Panel
    Friend WithEvents Label_用途_区分_6 As CALMETRO.NormalLabel
    Friend WithEvents Button_用途区分選択_6 As CALMETRO.NormalButton
    Friend WithEvents TextBox_用途_区分_6 As CALMETRO.NormalTextBox
    Friend WithEvents Label_用途_区分_6_ヘッダ As CALMETRO.NormalLabel
    Friend WithEvents Panel_区分_7 As System.Windows.Forms.Panel
    Friend WithEvents Label_用途_区分_7 As CALMETRO.NormalLabel
    Friend WithEvents Button_用途区分選択_7 As CALMETRO.NormalButton
    Friend WithEvents TextBox_用途_区分_7 As CALMETRO.NormalTextBox
    Friend WithEvents Label_用途_区分_7_ヘッダ As CALMETRO.NormalLabel
    Friend WithEvents Label_建築設備の種類_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_屋根_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_外壁_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_その他必要な事項_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_備考_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_変更概要_説明 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel_確認の特例 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_確認の特例_審査の特例の適用の有無 As System.Windows.Forms.Panel
    Friend WithEvents Label_確認の特例_審査の特例の適用の有無 As CALMETRO.NormalLabel
    ''' <summary>
    ''' The 無 and 有 buttons for one question are declared side by side, and the form stores one
    ''' choice per question through each pair.
    ''' </summary>
    Friend WithEvents RadioButton_審査の特例の適用の有無_無 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_審査の特例の適用の有無_有 As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_確認の特例の適用の有無 As System.Windows.Forms.Panel
    Friend WithEvents Label_確認の特例_確認の特例の適用の有無 As CALMETRO.NormalLabel
    Friend WithEvents RadioButton_確認の特例の適用の有無_無 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_確認の特例の適用の有無_有 As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_確認の特例_建築物の区分 As System.Windows.Forms.Panel
    Friend WithEvents Label_確認の特例_建築物の区分 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_確認の特例_建築物の区分 As CALMETRO.NormalComboBox
    Friend WithEvents Label_確認の特例_建築物の区分1 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_建築物の区分2 As CALMETRO.NormalLabel
    Friend WithEvents Panel_確認の特例_当該認定形式の認定番号 As System.Windows.Forms.Panel
    Friend WithEvents Label_確認の特例_当該認定形式の認定番号 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_確認の特例_当該認定形式の認定番号 As CALMETRO.NormalTextBox
    Friend WithEvents Label_確認の特例_当該認定形式の認定番号1 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_当該認定形式の認定番号2 As CALMETRO.NormalLabel
    Friend WithEvents Panel_確認の特例_当該認証形式の認定番号 As System.Windows.Forms.Panel
    Friend WithEvents Label_確認の特例_当該認証形式の認定番号 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_確認の特例_当該認証形式部材の認証番号 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_適合する一連の規定の区分 As System.Windows.Forms.Panel
    Friend WithEvents Label_適合する一連の規定の区分_DELキー注意 As CALMETRO.NormalLabel
    ''' <summary>
    ''' ロ and イ are declared in the opposite order to the label that follows them, so the order of
    ''' these declarations says nothing about how the controls are laid out.
    ''' </summary>
    Friend WithEvents RadioButton_適合する一連の規定の区分_ロ As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_適合する一連の規定の区分_イ As CALMETRO.NormalRadioButton
    Friend WithEvents Label_適合する一連の規定の区分 As CALMETRO.NormalLabel
    Friend WithEvents Panel_確認の特例_審査の特例の区分 As System.Windows.Forms.Panel
    Friend WithEvents Label_確認の特例_構造設計一級建築士 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_審査の特例の区分 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_構造設計一級建築士_資格 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_構造設計一級建築士_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_構造設計一級建築士_資格_号 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_確認の特例_構造設計一級建築士_資格 As CALMETRO.NormalTextBox
    Friend WithEvents Label_確認の特例_構造設計一級建築士_資格_第 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_確認の特例_構造設計一級建築士_氏名 As CALMETRO.NormalTextBox
    Friend WithEvents CheckBox_確認の特例_審査の特例の区分_2 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認の特例_審査の特例の区分_1 As CALMETRO.NormalCheckBox

    '状態
    Private Const PENTHOUSE As String = "P"
    ''' <summary>
    ''' Private Const values are fixed at compile time and visible to every partial declaration of
    ''' this class, but not to the base class or to callers.
    ''' </summary>
    Private Const FLOORS As String = "F"
    Private Const BASEMENT As String = "B"

    Private Const MIDDLE As String = "M"

    ''' <summary>
    ''' Private, so only this class reaches it; it holds Nothing until something assigns it.
    ''' </summary>
    Private _申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

    ''' <summary>
    ''' A public delegate field rather than an event, so any caller can replace it outright; it is
    ''' Nothing until assigned, and invoking it then raises NullReferenceException.
    ''' </summary>
    Public SaveCurrentFormValues As System.Action

End Class
