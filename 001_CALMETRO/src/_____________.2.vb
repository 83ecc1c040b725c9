' Declares the designer-managed part of a dialog derived from CALMETRO.MasterDialog. It holds a
' top panel, a bottom panel, a main flow layout panel, a description label, apply and cancel
' buttons, and a panel, label and grid for each section. The sections are named by page prefix
' (第一面, 第二面, 第三面, 第四面, 第六面) and by party or item. Address-style grids share one column layout of
' 郵便番号, 都道府県, 市区郡, 区町村 and 番地, and most 第二面 grids add a leading 番号 column. Dispose frees the
' components container before the base class disposes the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申プロデータ読込ダイアログ
    Inherits CALMETRO.MasterDialog

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the components container
        ' throws, so the form's own handles are still released.
        Try
            ' The components field stays Nothing when the form holds no non-visual components, so
            ' the null check avoids a NullReferenceException. When disposing is False, as on a
            ' finalizer call, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This is always the last step, so the base class cleans up after this class's own
            ' resources are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are Friend, so other code in the same assembly can reach them directly.
    ''' WithEvents lets methods bind to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents MainFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_説明 As NormalLabel
    Friend WithEvents Panel_第一面_申請者 As System.Windows.Forms.Panel
    Friend WithEvents Label_第一面_申請者 As NormalLabel
    Friend WithEvents Button_適用 As NormalButton
    Friend WithEvents Button_取消 As NormalButton
    Friend WithEvents Panel_第一面_設計者 As System.Windows.Forms.Panel
    Friend WithEvents Label_第一面_設計者 As NormalLabel
    Friend WithEvents Panel_第二面_建築主_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Label_第二面_建築主_氏名 As NormalLabel
    Friend WithEvents Panel_第二面_建築主_氏名フリガナ As System.Windows.Forms.Panel
    Friend WithEvents Label_第二面_建築主_氏名フリガナ As NormalLabel
    Friend WithEvents Panel_第二面_建築主_住所 As System.Windows.Forms.Panel
    Friend WithEvents Label_第二面_建築主_住所 As NormalLabel
    Friend WithEvents Panel_第三面_建築物の構造 As System.Windows.Forms.Panel
    Friend WithEvents Label_第三面_建築物の構造 As NormalLabel
    Friend WithEvents Panel_第四面_建築物の構造 As System.Windows.Forms.Panel
    Friend WithEvents Label_第四面_建築物の構造 As NormalLabel
    Friend WithEvents Panel_第六面_建築物の構造 As System.Windows.Forms.Panel
    Friend WithEvents Label_第六面_建築物の構造 As NormalLabel
    Friend WithEvents DataGridView_第一面_申請者 As NormalDataGridView
    Friend WithEvents DataGridView_第一面_設計者 As NormalDataGridView
    ''' <summary>
    ''' The grid columns are declared without WithEvents. They cannot appear in a Handles clause, so
    ''' any handler for their events has to be attached with AddHandler.
    ''' </summary>
    Friend Column_第一面_申請者_会社名 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第一面_申請者_氏名 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第一面_設計者_会社名 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第一面_設計者_氏名 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents DataGridView_第二面_建築主_氏名フリガナ As NormalDataGridView
    Friend WithEvents DataGridView_第二面_建築主_氏名 As NormalDataGridView
    Friend WithEvents DataGridView_第三面_建築物の構造 As NormalDataGridView
    Friend Column_第三面_建築物の構造_主要構造 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_建築物の構造_一部構造 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    ''' <summary>
    ''' Unlike the 会社名 and 氏名 columns next to it, the 番号 column is declared WithEvents, so its
    ''' events can be handled with a Handles clause.
    ''' </summary>
    Friend WithEvents Column_第二面_建築主_氏名_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第二面_建築主_氏名_会社名 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築主_氏名_氏名 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents DataGridView_第四面_建築物の構造 As NormalDataGridView
    ''' <summary>
    ''' The 第四面 and 第六面 structure grids lead with a WithEvents 番号 column. The 第三面 structure grid has
    ''' only 主要構造 and 一部構造.
    ''' </summary>
    Friend WithEvents Column_第四面_建築物の構造_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第四面_建築物の構造_主要構造 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第四面_建築物の構造_一部構造 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents DataGridView_第六面_建築物の構造 As NormalDataGridView
    Friend WithEvents Column_第六面_建築物の構造_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第六面_建築物の構造_主要構造 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第六面_建築物の構造_一部構造 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    ''' <summary>
    ''' Each 第二面 address grid has the same six columns in the same order: 番号, then the five address
    ''' parts. Code that walks the columns by position can treat these grids alike.
    ''' </summary>
    Friend WithEvents DataGridView_第二面_建築主_住所 As NormalDataGridView
    Friend WithEvents Panel_第二面_代理者_所在地 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第二面_代理者_所在地 As NormalDataGridView
    Friend WithEvents Label_第二面_代理者_所在地 As NormalLabel
    Friend WithEvents Panel_第二面_設計者_所在地 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第二面_設計者_所在地 As NormalDataGridView
    Friend WithEvents Label_第二面_設計者_所在地 As NormalLabel
    Friend WithEvents Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地 As NormalDataGridView
    Friend WithEvents Label_第二面_建築設備の設計に関し意見を聴いた者_所在地 As NormalLabel
    Friend WithEvents Column_第二面_建築主_住所_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Every 郵便番号 column in this class uses CustomTextBoxColumnDisable. All the other address parts
    ''' use CustomTextBoxColumnHiraganaEx.
    ''' </summary>
    Friend Column_第二面_建築主_住所_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第二面_建築主_住所_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築主_住所_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築主_住所_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築主_住所_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_代理者_所在地_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第二面_代理者_所在地_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_代理者_所在地_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_代理者_所在地_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_代理者_所在地_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents Column_第二面_設計者_所在地_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第二面_設計者_所在地_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第二面_設計者_所在地_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_設計者_所在地_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_設計者_所在地_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_設計者_所在地_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents Panel_第二面_工事監理者_所在地 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第二面_工事監理者_所在地 As NormalDataGridView
    Friend WithEvents Column_第二面_工事監理者_所在地_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第二面_工事監理者_所在地_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第二面_工事監理者_所在地_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_工事監理者_所在地_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_工事監理者_所在地_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_工事監理者_所在地_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents Label_第二面_工事監理者_所在地 As NormalLabel
    Friend WithEvents Panel_第二面_工事施工者_所在地 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第二面_工事施工者_所在地 As NormalDataGridView
    Friend WithEvents Column_第二面_工事施工者_所在地_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_第二面_工事施工者_所在地_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第二面_工事施工者_所在地_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_工事施工者_所在地_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_工事施工者_所在地_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第二面_工事施工者_所在地_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents Label_第二面_工事施工者_所在地 As NormalLabel
    ''' <summary>
    ''' The 第三面 地名地番 and 住居表示 grids have no 番号 column, so their first column is 郵便番号. Index-based
    ''' access shifts by one compared with the 第二面 address grids.
    ''' </summary>
    Friend WithEvents Panel_第三面_地名地番 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第三面_地名地番 As NormalDataGridView
    Friend WithEvents Label_第三面_地名地番 As NormalLabel
    Friend WithEvents Panel_第三面_住居表示 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_第三面_住居表示 As NormalDataGridView
    Friend Column_第三面_住居表示_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第三面_住居表示_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_住居表示_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_住居表示_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_住居表示_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend WithEvents Label_第三面_住居表示 As NormalLabel
    Friend WithEvents Column_第二面_建築主_氏名フリガナ_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The フリガナ grid is the only grid whose data columns use CustomTextBoxColumnKatakanaHalfEx
    ''' rather than the HiraganaEx type used by its 氏名 counterpart.
    ''' </summary>
    Friend Column_第二面_建築主_氏名フリガナ_会社名フリガナ As NormalDataGridView.CustomTextBoxColumnKatakanaHalfEx
    Friend Column_第二面_建築主_氏名フリガナ_氏名フリガナ As NormalDataGridView.CustomTextBoxColumnKatakanaHalfEx
    Friend Column_第三面_地名地番_郵便番号 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend Column_第三面_地名地番_都道府県 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_地名地番_市区郡 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_地名地番_区町村 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    Friend Column_第三面_地名地番_番地 As NormalDataGridView.CustomTextBoxColumnHiraganaEx
    ''' <summary>
    ''' TopPanel and BottomPanel are declared last but have no tie to any particular section grid.
    ''' </summary>
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel

End Class
