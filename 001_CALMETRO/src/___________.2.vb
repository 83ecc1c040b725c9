' Edits a list of independent-part summaries one entry at a time: a grid lists one row per entry
' that has both 棟番号 and 番号, and the panel beside it holds a single 入力フォーム_建築物独立部分概要 for the
' selected row. The grid's displayed text is the only link between a row and its entity;
' GetRowIndexEntity parses it back into the two numbers. _entityList and CurrentIndex are shared
' by every method, and Initialize(list) must run before GetValues or row clicks.
Imports CALMETRO.Entity

''' <summary>
'''入力フォーム_他の建築物独立部分概要
''' </summary>
''' <remarks></remarks>
Public Class 入力フォーム_他の建築物独立部分概要
    Inherits 入力フォーム_他の建築物独立部分概要_Base

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Handed to every input form that SetControls creates.
    ''' </summary>
    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

#End Region

#Region "外部公開メソッド"

    ''' <summary>
    ''' The visible form is saved first so unsaved edits are included; appended entries are then put
    ''' back in 棟番号, 番号 order.
    ''' </summary>
    Public Overrides Function GetValues() As List(Of Entity.確認申請書_建築物_建築物独立部分概要)
        Me.SaveCurrentFormValues()
        Me._entityList = Me._entityList.OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.番号).ToList()
        Return Me._entityList
    End Function

    ''' <summary>
    ''' Keeps the caller's list instance as the working list and rebuilds the grid from it.
    ''' </summary>
    Public Overloads Sub Initialize(ByVal entityList As List(Of Entity.確認申請書_建築物_建築物独立部分概要))
        Me._entityList = entityList
        Me.Initialize()

    End Sub

    Public Overrides Sub Initialize()

        Me.CurrentIndex = 0
        Me.IndexDataGridView.Rows.Clear()

        ' Entries missing either number get no row, and stay out of the grid.
        For Each ent In Me._entityList.Where(Function(p) p.棟番号.HasValue AndAlso p.番号.HasValue).OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.番号)
            Dim 棟番号 = ent.棟番号.Value
            Dim 表示名 = 棟番号.ToString
            ' The label gets a suffix only when 第六面 holds more than one item with this 棟番号: 棟番号 2
            ' with two items gives "2-3" for 番号 3, with one item just "2".
            If Me._申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p1) p1.棟番号.Value = 棟番号).Count > 1 Then
                表示名 = String.Format("{0}-{1}", 棟番号, ent.番号)
            End If
            Me.IndexDataGridView.Rows.Add(New Object() {表示名})

        Next

        ' 入力内容を制御
        Me.SetControls(Me.CurrentIndex)

        ' インデックスのボタンの枠線を制御
        Me.SetButtonStyle()

        ' Highlights the entry for row 0, matching the form just shown.
        Me.MenuActiveControl(Me.CurrentIndex)

        ' Lets the input panel take the whole area once the grid is built.
        Me.Controls.Remove(ClearPanel)
        Me.InputFlowLayoutPanel.Dock = DockStyle.Fill

    End Sub

#End Region

