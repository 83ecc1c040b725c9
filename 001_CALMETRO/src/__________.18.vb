Imports System.Xml.XPath

''' <summary>
''' A user control that edits one floor's entry of a building's per-floor overview. SetValues fills
''' the controls and the ten-row floor-area grid from an entity. GetValues builds a new entity back
''' from them. The key fields 番号, 棟番号 and 階種別 travel from SetValues to GetValues unchanged and also
''' identify this floor inside 建築物の階別概要リスト when copying.
''' </summary>
Public Class 入力フォーム_階概要

#Region "メンバー"
    ''' <summary>
    ''' Set only by SetValues, and only when the incoming entity has a 番号. Together with 棟番号 and 階種別
    ''' it is the key the copy handler uses to find this floor's stored entry.
    ''' </summary>
    Public Property 番号 As Integer?
    Public Property 棟番号 As Integer?
    Public Property 階種別 As String = String.Empty
    ''' <summary>
    ''' 登録されている建築物の階別概要リスト
    ''' </summary>
    Public Property 建築物の階別概要リスト As List(Of Entity.確認申請書_建築物_建築物の階別概要)

    ''' <summary>
    ''' Invoked by the apply button just before the parent form closes, so whatever the host assigns
    ''' here runs while the form is still open.
    ''' </summary>
    Public Event_適用 As System.Action
#End Region

#Region "表示"

    Private _申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

    ''' <summary>
    ''' Assigning this also decides whether the change-summary label, text box and explanation are
    ''' shown.
    ''' </summary>
    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
        Get
            Return Me._申請書_確認申請書_建築物
        End Get
        Set(ByVal value As Entity.申請書_確認申請書_建築物)
            ' Visible only when 基本情報 exists and the application type is the plan-change
            ' application; a null building, null 基本情報 or any other type hides all three.
            Me._申請書_確認申請書_建築物 = value

            '「変更概要」の表示制御
            If Me._申請書_確認申請書_建築物 IsNot Nothing AndAlso
               Me._申請書_確認申請書_建築物.基本情報 IsNot Nothing AndAlso
               Me._申請書_確認申請書_建築物.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                Me.Label_変更概要.Visible = True
                Me.TextBox_変更概要.Visible = True
                Me.Label_変更概要_説明.Visible = True
            Else
                Me.Label_変更概要.Visible = False
                Me.TextBox_変更概要.Visible = False
                Me.Label_変更概要_説明.Visible = False
            End If
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' The grid always has exactly ten rows; GetValues and SetValues index rows 0 to 9
        ' directly, so the count must not change.
        Me.DataGridView_用途別床面積.Rows.Add(10) '10行作成
        For i As Integer = 0 To 9
            Dim 番号 = String.Empty
            ' Only the first six rows get a row label (ｲ. to ﾍ.); rows 6 to 9 are left with an
            ' empty label.
            Select Case i
                Case 0
                    番号 = "ｲ."
                Case 1
                    番号 = "ﾛ."
                Case 2
                    番号 = "ﾊ."
                Case 3
                    番号 = "ﾆ."
                Case 4
                    番号 = "ﾎ."
                Case 5
                    番号 = "ﾍ."
            End Select
            Me.DataGridView_用途別床面積.Rows(i).Cells("Column_番号").Value = 番号
        Next

        'フォーカス色の無効化
        Me.DataGridView_用途別床面積.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
        ' Selection foreground is set to the normal foreground, so a selected cell differs from
        ' others only by the configured selection background.
        Me.DataGridView_用途別床面積.DefaultCellStyle.SelectionForeColor = Me.DataGridView_用途別床面積.DefaultCellStyle.ForeColor
    End Sub

#End Region

#Region "データ取得・設定"

#Region "データ取得"

    ''' <summary>
    ''' 画面からデータを取得します
    ''' </summary>
    Public Overrides Function GetValues() As Entity.確認申請書_建築物_建築物の階別概要

        ' A new entity is built on every call, so callers never receive an object shared with the
        ' form's state.
        Dim rtn = New Entity.確認申請書_建築物_建築物の階別概要
        With rtn
            .番号 = Me.番号
            .棟番号 = Me.棟番号
            .階種別 = Me.階種別

            ' The floor name comes from the read-only label filled by SetValues, not from an
            ' editable field.
            .階 = Me.Label_階_表示.Text
            .柱の小径 = Me.TextBox_柱の小径.DecimalValue
            .横架材間の垂直距離 = Me.TextBox_横架材間の垂直距離.DecimalValue
            .階の高さ = Me.TextBox_階の高さ.DecimalValue
            .居室の天井の高さ = Me.TextBox_居室の天井の高さ.DecimalValue

            '建築基準法施工令第39条第3項に規定する特定天井 項目No.25
            If Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.Checked = True Then
                .建築基準法施行令第39条第3項に規定する特定天井 = True
            ElseIf Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.Checked = True Then
                .建築基準法施行令第39条第3項に規定する特定天井 = False
            End If
            .その他必要な事項 = Me.TextBox_その他必要な事項.Text


            .備考.備考 = Me.TextBox_備考.Text
            .備考.変更概要 = Me.TextBox_変更概要.Text

            For i As Integer = 0 To 9
                Dim row = Me.DataGridView_用途別床面積.Rows(i)

                ' Empty cells become empty strings, and the floor area stays Nothing unless the
                ' cell holds non-empty text, which ValDecimal then converts.
                Dim 用途の区分 As String = If(row.Cells("Column_用途の区分").Value IsNot Nothing, row.Cells("Column_用途の区分").Value.ToString(), String.Empty)
                Dim 具体的な用途の名称 As String = If(row.Cells("Column_用途の名称").Value IsNot Nothing, row.Cells("Column_用途の名称").Value.ToString(), String.Empty)
                Dim 床面積 = New Decimal?
                If row.Cells("Column_床面積").Value IsNot Nothing AndAlso Not String.IsNullOrEmpty(row.Cells("Column_床面積").Value.ToString()) Then
                    床面積 = CommonTools.ValDecimal(row.Cells("Column_床面積").Value)
                End If

                ' Row index i maps to the property suffix i + 1, e.g. row 0 goes to 用途の区分1 and row
                ' 9 to 床面積10.
                Select Case i
                    Case 0 : .用途別床面積.用途の区分1 = 用途の区分 : .用途別床面積.具体的な用途の名称1 = 具体的な用途の名称 : .用途別床面積.床面積1 = 床面積
                    Case 1 : .用途別床面積.用途の区分2 = 用途の区分 : .用途別床面積.具体的な用途の名称2 = 具体的な用途の名称 : .用途別床面積.床面積2 = 床面積
                    Case 2 : .用途別床面積.用途の区分3 = 用途の区分 : .用途別床面積.具体的な用途の名称3 = 具体的な用途の名称 : .用途別床面積.床面積3 = 床面積
                    Case 3 : .用途別床面積.用途の区分4 = 用途の区分 : .用途別床面積.具体的な用途の名称4 = 具体的な用途の名称 : .用途別床面積.床面積4 = 床面積
                    Case 4 : .用途別床面積.用途の区分5 = 用途の区分 : .用途別床面積.具体的な用途の名称5 = 具体的な用途の名称 : .用途別床面積.床面積5 = 床面積
                    Case 5 : .用途別床面積.用途の区分6 = 用途の区分 : .用途別床面積.具体的な用途の名称6 = 具体的な用途の名称 : .用途別床面積.床面積6 = 床面積
                    Case 6 : .用途別床面積.用途の区分7 = 用途の区分 : .用途別床面積.具体的な用途の名称7 = 具体的な用途の名称 : .用途別床面積.床面積7 = 床面積
                    Case 7 : .用途別床面積.用途の区分8 = 用途の区分 : .用途別床面積.具体的な用途の名称8 = 具体的な用途の名称 : .用途別床面積.床面積8 = 床面積
                    Case 8 : .用途別床面積.用途の区分9 = 用途の区分 : .用途別床面積.具体的な用途の名称9 = 具体的な用途の名称 : .用途別床面積.床面積9 = 床面積
                    Case 9 : .用途別床面積.用途の区分10 = 用途の区分 : .用途別床面積.具体的な用途の名称10 = 具体的な用途の名称 : .用途別床面積.床面積10 = 床面積
                End Select
            Next

        End With
        Return rtn
    End Function

