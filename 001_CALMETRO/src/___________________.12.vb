''' <summary>
''' 完了検査申請書第三面作成コントロール
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申請書作成画面_完了検査申請書_第三面
    Inherits MasterControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call (disposing True)
            ' and only when the designer created a container; a finalizer-driven call skips this
            ' step.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing the base call in Finally makes it run even if disposing the container
            ' throws, so the inherited control is still released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each inspection-history column set has five columns: a masked count, a combo-box specific
    ''' process, two text columns for the interim certificate issuer and number, and a date-picker
    ''' issue date.
    ''' </summary>
    Friend 申請する工事の概要_検査経過_回数 As CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend 申請する工事の概要_検査経過_特定工程 As CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn
    Friend 申請する工事の概要_検査経過_中間検査合格証交付者 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 申請する工事の概要_検査経過_中間検査合格証番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 申請する工事の概要_検査経過_交付年月日 As CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn
    ''' <summary>
    ''' The other inspection history repeats the same five column types in the same order.
    ''' </summary>
    Friend 他の検査経過_回数 As CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn
    Friend 他の検査経過_特定工程 As CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn
    Friend 他の検査経過_中間検査合格証交付者 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 他の検査経過_中間検査合格証番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 他の検査経過_交付年月日 As CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn
    Friend WithEvents Label_備考_説明 As System.Windows.Forms.Label

    Private _申請書_基本情報 As Entity.申請書_基本情報

    ''' <summary>
    ''' 回数用マスクパターン
    ''' </summary>
    Private Const Const回数mask As String = "第##回"

End Class