#Region "内部処理"

    Protected Overrides Sub SetControls(ByVal index As Integer)

        ' Clearing first keeps exactly one form here, which SaveCurrentFormValues reads as
        ' Controls(0).
        Me.InputFlowLayoutPanel.Controls.Clear()

        Dim ent As Entity.確認申請書_建築物_建築物独立部分概要 = GetRowIndexEntity(index)

        Dim 入力フォーム = New 入力フォーム_建築物独立部分概要()
        入力フォーム.申請書_確認申請書_建築物 = Me.申請書_確認申請書_建築物

        ' With no matching row or entity the new form is left blank.
        If Not ent Is Nothing Then
            入力フォーム.SetValues(ent)

        End If

        Me.InputFlowLayoutPanel.Controls.Add(入力フォーム)

    End Sub

    Protected Overrides Sub IndexDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            ' Must run before CurrentIndex changes, because SetControls discards the current form
            ' and its unsaved input.
            Me.SaveCurrentFormValues()
            Me.CurrentIndex = e.RowIndex

            Me.SetControls(Me.CurrentIndex)
            Me.SetButtonStyle()

            Me.MenuActiveControl(Me.CurrentIndex)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Protected Overrides Sub SaveCurrentFormValues()

        ' Assumes SetControls has already placed the form here.
        Dim 入力項目 As 入力フォーム_建築物独立部分概要 = Me.InputFlowLayoutPanel.Controls(0)
        Dim values As Entity.確認申請書_建築物_建築物独立部分概要 = 入力項目.GetValues()
        ' Matches on both numbers; values must carry both 棟番号 and 番号, since their .Value is read.
        Dim 既存データ = Me._entityList.Find(Function(p)
                                                  If p.棟番号.HasValue Then
                                                      If p.棟番号.Value = values.棟番号.Value Then
                                                          If p.番号.HasValue Then
                                                              Return p.番号.Value = values.番号.Value
                                                          End If
                                                      End If
                                                  End If
                                                  Return False
                                              End Function)

        If 既存データ IsNot Nothing Then
            Me._entityList.Remove(既存データ)
        End If

        ' The edited entity replaces any previous one with the same numbers and goes to the end;
        ' GetValues restores the order.
        Me._entityList.Add(values)

    End Sub

    Protected Overrides Sub SetButtonStyle()
        For Each r As DataGridViewRow In Me.IndexDataGridView.Rows

            Dim cell As DataGridViewCell = r.Cells(Me.IndexButtonColumn.Name)
            Dim dbEntity As Entity.確認申請書_建築物_建築物独立部分概要 = GetRowIndexEntity(r.Index)
            ' Rows whose entity exists and is not empty are shown in bold.
            If Not dbEntity Is Nothing AndAlso Not dbEntity.IsEmpty Then
                cell.Style.Font = New System.Drawing.Font(Me.IndexDataGridView.Font, FontStyle.Bold)
            Else
                cell.Style.Font = New System.Drawing.Font(Me.IndexDataGridView.Font, FontStyle.Regular)
            End If

            If r.Index = Me.CurrentIndex Then
                cell.Selected = True
            End If
        Next
    End Sub

    Private Function GetRowIndexEntity(ByVal index As Integer) As Entity.確認申請書_建築物_建築物独立部分概要

        ' An index past the last row, such as 0 with an empty grid, yields Nothing.
        If Me.IndexDataGridView.Rows.Count <= index Then Return Nothing

        Dim cellValue = Me.IndexDataGridView(0, index).Value.ToString()
        Dim 棟番号 As Integer
        Dim 番号 As Integer
        ' "2-3" parses to 棟番号 2, 番号 3; a bare "2" means 番号 1, mirroring how Initialize builds the
        ' labels.
        If cellValue.Contains("-") Then
            棟番号 = CommonTools.ValInt(cellValue.Split("-"c)(0))
            番号 = CommonTools.ValInt(cellValue.Split("-"c)(1))
        Else
            棟番号 = CommonTools.ValInt(cellValue)
            番号 = 1
        End If

        Dim rec As Entity.確認申請書_建築物_建築物独立部分概要 = Me._entityList.Find(Function(p)
                                                                                         If p.棟番号.HasValue Then
                                                                                             If p.棟番号.Value = 棟番号 Then
                                                                                                 If p.番号.HasValue Then
                                                                                                     Return p.番号.Value = 番号
                                                                                                 End If
                                                                                             End If
                                                                                         End If
                                                                                         Return False
                                                                                     End Function)


        Return rec
    End Function

    Public Function GetCurrentEntity() As CALMETRO.Entity.確認申請書_建築物_建築物独立部分概要
        Return Me.GetRowIndexEntity(Me.CurrentIndex)
    End Function

#End Region

End Class

''' <summary> 
''' 入力フォーム_他の建築物独立部分概要_Base
''' </summary> 
Public Class 入力フォーム_他の建築物独立部分概要_Base
    Inherits RequestInputIndexControl(Of Entity.確認申請書_建築物_建築物独立部分概要)

End Class
