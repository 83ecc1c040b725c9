''' <summary>
''' Edits the per-building outline entries (第四面) of a building confirmation application. A grid tab
''' lists each building's number, name and state, and an outline tab hosts a sub-form that edits the
''' same list. Names and states move from grid cells into the entities before the copy dialog opens
''' and when the grid tab loses focus, and move back into the cells after rows are rebuilt or the
''' tab is re-entered. Deleting or moving a building also renumbers the 第五面 and 第六面 records by 棟番号,
''' so they stay with their building. Preview passes GetReport to whoever set Event_Preview, and
''' GetReport builds the pages from an XML file path.
''' </summary>
Public Class 申請書作成画面_確認申請書_建築物_第四面

#Region "コンストラクタ"
    ''' <summary>
    ''' Stores the entity and tells the custom grid which named column plays which role. It sizes
    ''' the rows from the counts of all and of non-deleted buildings, then fills each row's cells
    ''' from the entity with the same number. Finally it hands the full count and list to the
    ''' outline sub-form.
    ''' </summary>
    Public Sub New(entity As Entity.申請書_確認申請書_建築物)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        申請書_確認申請書_建築物 = entity

        ' The role registration and the cell lookups further down both rely on these exact column
        ' names.
        DataGridView_棟入力.BuildingNoColumn(DataGridView_棟入力.Columns("棟入力_棟番号"))
        DataGridView_棟入力.BuildingNameColumn(DataGridView_棟入力.Columns("棟入力_棟名"))
        DataGridView_棟入力.ModeColumn(DataGridView_棟入力.Columns("棟入力_状態"))
        DataGridView_棟入力.OutlineColumn(DataGridView_棟入力.Columns("棟入力_概要"))
        DataGridView_棟入力.SortColumn(DataGridView_棟入力.Columns("棟入力_ソート"))

        Dim allCount As Integer = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count
        ' A building counts as existing when its 削除フラグ is Nothing or False; flags {Nothing, False,
        ' True} give allCount 3 and existCount 2.
        Dim existCount = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) Not p.削除フラグ.HasValue OrElse Not p.削除フラグ.Value).Count()
        ' 行の追加と行数に応じた初期値の設定
        DataGridView_棟入力.StoriesChange(existCount, allCount)

        ' Rows are matched to entities by 番号, not by row position, so a row whose number has no
        ' entity keeps the values StoriesChange gave it.
        For Each row As DataGridViewRow In DataGridView_棟入力.Rows
            Dim 番号 = ValInt(row.Cells("棟入力_棟番号").Value)
            Dim entity1 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 番号)
            If entity1 Is Nothing = False Then
                row.Cells("棟入力_棟名").Value = entity1.棟名
                ' A Nothing 削除フラグ becomes "0" here, which matches how existCount treats it as
                ' existing.
                row.Cells("棟入力_状態").Value = If(entity1.削除フラグ, "1", "0")
            End If
        Next row

        DataGridView_棟入力.Focus()
        ' Rows(0) is read without a check, so this relies on StoriesChange having produced at
        ' least one row.
        DataGridView_棟入力.CurrentCell = DataGridView_棟入力.Rows(0).Cells(0)

        入力フォーム_棟概要.IndexCount = allCount
        入力フォーム_棟概要.EndNumber = allCount
        入力フォーム_棟概要.申請書_確認申請書_建築物 = 申請書_確認申請書_建築物
        入力フォーム_棟概要.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第四面)
    End Sub
#End Region

#Region "変数"
    ''' <summary>
    ''' The same object is shared with the outline sub-form and the copy dialog, so edits made in
    ''' either one change this entity directly.
    ''' </summary>
    Property 申請書_確認申請書_建築物() As Entity.申請書_確認申請書_建築物
    ''' <summary>
    ''' Holds the row whose grid button was pressed until the next switch to the outline tab uses
    ''' it.
    ''' </summary>
    Private _CurrentIndex As Integer?
#End Region

#Region "フォームイベント処理"
    Private Sub 申請書作成画面_確認申請書_建築物_第四面_Load(ByVal sender As Object,
                                                             ByVal e As EventArgs) Handles MyBase.Load

        Try
            '棟入力にフォーカスをセット
            Me.ActiveControl = DataGridView_棟入力
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region " 棟コピー"
    ''' <summary>
    ''' First writes pending grid edits into the entities, so the copy dialog sees the current names
    ''' and states. After OK, the rows are rebuilt from the list, which may have grown, and the
    ''' cells are reloaded.
    ''' </summary>
    Private Sub Button_棟コピー_Click(ByVal sender As Object,
                                     ByVal e As EventArgs) Handles Button_棟コピー.Click

        Dim dialog As 棟情報をコピーダイアログ
        Try
            ' CommitEdit pushes a cell that is still being edited into its Value; without it the
            ' loop would read the old value.
            DataGridView_棟入力.CommitEdit(DataGridViewDataErrorContexts.Commit)

            For Each row As DataGridViewRow In DataGridView_棟入力.Rows
                Dim 番号 = ValInt(row.Cells("棟入力_棟番号").Value)
                Dim entity1 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 番号)
                If entity1 Is Nothing = False Then
                    '棟名
                    If row.Cells(棟入力_棟名.Name).Value IsNot Nothing Then
                        entity1.棟名 = row.Cells("棟入力_棟名").Value.ToString
                    Else
                        entity1.棟名 = String.Empty
                    End If

                    '削除フラグ
                    If row.Cells(棟入力_状態.Name).Value IsNot Nothing Then
                        Dim state = row.Cells("棟入力_状態").Value.ToString()
                        ' A state other than "0" or "1" leaves the flag unchanged, and so does an
                        ' empty cell.
                        If state = "0" Then
                            entity1.削除フラグ = False
                        ElseIf state = "1" Then
                            entity1.削除フラグ = True
                        End If
                    End If
                End If
            Next row

            dialog = New 棟情報をコピーダイアログ(申請書_確認申請書_建築物)
            If dialog.ShowDialog() = DialogResult.OK Then

                ' Both counts are recomputed because the dialog may have added buildings.
                Dim allCount = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count
                Dim existCount = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) Not p.削除フラグ.HasValue OrElse Not p.削除フラグ.Value).Count()
                ' 行数の追加と行数に応じた初期値の設定
                DataGridView_棟入力.StoriesChange(existCount, allCount)

                For Each row As DataGridViewRow In DataGridView_棟入力.Rows
                    Dim 番号 = ValInt(row.Cells("棟入力_棟番号").Value)
                    Dim entity1 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 番号)
                    If entity1 Is Nothing = False Then
                        row.Cells("棟入力_棟名").Value = entity1.棟名
                        row.Cells("棟入力_状態").Value = If(entity1.削除フラグ, "1", "0")
                    End If
                Next row

                '棟入力にフォーカスをセット
                DataGridView_棟入力.Focus()
                DataGridView_棟入力.CurrentCell = DataGridView_棟入力.Rows(0).Cells(0)
            End If
            dialog.Dispose()
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "棟削除"
    ''' <summary>
    ''' Deletes the current building. The grid removes its row and may refuse. If it succeeds, the
    ''' 第四面 entry and every 第五面/第六面 record with that number are dropped, and higher numbers are
    ''' lowered by one to close the gap. For example, deleting 2 from 1..4 leaves 1,2,3, where the
    ''' old 3 and 4 became 2 and 3.
    ''' </summary>
    Private Sub Button_棟削除_Click(sender As Object, e As EventArgs) Handles Button_棟削除.Click

        Try

            Dim currentRow = DataGridView_棟入力.CurrentRow
            If currentRow Is Nothing Then
                Exit Sub
            End If

            Dim 番号 = ValInt(currentRow.Cells("棟入力_棟番号").Value)
            ' The entities change only after the grid reports a successful delete, so a refused
            ' delete leaves the data as it was.
            If DataGridView_棟入力.DeleteRows(currentRow.Index) = False Then
                Exit Sub
            End If

            '建築物別概要
            申請書_確認申請書_建築物.確認申請書_建築物.第四面.RemoveAll(Function(p) p.番号 = 番号)
            ' The decrement runs after RemoveAll, so a shifted record can never share a number
            ' with a record of the deleted building.
            For Each item In 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) p.番号 > 番号)
                item.番号 -= 1
            Next item

            '建築物の階別概要
            申請書_確認申請書_建築物.確認申請書_建築物.第五面.RemoveAll(Function(p) p.棟番号 = 番号)
            For Each item In 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(p) p.棟番号 > 番号)
                item.棟番号 -= 1
            Next item

            '建築物独立部分概要
            申請書_確認申請書_建築物.確認申請書_建築物.第六面.RemoveAll(Function(p) p.棟番号 = 番号)
            For Each item In 申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号 > 番号)
                item.棟番号 -= 1
            Next item

            入力フォーム_棟概要.IndexCount = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count
            入力フォーム_棟概要.EndNumber = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count
            入力フォーム_棟概要.Initialize()

            ' When no current cell remains, as after deleting the last row, every button that
            ' needs a selected building is disabled.
            If DataGridView_棟入力.CurrentCell Is Nothing = True Then

                Button_プレビュー.Enabled = False
                Button_棟コピー.Enabled = False
                Button_棟削除.Enabled = False
                Button_棟上移動.Enabled = False
                Button_棟下移動.Enabled = False
            End If

        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "棟上移動処理"
    ''' <summary>
    ''' The grid swaps the rows first, and only if that succeeds are the entity numbers swapped with
    ''' the building above (number − 1).
    ''' </summary>
    Private Sub Button_棟上移動_Click(sender As Object, e As EventArgs) Handles Button_棟上移動.Click

        Try

            Dim currentRow = DataGridView_棟入力.CurrentRow
            If currentRow Is Nothing Then
                Exit Sub
            End If

            Dim 番号 = ValInt(currentRow.Cells("棟入力_棟番号").Value)
            If DataGridView_棟入力.RowsUp(currentRow.Index) = False Then
                Exit Sub
            End If

            棟移動(番号, 番号 - 1)
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "棟下移動処理"
    ''' <summary>
    ''' Same as moving up, but the swap is with number + 1, the building below.
    ''' </summary>
    Private Sub Button_棟下移動_Click(sender As Object, e As EventArgs) Handles Button_棟下移動.Click

        Try

            Dim currentRow = DataGridView_棟入力.CurrentRow
            If currentRow Is Nothing Then
                Exit Sub
            End If

            Dim 番号 = ValInt(currentRow.Cells("棟入力_棟番号").Value)

            If DataGridView_棟入力.RowsDown(currentRow.Index) = False Then
                Exit Sub
            End If

            棟移動(番号, 番号 + 1)

        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "棟移動"

    ''' <summary>
    ''' Swaps two building numbers across 第四面, 第五面 and 第六面. Each side is collected with ToList
    ''' before any reassignment. A lazy query would otherwise pick up records just moved onto the
    ''' target number and send them back. Swapping 2 and 3 therefore moves the floors of 2 to 3 and
    ''' those of 3 to 2.
    ''' </summary>
    Private Sub 棟移動(移動元_棟番号 As Integer, 移動先_棟番号 As Integer)

        '建築物別概要
        Dim 棟 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 移動元_棟番号)
        ' Both lookups must find an entity for the number swap below to proceed.
        Dim 相手棟 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 移動先_棟番号)
        棟.番号 = 移動先_棟番号
        相手棟.番号 = 移動元_棟番号

        '建築物の階別概要
        Dim entities2 As List(Of Entity.確認申請書_建築物_建築物の階別概要) =
            申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(p) p.棟番号 = 移動元_棟番号).ToList()
        Dim entities3 As List(Of Entity.確認申請書_建築物_建築物の階別概要) =
            申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(p) p.棟番号 = 移動先_棟番号).ToList()
        For Each entity1 In entities2
            entity1.棟番号 = 移動先_棟番号
        Next entity1
        For Each entity1 In entities3
            entity1.棟番号 = 移動元_棟番号
        Next entity1


        '建築物独立部分概要
        Dim entities4 As List(Of Entity.確認申請書_建築物_建築物独立部分概要) =
            申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号 = 移動元_棟番号).ToList()
        Dim entities5 As List(Of Entity.確認申請書_建築物_建築物独立部分概要) =
            申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号 = 移動先_棟番号).ToList()
        For Each entity1 In entities4
            entity1.棟番号 = 移動先_棟番号
        Next entity1
        For Each entity1 In entities5
            entity1.棟番号 = 移動元_棟番号
        Next entity1
    End Sub
#End Region

#Region "棟入力項目の処理"
    ''' <summary>
    ''' Records which row's button was pressed and switches tabs; SelectedIndexChanged then opens
    ''' the sub-form at that row.
    ''' </summary>
    Private Sub GridButtonClick(rowIndex As Integer) Handles DataGridView_棟入力.GridButtonClick
        Try
            _CurrentIndex = rowIndex
            TabControl.SelectTab("TabPage_棟概要")
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "棟入力タブのフォーカス喪失時の処理"
    ''' <summary>
    ''' Leaving the grid tab copies names and states into the entities, using the same mapping as
    ''' the copy handler, so the outline sub-form starts from the grid's edits.
    ''' </summary>
    Private Sub TabPage_棟入力_Leave(sender As Object, e As EventArgs) Handles TabPage_棟入力.Leave
        Try
            DataGridView_棟入力.CommitEdit(DataGridViewDataErrorContexts.Commit)

            For Each row As DataGridViewRow In DataGridView_棟入力.Rows
                Dim 番号 = ValInt(row.Cells("棟入力_棟番号").Value)
                Dim entity1 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 番号)
                If entity1 Is Nothing = False Then
                    '棟名
                    If row.Cells(棟入力_棟名.Name).Value IsNot Nothing Then
                        entity1.棟名 = row.Cells("棟入力_棟名").Value.ToString
                    Else
                        entity1.棟名 = String.Empty
                    End If

                    '削除フラグ
                    If row.Cells(棟入力_状態.Name).Value IsNot Nothing Then
                        Dim state = row.Cells("棟入力_状態").Value.ToString()
                        If state = "0" Then
                            entity1.削除フラグ = False
                        ElseIf state = "1" Then
                            entity1.削除フラグ = True
                        End If
                    End If
                End If
            Next row
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "タブ選択変更時の処理"
    ''' <summary>
    ''' On entering the outline tab, the sub-form is reset to the remembered row once, and
    ''' _CurrentIndex is cleared so a later plain switch resets it without an index. On returning to
    ''' the grid tab only the names are reloaded, since the outline tab may have renamed buildings.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            Dim selectedTabName = TabControl.SelectedTab.Name
            If selectedTabName = TabPage_棟概要.Name Then
                'タブ（棟概要）
                If _CurrentIndex Is Nothing = False Then
                    入力フォーム_棟概要.ResetControls(_CurrentIndex.Value)
                    _CurrentIndex = Nothing
                Else
                    入力フォーム_棟概要.ResetControls()
                End If
            ElseIf selectedTabName = TabPage_棟入力.Name Then
                For Each row As DataGridViewRow In DataGridView_棟入力.Rows
                    Dim 番号 = ValInt(row.Cells("棟入力_棟番号").Value)
                    Dim entity1 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 番号)
                    If entity1 Is Nothing = False Then
                        row.Cells("棟入力_棟名").Value = entity1.棟名
                    End If
                Next row
            End If
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "棟概要タブのフォーカス喪失時の処理"
    ''' <summary>
    ''' Replaces the whole 第四面 list with the sub-form's values; the grid reload on the next tab
    ''' switch reads this new list.
    ''' </summary>
    Private Sub TabPage_棟概要_Leave(sender As Object, e As EventArgs) Handles TabPage_棟概要.Leave
        Try
            申請書_確認申請書_建築物.確認申請書_建築物.第四面 = 入力フォーム_棟概要.GetValues()
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "プレビューボタンクリック処理"
    ''' <summary>
    ''' Set by the host form. It receives a function that turns an XML file path into a report, plus
    ''' the output kind.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click

        Try
            '帳票を作成して返すFuncを渡す
            If Not Event_Preview Is Nothing Then
                ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
                Event_Preview.Invoke(AddressOf GetReport,
                                     If(_申請書_確認申請書_建築物.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書,
                                        GlobalConst.申請書出力種別.確認申請書,
                                        GlobalConst.申請書出力種別.計画変更確認申請書))
            End If
        Catch ex As Exception

            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the preview from the XML at filePath. Each building gets one 第4面 report, and a
    ''' separate floor-area sheet is added when it has more than 25 floor entries. Then each
    ''' building gets a 第5面 report of its floor outlines, with runs of merged floors joined into one
    ''' label.
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

#Region "帳票レイアウト編集1"
        Dim report = New GrapeCity.ActiveReports.Document.SectionDocument()
        For i As Integer = 1 To 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count
            Dim report1 As New Reports.確認申請書_建築物_第4面()
            report1.DataSource = (New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第四面/建築物別概要[" & i & "]"))
            report1.Run()
            report.Pages.AddRange(report1.Document.Pages)
            If 申請書_確認申請書_建築物.確認申請書_建築物.第四面(i - 1).床面積.階別.Count > 25 Then
                Dim report2 As New Reports.確認申請書_建築物_別紙_床面積()
                report2.DataSource = (New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第四面/建築物別概要[" & i & "]/床面積/階別/階"))
                report2.Run()
                report.Pages.AddRange(report2.Document.Pages)
            End If
        Next i
#End Region

#Region "帳票レイアウト編集2"
        ' The floor section runs only when 第五面 has records, and it reloads the same file as XML.
        If 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Count > 0 Then
            Dim xe = XElement.Load(filePath)
            For Each x In (From p In xe.Elements("確認申請書_建築物").Elements("第四面").Elements("建築物別概要"))
                Dim xd1 = New XDeclaration("1.0", "utf-8", "yes")
                Dim xd2 = New XDocument(xd1, New XElement("DataSource"))
                Dim x2 = x

                Dim 階別概要群 As New List(Of XElement)
                Dim 親階種別 As String
                For Each obj In xe.Elements("確認申請書_建築物").Elements("第五面").Elements("建築物の階別概要")
                    ' A floor outline belongs to the building when its 棟番号 text equals the
                    ' building's 番号 text.
                    If obj.Elements("棟番号").Value = x2.Elements("番号").Value Then
                        ' Only floors whose matching 階 entry has 統合 "0" start a label; floors with
                        ' "1" are folded into the label of an earlier floor below.
                        If (From p1 In x2.Elements("床面積").Elements("階別").Elements("階")
                            Where p1.Elements("番号").Value = obj.Elements("番号").Value AndAlso
                                  p1.Elements("階種別").Value = obj.Elements("階種別").Value
                            Select p1).FirstOrDefault.Elements("統合").Value = "0" Then

                            ' Floors of the same kind are sorted numerically, so "10" comes after
                            ' "9".
                            Dim res = (From p1 In x2.Elements("床面積").Elements("階別").Elements("階")
                                       Where p1.Elements("階種別").Value = obj.Elements("階種別").Value
                                       Select p1).OrderBy(Function(p1) CommonTools.ValInt(p1.Elements("番号").Value))
                            Dim 親階 = obj.Elements("階").Value
                            For i As Integer = 0 To res.Count - 1
                                ' Going upward from the current floor, each later floor with 統合
                                ' "1" widens the label, and the first one without it ends the run.
                                ' For kind F or P the label reads this floor, then "～", then the
                                ' merged floor's name; for B or M the merged name comes first.
                                If ValInt(res(i).Elements("番号").Value) > ValInt(obj.Elements("番号").Value) Then
                                    If res(i).Elements("統合").Value <> "1" Then
                                        Exit For
                                    End If

                                    親階種別 = obj.Elements("階種別").Value
                                    Select Case 親階種別
                                        Case "B", "M"
                                            親階 = res(i).Elements("階名").Value & "　階　～　" & obj.Elements("階").Value
                                        Case "F", "P"
                                            親階 = obj.Elements("階").Value & "　階　～　" & res(i).Elements("階名").Value

                                    End Select

                                    ' The run stops as soon as the next floor is not merged.
                                    If res(i + 1) IsNot Nothing AndAlso res(i + 1).Elements("統合").Value = "0" OrElse
                                       res(i + 1) Is Nothing Then
                                        Exit For
                                    End If
                                End If
                            Next
                            ' The "階" suffix is added once, whether or not a range was built.
                            obj.Elements("階").Value = 親階 & "　階"
                            階別概要群.Add(obj)
                        End If
                    End If
                Next

                Dim 子階群 As New List(Of XElement)
                ' Floors are grouped by kind in the order M, B, F, P. F and P ascend by number and
                ' M and B descend; the number is the text before any "～" with the kind letter
                ' removed.
                For Each 階種別 In {"M", "B", "F", "P"}
                    ' The query's text ordering is replaced by the numeric OrderBy applied in the
                    ' Select Case below.
                    Dim 階 As IEnumerable(Of XElement) = (From p In 階別概要群
                                                         Where p.Elements("階種別").Value = 階種別
                                                         Order By p.Elements("番号").Value
                                                         Select p)
                    Select Case 階種別
                        Case "P", "F"
                            階 = 階.OrderBy(Function(p) CommonTools.ValInt(p.Elements("番号").Value.Split("～"c)(0).Replace(階種別, String.Empty)))

                        Case Else
                            階 = 階.OrderByDescending(Function(p) CommonTools.ValInt(p.Elements("番号").Value.Split("～"c)(0).Replace(階種別, String.Empty)))
                    End Select

                    For Each obj1 In 階
                        子階群.Add(obj1)
                    Next

                Next
                For Each obj3 In 子階群
                    ' Every floor is appended under the single DataSource root element.
                    xd2.Elements().LastOrDefault.Add(obj3)
                Next

                ' A building with no floor outlines gets no 第5面 pages.
                If xd2.Elements().Elements("建築物の階別概要").Count > 0 Then
                    Dim ax = AppSettings.GetTempPath()
                    ' A GUID file name keeps each building's data file separate; the file is
                    ' deleted after its report has run.
                    ax = System.IO.Path.Combine(ax, Guid.NewGuid().ToString + ".xml")
                    xd2.Save(ax)
                    Dim x_source = New GrapeCity.ActiveReports.Data.XMLDataSource()
                    x_source.FileURL = ax '読み込むXMLファイル名を設定する
                    x_source.RecordsetPattern = "//建築物の階別概要" 'データのオブジェクト名

                    Dim report2 As New CALMETRO.Reports.確認申請書_建築物_第5面()
                    report2.DataSource = x_source

                    report2.Run()
                    report.Pages.AddRange(report2.Document.Pages)
                    System.IO.File.Delete(x_source.FileURL)
                End If

            Next
        End If
#End Region
        Return report
    End Function
#End Region


    ''' <summary>
    ''' Blocks the switch to the outline tab while the list is empty, so the sub-form is never
    ''' opened with no buildings.
    ''' </summary>
    Private Sub TabControl_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles TabControl.Selecting
        If e.TabPage Is TabPage_棟概要 Then
            If 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count = 0 Then
                e.Cancel = True

            End If
        End If
    End Sub
End Class
