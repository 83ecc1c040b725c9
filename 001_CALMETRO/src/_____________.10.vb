' Designer-side half of a dialog derived from MasterDialog. It frees its component container on
' disposal and declares the grid columns and the controls of one file-reading tab page. It also
' holds the state the dialog keeps: query results, an application entity, the caller code, an
' Excel helper, the application date and a plan notice number.
Imports CALMETRO.Entity

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), and is
            ' skipped when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 物件ID As DataGridViewTextBoxColumn
    Friend WithEvents 申請書ID As DataGridViewTextBoxColumn
    Friend WithEvents 省エネ物件名 As DataGridViewTextBoxColumn
    Friend WithEvents 省エネ建築主名 As DataGridViewTextBoxColumn
    Friend WithEvents 省エネ地名地番 As DataGridViewTextBoxColumn
    Friend WithEvents 省エネ選択 As DataGridViewButtonColumn
    Friend WithEvents 省エネ更新日 As DataGridViewTextBoxColumn
    Friend WithEvents 省エネ物件ID As DataGridViewTextBoxColumn
    Friend WithEvents TabPage_申プロデータ読込 As System.Windows.Forms.TabPage
    Friend WithEvents TakingButton_申プロデータ読込 As CALMETRO.NormalButton
    Friend WithEvents TextBox_申プロデータ読込 As CALMETRO.NormalTextBox
    Friend WithEvents FileOpenButton_申プロデータ読込 As CALMETRO.FileOpenButton
    Friend WithEvents Label_申プロデータ読込 As CALMETRO.NormalLabel

    ''' <summary>
    ''' Flags are kept as the strings "1" and "0" rather than as Booleans.
    ''' </summary>
    Private Const TrueChar As String = "1"
    Private Const FalseChar As String = "0"

    ''' <summary>
    ''' The two public caller codes, 1 and 2, are distinct integers.
    ''' </summary>
    Public Const ツールメニューから呼出 As Integer = 1
    Public Const 中間完了検査第四面から呼出 As Integer = 2


    Private _MasterQuery As IEnumerable(Of XElement)
    Private _申請書 As CALMETRO.Entity.申請書
    ''' <summary>
    ''' Declared as Integer, the same type as the caller code constants above.
    ''' </summary>
    Private _呼出元 As Integer
    Private _excelLibrary As ExcelLibrary
    ''' <summary>申請ファイルを読み込んだときの申請日</summary>
    Private _申請日 As Nullable(Of DateTime)
    Private _計画通知番号 As String

End Class
