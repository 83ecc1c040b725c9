' Edits one 代理者等 entry and either hands it back to the caller or writes it into an XML master
' file. The constructor stores the entity and a category flag. Load fills the input form and lists
' the stored entries whose category child is "1", and CellClick picks the grid row that an
' overwrite replaces. SaveXml validates and reads the input form, then either closes at once (flag
' 0) or asks for confirmation, rebuilds the entry through CreateLiteral and saves the file.
' FormClosing clears BuildingAgent unless a save path set _CloseCause first, so a caller gets
' Nothing when the dialog is cancelled.
Option Strict On

Imports CALMETRO.Entity

Public Class マスタ登録ダイアログ_代理者_設計者_工事監理者

    ''' <summary>
    ''' Holds the entity passed in and, after a save, the values read back from the input form; it
    ''' is set to Nothing on any close that a save did not cause.
    ''' </summary>
    Private _MasterData As New CALMETRO.Entity.代理者_設計者_工事監理者
    ''' <summary>
    ''' Category flag from the caller: 0 means apply-only mode with no file write, while 1 to 5
    ''' choose which category child (建築物, 昇降機 or 工作物) filters the grid and is set to 1 on save.
    ''' </summary>
    Private Property 区分 As Integer = 0
    ''' <summary>
    ''' Set True only just before the save paths call Close, so FormClosing can tell a save from a
    ''' cancel.
    ''' </summary>
    Private _CloseCause As Boolean = False
    Private _FilePath As String = AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者
    ''' <summary>
    ''' Grid row whose 番号 cell picks the entry an overwrite replaces; it starts at the first row
    ''' after Load and then follows CellClick.
    ''' </summary>
    Private _IndexRow As DataGridViewRow
    ''' <summary>
    ''' Child element name that matches 区分; it stays empty for 0, which lets Load list every entry.
    ''' </summary>
    Private jenre As String = String.Empty
    ''' <summary>
    ''' Entry about to be overwritten, kept so CreateLiteral can carry over its existing category
    ''' flags.
    ''' </summary>
    Private _TargetElement As XElement

    Public Property BuildingAgent As CALMETRO.Entity.代理者_設計者_工事監理者
        Get
            Return _MasterData
        End Get
        Set(value As CALMETRO.Entity.代理者_設計者_工事監理者)
            _MasterData = value
        End Set
    End Property

    Public Sub New(ByVal masterData As CALMETRO.Entity.代理者_設計者_工事監理者, ByVal callFlag As Integer)

        InitializeComponent()

        ' コンストラクタに渡されたパラメータで、データメンバを初期化します
        Me.BuildingAgent = masterData
        Me.区分 = callFlag

        ' データグリッドビューの選択色のカスタマイズ
        Me.RegisteredDataGridView.DefaultCellStyle.SelectionForeColor = Me.RegisteredDataGridView.DefaultCellStyle.ForeColor
        Me.RegisteredDataGridView.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
    End Sub

    Private Sub MasterRegisterDialog_代理者_設計者_工事監理者_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' In mode 0 the dialog only returns the edited entity, so the overwrite button is
            ' hidden and no row is preselected.
            If 区分 = 0 Then
                'Formの遷移してきた角度で　＞　確認申請書・完了検査申請書　または　仮使用申請書・更新許可申請書　の違い変更
                Me.SaveButton.Text = "適用"
                Me.InscriptionButton.Visible = False
                'データグリッドビューの選択状態を解除
                Me.RegisteredDataGridView.CurrentCell = Nothing
            Else
                Me.SaveButton.Text = "新規保存"
            End If

            Me.入力フォーム_代理者_設計者_工事監理者.SetValues(Me.BuildingAgent)

            'データグリッドに登録済みのデータを自動追加
            Dim masterPath = XmlFileLoad()
            Dim x = 区分
            ' Example: 区分 = 5 gives 昇降機, so only entries with <昇降機>1</昇降機> are listed; 0 or any
            ' value not listed leaves jenre empty and every entry is listed.
            Select Case x
                Case 1
                    jenre = "建築物"
                Case 2, 5
                    jenre = "昇降機"
                Case 3, 4
                    jenre = "工作物"
            End Select

            Dim rowNo As Integer = 0
            For Each elm In From db As XElement In masterPath.Elements("代理者等")
                                Where String.IsNullOrEmpty(jenre) OrElse db.Element(jenre).Value = "1"
                                Select db

                ' elm.Value joins the text of all descendants, so an entry whose children are all
                ' blank is skipped and gets no row number.
                If Not (String.IsNullOrEmpty(elm.Value)) Then
                    With RegisteredDataGridView
                        .Rows.Add()
                        ' 番号 is the 1-based position among the listed rows, not the position in
                        ' the file; SaveXml maps it back by counting entries whose category flag
                        ' is 1.
                        .Rows(rowNo).Cells("番号").Value = rowNo + 1
                        .Rows(rowNo).Cells("建築士事務所名").Value = elm.<建築士事務所名_事務所名>.Value
                        .Rows(rowNo).Cells("氏名").Value = elm.<氏名>.Value
                        rowNo += 1
                    End With

                End If
            Next

            'キャンセルボタンでカーソルが入っていないとESCキーが効かない問題の対処
            'ＯＫボタンをアクティブにしておく
            Me.ActiveControl = Me.SaveButton

            ' With no rows the overwrite button is disabled, since there is no row for _IndexRow
            ' to point at.
            If Me.RegisteredDataGridView.Rows.Count = 0 Then
                '行が存在しない場合上書保存ボタンを無効に
                Me.InscriptionButton.Enabled = False
            Else
                Me._IndexRow = Me.RegisteredDataGridView.Rows(0)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub InscriptionButton_Click(sender As Object, e As EventArgs) Handles InscriptionButton.Click
        Try
            '上書保存ボタン
            SaveXml(0)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            '新規保存ボタン
            SaveXml(1)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Try
            '閉じるボタン
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub RegisteredDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RegisteredDataGridView.CellClick
        Try
            ' ヘッダーのセルは処理無視
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Return
            End If

            ' Clicking any cell of a row makes that row the overwrite target named in the
            ' confirmation message.
            Me._IndexRow = RegisteredDataGridView.Rows(e.RowIndex)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close, including the save paths, which set _CloseCause beforehand; a close
    ''' through the Close button or the title bar leaves it False and clears BuildingAgent.
    ''' </summary>
    Private Sub マスタ登録ダイアログ_代理者_設計者_工事監理者_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' フォームクローズ時の処理
            If Me._CloseCause = False Then
                ' 保存が終わっていない、保存処理で画面が閉じられるときは登録前のデータに戻す
                Me.BuildingAgent = Nothing
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' SaveOrInscript 0 overwrites the selected entry and 1 appends a new one; a failed check or a
    ''' No answer returns without closing, so the user can keep editing.
    ''' </summary>
    Private Sub SaveXml(SaveOrInscript As Integer)

        If CheckEssential() = False Then
            Exit Sub
        End If

        ' The form is read before the mode check so mode 0 can hand the edited values back; in the
        ' other modes BuildingAgent is replaced here even if the user then answers No.
        Me.BuildingAgent = Me.入力フォーム_代理者_設計者_工事監理者.GetValues()

        'マスタの遷移してきた角度で　＞　確認申請書・完了検査申請書　または　仮使用申請書・更新許可申請書　の違い適用ボタンの処理
        If Me.区分 = 0 Then
            Me._CloseCause = True
            Me.Close()
            Exit Sub
        End If

        Dim message As String
        If SaveOrInscript = 0 Then
            ' The first three cells of the selected row give its number, office name and person
            ' name for the prompt.
            message = "No." & Me._IndexRow.Cells(0).Value.ToString() & " " & Me._IndexRow.Cells(1).Value.ToString() & " " & Me._IndexRow.Cells(2).Value.ToString() & Environment.NewLine & "を上書きします。よろしいですか？"
        Else
            message = "新しいマスタとして保存します。" & Environment.NewLine & "よろしいですか？"
        End If

        If MessageBox.Show(message, "マスタ登録", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' The file is loaded again here rather than reused from Load, so the edit is applied to
        ' its current contents.
        Dim masterPath = XmlFileLoad()

        If SaveOrInscript = 0 Then

            Dim jenreIndex As Integer = 0
            Dim rowIndex As Integer = 0
            Dim targetRow As Integer = 0
            Dim gridViewNo As Integer = CommonTools.ValInt(Me._IndexRow.Cells(0).Value)

            ' Counts entries whose category flag is 1 until the count equals the grid number, and
            ' rowIndex then holds that entry's 1-based position. Example: flags 1, 0, 1 with grid
            ' number 2 give jenreIndex 1, 1, 2 and targetRow 3, which is the third entry.
            For Each elm In masterPath.Elements
                If elm.Descendants(jenre).Value = "1" Then jenreIndex += 1
                rowIndex += 1
                If gridViewNo = jenreIndex Then
                    targetRow = rowIndex
                    Exit For
                End If
            Next
            ' The position is counted over all child elements but is used to index the 代理者等 list,
            ' so the two agree as long as the root holds only 代理者等 children.
            Me._TargetElement = masterPath.Elements("代理者等")(targetRow - 1)
            ' The new entry is inserted right after the old one before the old one is removed, so
            ' index targetRow - 1 still points at the old entry when Remove runs and the
            ' replacement keeps its place in the file.
            masterPath.Elements("代理者等")(targetRow - 1).AddAfterSelf(CreateLiteral(SaveOrInscript))
            masterPath.Elements("代理者等")(targetRow - 1).Remove()
        Else

            '全部消除された後の初登録行かをチェック
            If masterPath.Elements("代理者等").Count() = 1 AndAlso IsEmpty(masterPath.Elements("代理者等").FirstOrDefault()) Then
                '初登録行なら消除
                masterPath.Elements("代理者等")(0).Remove()
            End If
            ' The entry is appended at the end and flagged for the current category, so it is
            ' listed last and gets the highest 番号 in that category on the next load.
            masterPath.Add(CreateLiteral(SaveOrInscript))
        End If

        ' The file is saved before _CloseCause is set and Close is called, so if the write fails
        ' the exception reaches the click handler's OnError while the dialog stays open and
        ' BuildingAgent is kept.
        masterPath.Save(_FilePath)
        Me._CloseCause = True
        Me.Close()

    End Sub

    Private Function XmlFileLoad() As XElement
        Return XElement.Load(_FilePath)
    End Function

    ''' <summary>
    ''' Builds a fresh 代理者等 element. For an overwrite (0) the three category flags start from
    ''' _TargetElement, and then the flag for 区分 is forced to 1. Example: a stored entry with 建築物=1
    ''' and 工作物=1 under 区分 = 2 yields 1,1,1, while a new save under 区分 = 3 yields 0,0,1.
    ''' </summary>
    Private Function CreateLiteral(ByVal SaveOrInscript As Integer) As XElement
        Dim elm As XElement

        Dim iKenchiku As Integer = 0
        Dim iLyori As Integer = 0
        Dim iKosaku As Integer = 0
        If SaveOrInscript = 0 Then
            If Me._TargetElement IsNot Nothing AndAlso Me._TargetElement.Elements("建築物").Value = "1" Then iKenchiku = 1
            If Me._TargetElement IsNot Nothing AndAlso Me._TargetElement.Elements("昇降機").Value = "1" Then iLyori = 1
            If Me._TargetElement IsNot Nothing AndAlso Me._TargetElement.Elements("工作物").Value = "1" Then iKosaku = 1
        End If
        ' A 区分 outside 1 to 5 sets no flag here.
        Select Case Me.区分
            Case 1
                iKenchiku = 1
            Case 2, 5
                iLyori = 1
            Case 3, 4
                iKosaku = 1
        End Select

        ' Field values come straight from the input controls' Text, not from _MasterData. Only the
        ' category flags come from the stored entry and the current category.
        elm = _