#End Region

#Region "データ設定"

    ''' <summary>
    ''' 渡されたデータをフォームに設定します
    ''' </summary>
    Public Overrides Sub SetValues(ByVal entity As Entity.確認申請書_建築物_建築物の階別概要)
        With entity

            ' An entity without 番号 leaves the form untouched. When 番号 is set, 棟番号 must also have a
            ' value, since its .Value is read for the label.
            If .番号.HasValue Then
                Me.番号 = .番号
                Me.棟番号 = .棟番号
                Me.階種別 = .階種別
                Me.Label_番号_表示.Text = .棟番号.Value.ToString()
                Me.Label_階_表示.Text = .階
                Me.TextBox_柱の小径.DecimalValue = .柱の小径
                Me.TextBox_横架材間の垂直距離.DecimalValue = .横架材間の垂直距離
                Me.TextBox_階の高さ.DecimalValue = .階の高さ
                Me.TextBox_居室の天井の高さ.DecimalValue = .居室の天井の高さ

                '建築基準法施工令第39条第3項に規定する特定天井 項目No.25
                If .建築基準法施行令第39条第3項に規定する特定天井 Then
                    Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.Checked = True
                ElseIf (Not .建築基準法施行令第39条第3項に規定する特定天井) Then
                    Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.Checked = True
                End If
                Me.TextBox_その他必要な事項.Text = .その他必要な事項

                Me.TextBox_備考.Text = .備考.備考
                Me.TextBox_変更概要.Text = .備考.変更概要


                For i As Integer = 0 To 9
                    Dim row = Me.DataGridView_用途別床面積.Rows(i)
                    Select Case i
                        Case 0
                            ' The category is written before the name. Setting the category fires
                            ' CellValueChanged, which fills the name from the selection-list XML,
                            ' and the next line then overwrites it with the stored name. Reversing
                            ' the order would lose the stored name.
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分1
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称1
                            ' A null area stays null. A stored value, e.g. 12.5, fires
                            ' CellValueChanged and is rewritten as the string "12.50".
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積1, DirectCast(Nothing, Decimal?))
                        Case 1
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分2
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称2
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積2, DirectCast(Nothing, Decimal?))
                        Case 2
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分3
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称3
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積3, DirectCast(Nothing, Decimal?))
                        Case 3
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分4
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称4
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積4, DirectCast(Nothing, Decimal?))
                        Case 4
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分5
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称5
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積5, DirectCast(Nothing, Decimal?))
                        Case 5
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分6
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称6
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積6, DirectCast(Nothing, Decimal?))
                        Case 6
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分7
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称7
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積7, DirectCast(Nothing, Decimal?))
                        Case 7
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分8
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称8
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積8, DirectCast(Nothing, Decimal?))
                        Case 8
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分9
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称9
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積9, DirectCast(Nothing, Decimal?))
                        Case 9
                            row.Cells("Column_用途の区分").Value = .用途別床面積.用途の区分10
                            row.Cells("Column_用途の名称").Value = .用途別床面積.具体的な用途の名称10
                            row.Cells("Column_床面積").Value = If(.用途別床面積.床面積10, DirectCast(Nothing, Decimal?))
                    End Select
                Next
            End If
        End With
    End Sub

#End Region

#End Region

#Region "イベント"

#Region "共通イベント"

    ''' <summary>
    ''' 階情報をコピーボタン押下
    ''' </summary>
    Private Sub Button_階コピー_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_階コピー.Click
        ' Replaces this floor's stored entry with the current screen values before the copy dialog
        ' sees the list. If no entry matches the key, Remove(Nothing) changes nothing and the list
        ' simply gains the new entry.
        Try
            Dim 現在の階概要 = New Entity.確認申請書_建築物_建築物の階別概要()
            現在の階概要 = Me.GetValues()

            '現在の階概要を削除し、編集した現在の階概要を追加
            Dim 現在の階概要め As Entity.確認申請書_建築物_建築物の階別概要 = (From db In 建築物の階別概要リスト
                                                                     Where
                                                                         ' Reads .Value on each stored entry's 番号 and 棟番号, so
                                                                         ' every entry in the list must have both set.
                                                                         db.番号.Value = 番号 AndAlso db.棟番号.Value = 棟番号 AndAlso db.階種別 = 階種別
                                                                     Select db).FirstOrDefault()
            建築物の階別概要リスト.Add(現在の階概要)
            建築物の階別概要リスト.Remove(現在の階概要め)

            建築物の階別概要リスト = (From A In 建築物の階別概要リスト Order By A.棟番号, A.階種別, A.番号).ToList()

            '階情報をコピーダイアログ 表示
            Dim dialog = New CALMETRO.階情報をコピーダイアログ(棟番号, 建築物の階別概要リスト, Me.申請書_確認申請書_建築物)
            ' Only an OK result pushes data back. Cancel leaves the other floors untouched, though
            ' the list already holds the replaced entry.
            If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

                '親まで戻り、子(入力フォーム_他の階概要)を取得する
                '　フォームの為のGetControl関数は、区分項目が動的に変わる場合等もあるため、不採用とする。
                Dim 親 As Windows.Forms.Control = Me.Parent
                ' This control must be hosted somewhere inside an 入力フォーム_他の階概要. Otherwise the walk
                ' reaches Nothing and the resulting exception is reported through OnError.
                Do Until TypeOf 親 Is 入力フォーム_他の階概要
                    親 = 親.Parent
                Loop

                '上記で取得したフォームのメンバーにデータを設定する
                Dim 設定するデータリスト = From db In 建築物の階別概要リスト Where db.棟番号.Value = 棟番号 Select db
                ' Hands over only the floors of this control's building; the query is evaluated
                ' when ReSettingValues enumerates it.
                CType(親, 入力フォーム_他の階概要).ReSettingValues(設定するデータリスト)

            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 適用ボタン押下
    ''' </summary>
    Private Sub Button_適用_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_適用.Click
        Try
            ' The host's handler runs first, so it can still read values from this form before the
            ' parent form closes.
            Me.Event_適用.Invoke()
            Me.ParentForm.Close()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタン押下
    ''' </summary>
    Private Sub Button_閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_閉じる.Click
        Try
            Me.ParentForm.Close()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "タイトル付きコントロール個別のイベント"

    Private Sub DataGridView_用途別床面積_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView_用途別床面積.CellValueChanged
        Try

            ' Header-row notifications (index -1) are ignored.
            If e.RowIndex < 0 Then Exit Sub

            '変更がされたRowを取得
            Dim row As DataGridViewRow = Me.DataGridView_用途別床面積.Rows(e.RowIndex)
            If Me.DataGridView_用途別床面積.Columns(e.ColumnIndex).Name = "Column_床面積" Then

                '床面積 = 数値をフォーマット
                Dim cellValue As Object = row.Cells(e.ColumnIndex).Value
                If cellValue IsNot Nothing Then
                    Dim formatted As Decimal
                    If Decimal.TryParse(cellValue.ToString(), formatted) Then
                        ' Normalises to two decimals, e.g. "3.5" becomes "3.50". The reassignment
                        ' fires this handler again, and that second pass finds the string already
                        ' equal, which stops the recursion.
                        If Not formatted.ToString("0.00").Equals(cellValue) Then row.Cells(e.ColumnIndex).Value = formatted.ToString("0.00")

                    Else
                        ' Text that is not a number is cleared instead of kept.
                        row.Cells(e.ColumnIndex).Value = String.Empty
                    End If
                End If

            ElseIf Me.DataGridView_用途別床面積.Columns(e.ColumnIndex).Name = "Column_用途の区分" Then

                ' Choosing a category by typing or by the dialog replaces the name with the
                ' selection-list name for that ID.
                Dim value As String = Me.Get_用途の名称(row.Cells("Column_用途の区分").Value)
                row.Cells("Column_用途の名称").Value = value

            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the selection-list XML from disk on every call and returns the text of the Item whose
    ''' ID attribute equals the category. It returns an empty string for a null category, a missing
    ''' file or no match.
    ''' </summary>
    Private Function Get_用途の名称(ByVal 用途の区分 As Object) As String
        If 用途の区分 Is Nothing Then Return String.Empty
        Dim xmlPath As String = AppSettings.GetFilePath_選択リスト()
        If System.IO.File.Exists(xmlPath) = False Then Return String.Empty
        Dim doc As XDocument = XDocument.Load(xmlPath)
        Dim key As String = 用途の区分.ToString()
        Dim e As XElement = doc.XPathSelectElements("選択リスト/建築物_用途区分_名称/Item").FirstOrDefault(Function(item) item.Attribute("ID") IsNot Nothing AndAlso item.Attribute("ID").Value = key)
        If e IsNot Nothing Then
            ' Names are capped at 100 characters, e.g. a 130-character name returns its first 100;
            ' the dialog path applies the same cap.
            If e.Value.Length > 100 Then
                Return e.Value.Substring(0, 100)
            Else
                Return e.Value
            End If
        Else
            Return String.Empty
        End If
    End Function

    Private Sub DataGridView_用途別床面積_Leave(sender As Object, e As EventArgs) Handles DataGridView_用途別床面積.Leave
        ' Clearing the current cell ends any edit in progress when focus moves away, so the typed
        ' value reaches the cell before it is read.
        Me.DataGridView_用途別床面積.CurrentCell = Nothing
    End Sub

    ''' <summary>
    ''' Lets a caller push a pending, uncommitted cell edit into the cell value so that GetValues
    ''' sees it.
    ''' </summary>
    Public Sub DatagridCommit()
        If Me.DataGridView_用途別床面積.IsCurrentCellDirty Then
            Me.DataGridView_用途別床面積.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub DataGridView_用途別床面積_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView_用途別床面積.CellContentClick
        Try

            ' Reacts only to clicks on the category-selection button column of a data row.
            If e.RowIndex >= 0 AndAlso Me.DataGridView_用途別床面積.Columns(e.ColumnIndex) Is Me.Column_区分選択 Then
                Dim frm = New CALMETRO.用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
                frm.ShowDialog(Me)
                ' On cancel the row is left unchanged; the dialog is disposed on both paths.
                If Not frm.IsCancel Then
                    Dim selected = frm.Selected
                    ' Setting the key fires CellValueChanged, which looks the name up in the XML.
                    ' The next line then overwrites it with the dialog's own value, truncated to
                    ' 100 characters.
                    Me.DataGridView_用途別床面積.Rows(e.RowIndex).Cells(Me.Column_用途の区分.Name).Value = selected.Key
                    Me.DataGridView_用途別床面積.Rows(e.RowIndex).Cells(Me.Column_用途の名称.Name).Value = If(selected.Value.Length > 100, selected.Value.Substring(0, 100), selected.Value)
                End If
                frm.Dispose()
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#End Region

#End Region

End Class
