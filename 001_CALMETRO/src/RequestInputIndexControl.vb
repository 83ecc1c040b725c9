''' <summary>
''' 番号付きの入力フォームを並べる入力コントロール。左のインデックスでページを切り替え、
''' 1ページにIndexSize件（番号StartNumberからEndNumberまで）の入力フォームを表示する。
''' 入力フォームはサブクラスのGetFormControlで作成する。
''' </summary>
Public Class RequestInputIndexControl(Of T As {Entity.IIndexable, New})
    Inherits MasterControl

    ''' <summary>
    ''' The controls are built in New rather than by a designer; WithEvents lets the Handles clauses
    ''' below attach to them.
    ''' </summary>
    Friend WithEvents IndexDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IndexButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents InputFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ClearPanel As System.Windows.Forms.Panel
    Friend WithEvents ClearButton As NormalButton

    ''' <summary>入力データ（ページを離れるときに表示中の入力フォームの値を反映する）</summary>
    Protected _entityList As New List(Of T)

#Region "プロパティ"
    ''' <summary>最初の番号</summary>
    Public Property StartNumber As Integer
    ''' <summary>最後の番号</summary>
    Public Property EndNumber As Integer
    ''' <summary>インデックスの数（0はインデックスなしの1ページ）</summary>
    Public Property IndexCount As Integer
    ''' <summary>1ページの入力フォームの数</summary>
    Public Property IndexSize As Integer
    ''' <summary>表示中のページ</summary>
    Public Property CurrentIndex As Integer
    ''' <summary>クリア確認に表示する名称</summary>
    Public Property FormName As String

    ''' <summary>
    ''' Kept apart from the panel because Control.Visible reads False whenever the control itself is
    ''' not shown.
    ''' </summary>
    Private _clearVisible As Boolean
    ''' <summary>クリアボタンを表示するか</summary>
    Public Property ClearVisible As Boolean
        Get
            Return _clearVisible
        End Get
        Set(ByVal value As Boolean)
            _clearVisible = value
            Me.ClearPanel.Visible = value
        End Set
    End Property
#End Region

    Public Sub New()
        Me.IndexDataGridView = New System.Windows.Forms.DataGridView()
        Me.IndexButtonColumn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.InputFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.ClearPanel = New System.Windows.Forms.Panel()
        Me.ClearButton = New NormalButton()
        ' Layout is suspended while the children are configured and added, so docking is worked
        ' out once at ResumeLayout.
        Me.SuspendLayout()
        Me.IndexButtonColumn.Name = "IndexButtonColumn"
        Me.IndexButtonColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        With Me.IndexDataGridView
            .Name = "IndexDataGridView"
            .Columns.Add(Me.IndexButtonColumn)
            .Dock = System.Windows.Forms.DockStyle.Left
            .Width = 90
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeRows = False
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False
            .MultiSelect = False
            .ReadOnly = True
            .BackgroundColor = System.Drawing.SystemColors.Control
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            '自前のBindingContext（Monoのグリッドは親から届くBindingContextChangedで現在のセルを先頭行に戻す）
            .BindingContext = New BindingContext()
        End With
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Text = "クリア"
        Me.ClearButton.Location = New System.Drawing.Point(3, 3)
        Me.ClearButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearPanel.Name = "ClearPanel"
        Me.ClearPanel.Controls.Add(Me.ClearButton)
        Me.ClearPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ClearPanel.Height = 29
        Me.ClearPanel.Visible = False
        Me.InputFlowLayoutPanel.Name = "InputFlowLayoutPanel"
        Me.InputFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputFlowLayoutPanel.AutoScroll = True
        Me.InputFlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.InputFlowLayoutPanel.WrapContents = False
        ' Later-added controls dock first: the grid takes the whole left edge, the clear panel the
        ' top of the rest, and the flow panel fills what remains.
        Me.Controls.Add(Me.InputFlowLayoutPanel)
        Me.Controls.Add(Me.ClearPanel)
        Me.Controls.Add(Me.IndexDataGridView)
        Me.ResumeLayout(False)
    End Sub

#Region "外部公開メソッド"
    ''' <summary>
    ''' 表示中の入力フォームの値を反映して、番号順に返す（入力データのリストそのもの。変更はResetControlsで表示される）。
    ''' </summary>
    Public Overridable Function GetValues() As List(Of T)
        ' The visible page is saved first so unsaved edits are included.
        Me.SaveCurrentFormValues()
        ' OrderBy on the nullable 番号 puts entries without a 番号 first; the sorted list replaces the
        ' field and is the one returned.
        Me._entityList = Me._entityList.OrderBy(Function(p) p.番号).ToList()
        Return Me._entityList
    End Function

    ''' <summary>
    ''' 入力データを設定する（表示はResetControls、初回表示時のInitializeで行う）。
    ''' </summary>
    Public Sub SetValues(ByVal values As List(Of T))
        ' A copy is stored, so later changes to the caller's list do not reach the control;
        ' Nothing becomes an empty list.
        Me._entityList = If(values Is Nothing, New List(Of T), New List(Of T)(values))
    End Sub

    ''' <summary>
    ''' インデックスを作成して、表示中のページの入力フォームを表示する。
    ''' </summary>
    Public Overridable Sub Initialize()
        Me.IndexDataGridView.Rows.Clear()
        For i As Integer = 0 To Me.IndexCount - 1
            ' Example: StartNumber 1, IndexSize 10, EndNumber 25, IndexCount 5 give rows 1～10,
            ' 11～20, 21～25; the fourth row would start at 31 > 25, so the loop stops at three.
            Dim first As Integer = Me.StartNumber + i * Me.IndexSize
            If first > Me.EndNumber Then Exit For
            Dim last As Integer = Math.Min(first + Me.IndexSize - 1, Me.EndNumber)
            ' A range of a single number shows just that number.
            Me.IndexDataGridView.Rows.Add({If(first >= last, CStr(first), first & "～" & last)})
        Next
        Me.IndexDataGridView.Visible = (Me.IndexCount > 0)
        ' A CurrentIndex past the last row falls back to 0; with no rows, Max(…, 1) still allows
        ' page 0 as the single page.
        If Me.CurrentIndex >= Math.Max(Me.IndexDataGridView.Rows.Count, 1) Then
            Me.CurrentIndex = 0
        End If
        ' Forms are created only now, so properties and SetValues must be set before Initialize
        ' runs.
        Me.ResetControls()
    End Sub

    ''' <summary>表示中のページを入力データから表示し直す</summary>
    Public Sub ResetControls()
        ' Forms first, then bold and selection, then the current cell, so the styling sees the
        ' data the page was built from.
        Me.SetControls(Me.CurrentIndex)
        Me.SetButtonStyle()
        Me.MenuActiveControl(Me.CurrentIndex)
    End Sub

    ''' <summary>指定したページを入力データから表示する</summary>
    Public Sub ResetControls(ByVal index As Integer)
        Me.CurrentIndex = index
        Me.ResetControls()
    End Sub

    ''' <summary>入力データをすべて消去する</summary>
    Public Sub Clear()
        ' A new list replaces the old one, so a list returned earlier by GetValues keeps its
        ' entries.
        Me._entityList = New List(Of T)
        Me.ClearEx()
        Me.ResetControls()
    End Sub

    ''' <summary>Clearで追加の消去を行う（オーバーライド側で実装する）</summary>
    Public Overridable Sub ClearEx()
    End Sub