<代理者等>
    <建築物><%= iKenchiku %></建築物>
    <昇降機><%= iLyori %></昇降機>
    <工作物><%= iKosaku %></工作物>
    <氏名><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_氏名.Text %></氏名>
    <資格_種別><%= Me.入力フォーム_代理者_設計者_工事監理者.ComboBox_資格_種別.Text %></資格_種別>
    <資格_建設業許可><%= Me.入力フォーム_代理者_設計者_工事監理者.ComboBox_資格_建設業許可.Text %></資格_建設業許可>
    <資格_登録番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_資格_登録番号.Text %></資格_登録番号>
    <建築士事務所名_種別><%= Me.入力フォーム_代理者_設計者_工事監理者.ComboBox_建築士事務所名_種別.Text %></建築士事務所名_種別>
    <建築士事務所名_建設業許可><%= Me.入力フォーム_代理者_設計者_工事監理者.ComboBox_建築士事務所名_建設業許可.Text %></建築士事務所名_建設業許可>
    <建築士事務所名_登録番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_建築士事務所名_登録番号.Text %></建築士事務所名_登録番号>
    <建築士事務所名_事務所名><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_建築士事務所名_事務所名.Text %></建築士事務所名_事務所名>
    <郵便番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_郵便番号.Text %></郵便番号>
    <所在地_都道府県><%= Me.入力フォーム_代理者_設計者_工事監理者.ComboBox_所在地_都道府県.Text %></所在地_都道府県>
    <所在地_市区郡><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_所在地_市区郡.Text %></所在地_市区郡>
    <所在地_区町村><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_所在地_区町村.Text %></所在地_区町村>
    <所在地_番地><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_所在地_番地.Text %></所在地_番地>
    <電話番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_電話番号.Text %></電話番号>
    <ファックス番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_ファックス番号.Text %></ファックス番号>
    <作成又は確認した設計図書><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_作成又は確認した設計図書.Text %></作成又は確認した設計図書>
    <工事と照合する設計図書><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_工事と照合する設計図書.Text %></工事と照合する設計図書>
    <構造設計資格番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_構造設計資格番号.Text %></構造設計資格番号>
    <設備設計資格番号><%= Me.入力フォーム_代理者_設計者_工事監理者.TextBox_設備設計資格番号.Text %></設備設計資格番号>
