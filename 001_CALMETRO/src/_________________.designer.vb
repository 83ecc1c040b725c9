<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷ダイアログ_確認申請書_建築物
    Inherits 印刷ダイアログ

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CheckBox_確認申請書_建築物_第一面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_第二面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_他の建築主 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_その他の設計者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_その他の工事監理者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_他の工事施工者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_第三面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_他の許可認定等 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_第四面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_第五面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_別紙_他の床面積 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_第一面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_他の建築主 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_その他の設計者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_その他の工事監理者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_他の工事施工者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_第二面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_他の許可認定等 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書_第三面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_委任状 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_委任状_別紙_その他の委任者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築計画概要書 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築工事届 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_第六面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_建築物_昇降機の概要 As CALMETRO.NormalCheckBox
    Friend WithEvents Label_建築工事届_注意事項 As System.Windows.Forms.Label

    Private Const OutputStart_確認申請書_建築物_第四面 As Integer = 1
    Private Const OutputStart_確認申請書_建築物_第五面 As Integer = 1
    Private Const OutputStart_確認申請書_建築物_第六面 As Integer = 1
    Private Const OutputStart_確認申請書_建築物_その他の建築主 As Integer = 1
    Private Const OutputStart_確認申請書_建築物_その他の設計者 As Integer = 4
    Private Const OutputStart_確認申請書_建築物_構造設計一級建築士又は設備設計一級建築士である旨の表示をした者_建築士法第20条の2第1項の表示をした者 As Integer = 2
    Private Const OutputStart_確認申請書_建築物_構造設計一級建築士又は設備設計一級建築士である旨の表示をした者_建築士法第20条の2第3項の表示をした者 As Integer = 2
    Private Const OutputStart_確認申請書_建築物_構造設計一級建築士又は設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者 As Integer = 4
    Private Const OutputStart_確認申請書_建築物_構造設計一級建築士又は設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者 As Integer = 4
    Private Const OutputStart_確認申請書_建築物_その他の建築設備の設計に関し意見を聴いた者 As Integer = 4
    Private Const OutputStart_確認申請書_建築物_その他の工事監理者 As Integer = 4
    Private Const OutputStart_確認申請書_建築物_その他の工事施工者 As Integer = 1
    Private Const OutputStart_確認申請書_建築物_許可_認定等 As Integer = 5
    Private Const OutputStart_確認申請書_建築物_特定工程工事終了予定年月日 As Integer = 4
    Private Const OutputStart_確認申請書_建築物_床面積 As Integer = 26
    Private Const OutputStart_確認申請書_昇降機の概要 As Integer = 1
    Private Const OutputStart_建築工事届_一の建築物ごとの内容 As Integer = 4
    Private Const OutputStart_建築工事届_第三面 As Integer = 1
    Private Const OutputStart_委任状_その他の委任者 As Integer = 3
End Class
