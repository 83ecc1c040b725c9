' Lets the user pick, edit and save construction-contractor master records kept in an XML file,
' filtered by the kind of work the caller comes from. On load, the caller kind picks a category
' element, and the grid lists only records flagged 1 in it, or every record when no category
' applies. The save button appends the input form's values as a new record. The overwrite button
' replaces the record selected in the grid, keeping its position and its other category flags. The
' edited record is handed back through BuildingContractor, which is set to Nothing when the dialog
' closes without a save.
Option Explicit On

Imports System.Xml.Linq

Public Class マスタ登録ダイアログ_工事施工者
    Inherits MasterDialog

    Private _MasterData As New Entity.工事施工者
    ''' <summary>
    ''' Caller kind passed to the constructor; it decides button labels, which category is listed
    ''' and which flag a save sets.
    ''' </summary>
    Private Property 区分 As Integer
    Public Property BuildingContractor As Entity.工事施工者
        Get
            Return _MasterData
        End Get
        Set(value As Entity.工事施工者)
            _MasterData = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True only by the save paths just before they close, so FormClosing can tell a save
    ''' from a plain close.
    ''' </summary>
    Private _CloseCause As Boolean = False
    Private _FilePath As String = AppSettings.GetFilePath_マスタデータ_工事施工者()
    ''' <summary>
    ''' Grid row the overwrite acts on; it starts as the first row on load and changes on each cell
    ''' click.
    ''' </summary>
    Private _IndexRow As DataGridViewRow
    ''' <summary>
    ''' Record being overwritten, set in SaveXml before CreateLiteral so that its existing category
    ''' flags can be copied.
    ''' </summary>
    Private _ReplaceTarget As XElement

    ''' <summary>
    ''' Name of the category child element used for filtering and counting; it stays empty for
    ''' caller kinds not listed in Load.
    ''' </summary>
    Private jenre As String = String.Empty

    Public Sub New(masterData As Entity.工事施工者, callFlag As Integer)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.BuildingContractor = masterData
        Me.区分 = callFlag
        ' Selected cells keep the normal text colour and only take the shared selection
        ' background.
        Me.RegisteredDataGridView.DefaultCellStyle.SelectionForeColor = Me.RegisteredDataGridView.DefaultCellStyle.ForeColor
        Me.RegisteredDataGridView.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
    End Sub

    Private Sub MasterRegisterDialog_工事施工者_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' In apply mode the dialog only returns the edited values, so the overwrite button is
            ' hidden and no grid cell starts selected.
            If 区分 = Enum_平行作業の呼び出し元区分.適用 Then
                Me.SaveButton.Text = "適用"
                Me.InscriptionButton.Visible = False
                Me.RegisteredDataGridView.CurrentCell = Nothing
            Else
                Me.SaveButton.Text = "新規保存"
            End If

            Me.入力フォーム_工事施工者.SetValues(Me.BuildingContractor)
            Dim element As XElement = XmlFileLoad()

            Select Case 区分
                Case Enum_平行作業の呼び出し元区分.創建渡
                    jenre = "建築物"
                Case Enum_平行作業の呼び出し元区分.通常_EV_ESC,
                     Enum_平行作業の呼び出し元区分.適用_EV_ESC
                    jenre = "昇降機"
                Case Enum_平行作業の呼び出し元区分.通常_工作物,
                     Enum_平行作業の呼び出し元区分.適用_工作物
                    jenre = "工作物"
            End Select

            Dim gridCnt As Integer = 0
            ' With no category, every record is listed; otherwise only records whose category
            ' child is exactly "1" are listed.
            For Each row In (From db In element.Elements("工事施工者") Where String.IsNullOrEmpty(jenre) OrElse db.Element(jenre).Value = "1" Select db)
                '値が存在するものだけDataGridViewに表示する
                If Not String.IsNullOrEmpty(row.Value) Then
                    With Me.RegisteredDataGridView
                        .Rows.Add()
                        ' The number column counts shown rows from 1; SaveXml relies on this to
                        ' find the record again in the file.
                        .Rows(gridCnt).Cells("番号").Value = gridCnt + 1
                        .Rows(gridCnt).Cells("営業所名").Value = row.<営業所名_営業所名>.Value
                        .Rows(gridCnt).Cells("氏名").Value = row.<氏名>.Value
                    End With
                    gridCnt += 1
                End If
            Next
            Me.ActiveControl = Me.SaveButton

            ' With an empty grid there is nothing to overwrite; otherwise overwrite defaults to
            ' the first listed record.
            If Me.RegisteredDataGridView.Rows.Count = 0 Then
                Me.InscriptionButton.Enabled = False
            Else
                Me._IndexRow = Me.RegisteredDataGridView.Rows(0)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 上書保存ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub InscriptionButton_Click(sender As Object, e As System.EventArgs) Handles InscriptionButton.Click
        Try
            Me.SaveXml(0)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 新規保存ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click
        Try
            Me.SaveXml(1)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CloseButton_Click(sender As Object, e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' DataGridView行選択（フォーカス移動不可）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RegisteredDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RegisteredDataGridView.CellClick
        Try
            ' Clicks on header cells have index -1 and must not change the selected row.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
            Me._IndexRow = Me.RegisteredDataGridView.Rows(e.RowIndex)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 画面を閉じた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub マスタ登録ダイアログ_工事施工者_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing any way other than a save returns Nothing to the caller.
            If Me._CloseCause = False Then Me.BuildingContractor = Nothing
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' XMLに要素を追加して上書き保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveXml(ByVal SaveOrInscript As Integer)

        ' Nothing is saved or returned unless the required name is filled in.
        If Not Me.CheckEssential() Then Exit Sub

        ' Apply mode reads the form into BuildingContractor and closes without writing the file.
        If Me.区分 = Enum_平行作業の呼び出し元区分.適用 Then
            Me.BuildingContractor = Me.入力フォーム_工事施工者.GetValues()
            Me._CloseCause = True
            Me.Close()
            Exit Sub
        End If

        Dim msg As String
        If SaveOrInscript = 0 Then
            ' Confirmation shows the selected row's number, office name and name, in grid column
            ' order.
            msg = "No." & Me._IndexRow.Cells(0).Value.ToString & " " & Me._IndexRow.Cells(1).Value.ToString & " " & Me._IndexRow.Cells(2).Value.ToString & Environment.NewLine & "を上書きします。よろしいですか？"
        Else
            msg = "新しいマスタとして保存します。" & Environment.NewLine & "よろしいですか？"
        End If

        If MessageBox.Show(msg,
                           "マスタ登録",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            ' Answering No leaves both the file and the dialog unchanged.
            Exit Sub
        End If
        Dim element As XElement = XmlFileLoad()
        If SaveOrInscript = 0 Then
            Dim IndexCount As Integer = 0
            Dim MasterListCount As Integer = 0
            Dim replaceIndex As Integer = 0
            ' Maps the displayed number back to a record position by counting, in file order,
            ' records flagged 1 in the current category. For example, flags 1,0,1 and number 2
            ' give IndexCount 1,1,2, so replaceIndex is 3 and the third record is replaced.
            Dim index As Integer = CommonTools.ValInt(Me._IndexRow.Cells(0).Value)
            For Each master In element.Elements()
                If master.Descendants(jenre).Value = "1" Then
                    IndexCount += 1
                End If
                MasterListCount += 1
                If index = IndexCount Then
                    replaceIndex = MasterListCount
                    Exit For
                End If
            Next
            Me._ReplaceTarget = element.Elements("工事施工者")(replaceIndex - 1)
            ' The new record is inserted after the old one before the old one is removed, so it
            ' takes the old record's position in the file.
            element.Elements("工事施工者")(replaceIndex - 1).AddAfterSelf(
            CreateLiteral(SaveOrInscript))
            element.Elements("工事施工者")(replaceIndex - 1).Remove()
        Else
            ' A file holding a single record with every field empty loses that record, so the new
            ' record does not sit beside it.
            If element.Elements("工事施工者").Count = 1 AndAlso IsEmpty(element.Elements("工事施工者").FirstOrDefault) Then
                element.Elements("工事施工者")(0).Remove()
            End If
            element.Add(CreateLiteral(SaveOrInscript))
        End If
        ' The whole document is written back to the same file that was loaded.
        element.Save(Me._FilePath)
        Me._CloseCause = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' XmlファイルをLoad
    ''' </summary>
    ''' <returns>XElement</returns>
    ''' <remarks></remarks>
    Private Function XmlFileLoad() As XElement
        Return XElement.Load(Me._FilePath)
    End Function

    ''' <summary>
    ''' 要素作成
    ''' </summary>
    ''' <param name="SaveOrInscript"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateLiteral(ByVal SaveOrInscript As Integer) As XElement
        Dim build As Integer = 0
        Dim elevator As Integer = 0
        Dim factory As Integer = 0

        ' On overwrite, the existing category flags are taken from the selected record in the
        ' file. On a new save, every flag starts at 0.
        If SaveOrInscript = 0 Then
            build = If(Me._ReplaceTarget.<建築物>.Value = "1", 1, 0)
            elevator = If(Me._ReplaceTarget.<昇降機>.Value = "1", 1, 0)
            factory = If(Me._ReplaceTarget.<工作物>.Value = "1", 1, 0)
        End If

        ' The caller's category is then forced to 1. For example, overwriting a record flagged
        ' 建築物=1 from an elevator caller gives build 1 and elevator 1.
        Select Case 区分
            Case Enum_平行作業の呼び出し元区分.創建渡
                build = 1
            Case Enum_平行作業の呼び出し元区分.通常_EV_ESC,
                Enum_平行作業の呼び出し元区分.適用_EV_ESC
                elevator = 1
            Case Enum_平行作業の呼び出し元区分.通常_工作物,
                Enum_平行作業の呼び出し元区分.適用_工作物
                factory = 1
        End Select

        ' All text fields are taken from the input form's controls as they currently stand, not
        ' from BuildingContractor.
        Dim Literal As XElement = _
            <工事施工者>
                <建築物><%= build %></建築物>
                <昇降機><%= elevator %></昇降機>
                <工作物><%= factory %></工作物>
                <氏名><%= Me.入力フォーム_工事施工者.TextBox_氏名.Text %></氏名>
                <営業所名_建設業許可><%= Me.入力フォーム_工事施工者.ComboBox_営業所名_建設業許可.Text %></営業所名_建設業許可>
                <営業所名_登録番号><%= Me.入力フォーム_工事施工者.TextBox_営業所名_登録番号.Text %></営業所名_登録番号>
                <営業所名_営業所名><%= Me.入力フォーム_工事施工者.TextBox_営業所名.Text %></営業所名_営業所名>
                <郵便番号><%= Me.入力フォーム_工事施工者.TextBox_郵便番号.Text %></郵便番号>
                <所在地_都道府県><%= Me.入力フォーム_工事施工者.ComboBox_所在地_都道府県.Text %></所在地_都道府県>
                <所在地_市区郡><%= Me.入力フォーム_工事施工者.TextBox_所在地_市区郡.Text %></所在地_市区郡>
                <所在地_区町村><%= Me.入力フォーム_工事施工者.TextBox_所在地_区町村.Text %></所在地_区町村>
                <所在地_番地><%= Me.入力フォーム_工事施工者.TextBox_所在地_番地.Text %></所在地_番地>
                <電話番号><%= Me.入力フォーム_工事施工者.TextBox_電話番号.Text %></電話番号>
            </工事施工者>
        Return Literal
    End Function


    ''' <summary>
    ''' 要素が空であるか判断する
    ''' </summary>
    ''' <param name="element"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsEmpty(element As XElement) As Boolean
        With element
            ' True only when all thirteen fields are empty; in VB an absent child gives Nothing,
            ' which also compares equal to String.Empty.
            Return .<建築物>.Value = String.Empty AndAlso
                .<昇降機>.Value = String.Empty AndAlso
                .<工作物>.Value = String.Empty AndAlso
                .<氏名>.Value = String.Empty AndAlso
                .<営業所名_建設業許可>.Value = String.Empty AndAlso
                .<営業所名_登録番号>.Value = String.Empty AndAlso
                .<営業所名_営業所名>.Value = String.Empty AndAlso
                .<郵便番号>.Value = String.Empty AndAlso
                .<所在地_都道府県>.Value = String.Empty AndAlso
                .<所在地_市区郡>.Value = String.Empty AndAlso
                .<所在地_区町村>.Value = String.Empty AndAlso
                .<所在地_番地>.Value = String.Empty AndAlso
                .<電話番号>.Value = String.Empty
        End With
    End Function

    ''' <summary>
    ''' 必須項目をチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckEssential() As Boolean
        Dim msgClass As New Messages
        ' Only the name is checked; on failure a warning is shown and focus moves to the name box.
        If String.IsNullOrEmpty(Me.入力フォーム_工事施工者.TextBox_氏名.Text) Then
            MessageBox.Show(String.Format("{0}は必須入力です。", "氏名"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.ActiveControl = Me.入力フォーム_工事施工者.TextBox_氏名
            Return False
        End If
        Return True
    End Function
End Class