</代理者等>

        Return elm
    End Function

    ''' <summary>
    ''' True only when all 22 children that CreateLiteral writes are empty. A missing child also
    ''' counts as empty, because the axis Value gives Nothing and VB's = operator treats Nothing as
    ''' equal to String.Empty.
    ''' </summary>
    Private Function IsEmpty(ByVal element As XElement) As Boolean
        With element
            Return .Elements("建築物").Value = String.Empty AndAlso _
                    .Elements("昇降機").Value = String.Empty AndAlso _
                    .Elements("工作物").Value = String.Empty AndAlso _
                    .Elements("氏名").Value = String.Empty AndAlso _
                    .Elements("資格_種別").Value = String.Empty AndAlso _
                    .Elements("資格_建設業許可").Value = String.Empty AndAlso _
                    .Elements("資格_登録番号").Value = String.Empty AndAlso _
                    .Elements("建築士事務所名_種別").Value = String.Empty AndAlso _
                    .Elements("建築士事務所名_建設業許可").Value = String.Empty AndAlso _
                    .Elements("建築士事務所名_登録番号").Value = String.Empty AndAlso _
                    .Elements("建築士事務所名_事務所名").Value = String.Empty AndAlso _
                    .Elements("郵便番号").Value = String.Empty AndAlso _
                    .Elements("所在地_都道府県").Value = String.Empty AndAlso _
                    .Elements("所在地_市区郡").Value = String.Empty AndAlso _
                    .Elements("所在地_区町村").Value = String.Empty AndAlso _
                    .Elements("所在地_番地").Value = String.Empty AndAlso _
                    .Elements("電話番号").Value = String.Empty AndAlso _
                    .Elements("ファックス番号").Value = String.Empty AndAlso _
                    .Elements("作成又は確認した設計図書").Value = String.Empty AndAlso _
                    .Elements("工事と照合する設計図書").Value = String.Empty AndAlso _
                    .Elements("構造設計資格番号").Value = String.Empty AndAlso _
                    .Elements("設備設計資格番号").Value = String.Empty
        End With
    End Function

    ''' <summary>
    ''' 氏名 is the only required field; on failure the method warns, moves focus to that box and
    ''' returns False, so SaveXml stops before it reads the form.
    ''' </summary>
    Private Function CheckEssential() As Boolean

        Dim messages As New Messages()

        If String.IsNullOrEmpty(Me.入力フォーム_代理者_設計者_工事監理者.TextBox_氏名.Text) Then
            MessageBox.Show(String.Format("{0}は必須入力です。", "氏名"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.ActiveControl = Me.入力フォーム_代理者_設計者_工事監理者.TextBox_氏名
            Return False
        End If

        Return True

    End Function

End Class