#End Region

#Region "内部処理"
    ''' <summary>番号indexNumberの入力フォームを作成する（オーバーライド側で実装する）</summary>
    Protected Overridable Function GetFormControl(ByVal indexNumber As Integer) As EntityMasterControl(Of T)
        ' The base creates nothing, so without an override SetControls shows an empty page.
        Return Nothing
    End Function

    ''' <summary>ページindexの入力フォームを作成して、入力データを設定する</summary>
    Protected Overridable Sub SetControls(ByVal index As Integer)
        ' The previous page's forms are removed here, so callers save their values first.
        Me.InputFlowLayoutPanel.Controls.Clear()
        Dim first As Integer = Me.StartNumber + index * Me.IndexSize
        ' Same range as the page's index row: page 2 with StartNumber 1 and IndexSize 10 shows 21
        ' to Min(30, EndNumber).
        For number As Integer = first To Math.Min(first + Me.IndexSize - 1, Me.EndNumber)
            Dim form As EntityMasterControl(Of T) = Me.GetFormControl(number)
            If form Is Nothing Then Continue For
            ' A copy of the loop variable for the lambda, so the search uses this iteration's
            ' number.
            Dim n As Integer = number
            ' Find returns the first match; entries without a 番号 are never shown in a form.
            Dim entity As T = Me._entityList.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = n)
            If entity IsNot Nothing Then
                ' A form with no stored entry keeps the state GetFormControl gave it.
                form.SetValues(entity)
            End If
            Me.InputFlowLayoutPanel.Controls.Add(form)
        Next
    End Sub

    ''' <summary>表示中の入力フォームの値を入力データに反映する（未入力の番号は除く）</summary>
    Protected Overridable Sub SaveCurrentFormValues()
        For Each ctrl As Control In Me.InputFlowLayoutPanel.Controls
            Dim form As EntityMasterControl(Of T) = TryCast(ctrl, EntityMasterControl(Of T))
            If form Is Nothing Then Continue For
            Dim value As T = form.GetValues()
            ' A form returning Nothing leaves the stored entry for its number unchanged.
            If value Is Nothing Then Continue For
            ' Any stored entry with the same 番号 is removed first, so each number holds at most one
            ' entry and an emptied form drops its number; a value without 番号 removes nothing.
            Me._entityList.RemoveAll(Function(p) p.番号.HasValue AndAlso value.番号.HasValue AndAlso p.番号.Value = value.番号.Value)
            If Not value.IsEmpty Then
                Me._entityList.Add(value)
            End If
        Next
    End Sub

    ''' <summary>入力のあるページを太字にして、表示中のページを選択する</summary>
    Protected Overridable Sub SetButtonStyle()
        For Each row As DataGridViewRow In Me.IndexDataGridView.Rows
            Dim cell As DataGridViewCell = row.Cells(Me.IndexButtonColumn.Name)
            Dim first As Integer = Me.StartNumber + row.Index * Me.IndexSize
            Dim last As Integer = first + Me.IndexSize - 1
            ' last is not limited to EndNumber here, so the last row's range runs a full
            ' IndexSize.
            Dim hasValue As Boolean = Me._entityList.Any(Function(p) p.番号.HasValue AndAlso p.番号.Value >= first AndAlso p.番号.Value <= last AndAlso Not p.IsEmpty)
            ' A new Font is built for each cell on every refresh, from the grid's own font.
            cell.Style.Font = New Font(Me.IndexDataGridView.Font, If(hasValue, FontStyle.Bold, FontStyle.Regular))
            If row.Index = Me.CurrentIndex Then
                cell.Selected = True
            End If
        Next
    End Sub

    ''' <summary>インデックスのindex行を選択中にする</summary>
    Protected Sub MenuActiveControl(ByVal index As Integer)
        ' An index outside the rows is ignored, including any index while the grid is hidden with
        ' no rows.
        If index >= 0 AndAlso index < Me.IndexDataGridView.Rows.Count Then
            Me.IndexDataGridView.CurrentCell = Me.IndexDataGridView.Rows(index).Cells(Me.IndexButtonColumn.Name)
        End If
    End Sub

    ''' <summary>インデックスのクリックで、表示中のページの値を残してページを切り替える</summary>
    Protected Overridable Sub IndexDataGridView_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles IndexDataGridView.CellContentClick
        Try
            ' A click on a row header area gives RowIndex -1.
            If e.RowIndex < 0 Then Return
            ' Saving before switching keeps the visible page's edits, since SetControls discards
            ' its forms.
            Me.SaveCurrentFormValues()
            Me.ResetControls(e.RowIndex)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub RequestInputIndexControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' Building on Load means properties and values set before the control is first shown
            ' are used.
            Me.Initialize()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearButton.Click
        Try
            ' The default button is No, so pressing Enter keeps the data.
            If MessageBox.Show(String.Format(Messages.Question019, Me.FormName), Me.FormName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Me.Clear()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
