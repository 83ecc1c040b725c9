' Lets the user pick or edit a master record for a person consulted on building equipment design,
' backed by an XML master file. The constructor receives the record and a mode flag. Load fills
' the input form from the record and lists registered entries from the file in a grid, filtered by
' that flag. Both buttons go through SaveXml: in mode 0 it only copies the form into the record
' and closes, and otherwise it asks for confirmation, rewrites the XML file and closes.
' FormClosing clears the record unless a save path set the close flag first, so the caller reads
' BuildingSupervisor after closing to tell a result from a cancel.
Imports System.Xml
Imports System.Xml.Linq
Imports System.IO
Imports System.Windows.Forms
Imports System.Windows
Imports System.Environment


Public Class マスタ登録ダイアログ_建築設備の設計に関し意見を聴いた者
    'フィールド変数'
    Private _MasterData As New Entity.建築設備の設計に関し意見を聴いた者
    ''' <summary>
    ''' Mode flag from the constructor. 0 means the dialog only hands back form values without
    ''' writing the file; other values are matched against GlobalConst.区分 to choose which flag
    ''' element filters the grid.
    ''' </summary>
    Private _区分 As Integer = 0
    ''' <summary>
    ''' Set to True only by SaveXml just before it closes the form; FormClosing reads it to decide
    ''' whether _MasterData survives.
    ''' </summary>
    Private _CloseCause As Boolean = False
    ''' <summary>
    ''' Resolved once when the form is constructed; loading and saving both use this same path.
    ''' </summary>
    Private _FilePath As String = AppSettings.GetFilePath_マスタデータ_建築設備の設計に関し意見を聴いた者()

    ''' <summary>
    ''' Grid row that the overwrite targets. It is set to the first row on Load and replaced on each
    ''' data-cell click; it stays Nothing when the grid is empty, which is why Load disables the
    ''' overwrite button in that case.
    ''' </summary>
    Private _IndexRow As DataGridViewRow


    '''<summary>
    '''区分アクセス用のプロパティ。
    '''</summary>
    Private Property 区分() As Integer
        Set(ByVal value As Integer)
            _区分 = value
        End Set
        Get
            Return _区分
        End Get
    End Property


    ''' <summary>
    ''' Read by the caller after the dialog closes; it is Nothing when the dialog closed without a
    ''' successful save or apply.
    ''' </summary>
    Public Property BuildingSupervisor() As Entity.建築設備の設計に関し意見を聴いた者
        Set(ByVal value As Entity.建築設備の設計に関し意見を聴いた者)
            _MasterData = value
        End Set
        Get
            Return _MasterData
        End Get
    End Property

    Public Sub New(ByVal masterData As Entity.建築設備の設計に関し意見を聴いた者, ByVal callFlag As Integer)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _MasterData = masterData
        区分 = callFlag

        '選択色の設定'
        RegisteredDataGridView.DefaultCellStyle.SelectionForeColor = RegisteredDataGridView.DefaultCellStyle.ForeColor
        ' The selection foreground equals the normal foreground, so only the background colour
        ' marks the selected row.
        RegisteredDataGridView.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
    End Sub

    Private Sub MasterRegisterDialog_建築設備の設計に関し意見を聴いた者_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' In mode 0 the overwrite button is hidden and no cell is current, so only 適用, which
            ' writes nothing to the file, is offered.
            If _区分 = 0 Then
                '更新ボタンの時
                SaveButton.Text = "適用"
                InscriptionButton.Visible = False
                RegisteredDataGridView.CurrentCell = Nothing
            Else
                '新規登録ボタンの時'
                SaveButton.Text = "新規保存"
            End If

            '入力フォームの入力値書き込み処理'
            Me.入力フォーム_建築設備の設計に関し意見を聴いた者.SetValues(_MasterData)

            '登録済GridViewの作成処理'
            '一覧表示処理'
            Dim RegisteredTaskData As Xml.Linq.XElement = XmlFileLoad()
            'マスタ種別判別変数'
            Dim TaskName As String = String.Empty
            'マスタGridView作成用行インデックス'
            Dim index As Integer = 0
            'Where句の判断用変数'
            Select Case _区分
                ' Maps the mode to the child element used as a filter. A mode with no matching
                ' Case leaves TaskName empty, and the query then keeps every entry.
                Case GlobalConst.区分.建築物
                    TaskName = "建築物"
                Case GlobalConst.区分.昇降機, GlobalConst.区分.昇降機以外の建築設備
                    TaskName = "昇降機"
                Case GlobalConst.区分.工作物, GlobalConst.区分.工作物２
                    TaskName = "工作物"
            End Select

            'xmlの書き込み開始'
            Dim tasks = From Repeater In RegisteredTaskData.Elements("建築設備の設計に関し意見を聴いた者") _
                            Where (String.IsNullOrEmpty(TaskName) OrElse Repeater.Element(TaskName).Value = "1") Select Repeater
            ' When a filter is set, every entry must have that child element, because its Value is
            ' read directly; only entries whose flag text is exactly "1" are kept.
            For Each TaskElement In tasks
                Dim StringValue As String = TaskElement.Value
                ' TaskElement.Value joins all descendant text, so only entries with no text at
                ' all, such as a blank placeholder, are skipped, and grid numbers count shown rows
                ' only.
                If Not String.IsNullOrEmpty(StringValue) Then
                    With RegisteredDataGridView
                        .Rows.Add()
                        ' The 1-based number shown here is what the overwrite path later counts up
                        ' to when it locates the entry in the file.
                        .Rows(index).Cells(番号.Name).Value = index + 1
                        .Rows(index).Cells(氏名.Name).Value = TaskElement.<氏名>.Value
                        .Rows(index).Cells(勤務先.Name).Value = TaskElement.<勤務先>.Value

                        index += 1
                    End With
                End If
            Next
            '保存ボタンにフォーカス'
            Me.ActiveControl = SaveButton
            '0件時ボタンを使用不能にする'
            If RegisteredDataGridView.RowCount = 0 Then
                InscriptionButton.Enabled = False
            Else
                ' Preselects the first row so that overwrite has a target before any click.
                _IndexRow = RegisteredDataGridView.Rows(0)

            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub InscriptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InscriptionButton.Click
        Try
            SaveXml(0)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            SaveXml(1)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub RegisteredDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RegisteredDataGridView.CellClick
        Try
            'ヘッダークリック制御'
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If

            ' Header clicks report index -1 and return above, so _IndexRow only ever points at a
            ' data row.
            _IndexRow = RegisteredDataGridView.Rows(e.RowIndex)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub マスタ登録ダイアログ_建築設備の設計に関し意見を聴いた者_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing through the close button or the title bar leaves _CloseCause False, so the
            ' caller sees Nothing.
            If _CloseCause = False Then
                _MasterData = Nothing
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' SaveOrInscript is 0 to overwrite the selected grid entry and 1 to append a new entry.
    ''' </summary>
    Private Sub SaveXml(ByVal SaveOrInscript As Integer)
        '入力チェック'
        If CheckEssential() = False Then
            Exit Sub
        End If

        ' Mode 0 returns the form values through BuildingSupervisor and closes without touching
        ' the XML file.
        If _区分 = 0 Then
            '参照モード　保存処理しないでマスタデータ渡し'
            _MasterData = 入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues()
            _CloseCause = True
            Me.Close()
            Exit Sub
        End If

        '保存処理'
        Dim Message As String
        ' The confirmation text takes the number, name and workplace from the first three cells of
        ' the selected row.
        If SaveOrInscript = 0 Then
            '上書き'
            Message = "No." & _IndexRow.Cells(0).Value.ToString & " " & _IndexRow.Cells(1).Value.ToString & " " _
                      & _IndexRow.Cells(2).Value.ToString & _
                      NewLine & "を上書きします。よろしいですか？"
        Else
            '新規'
            Message = "新しいマスタとして保存します。" & NewLine & "よろしいですか？"
        End If
        ' Answering No leaves the file unchanged and keeps the dialog open.
        If MessageBox.Show(Message, "マスタ登録", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = DialogResult.Yes Then
            'XMLファイルの読み込み'
            Dim File As Xml.Linq.XElement = XmlFileLoad()

            If SaveOrInscript = 0 Then
                '上書き'
                '区分の取り出し'
                Dim elementCount As Integer = 0
                Dim index As Integer = 0
                Dim targetIndex As Integer = 0
                ' Grid number to locate, for example 2 for the second listed entry.
                Dim targetValue As Integer = CommonTools.ValInt(_IndexRow.Cells(0).Value)

                '更新対象のインデックスを取り出す'
                For Each mainElement As Xml.Linq.XElement In File.Elements
                    ' Counts root children whose 建築物 flag is "1" and stops at the child whose
                    ' running count equals the grid number; targetIndex is that child's 1-based
                    ' position. Example: flags 1, 0, 1 with grid number 2 reach count 2 at the
                    ' third child, so targetIndex is 3.
                    If mainElement.Descendants("建築物").Value = "1" Then
                        '対象区分加算'
                        elementCount += 1
                    End If

                    '該当区分のオブジェクトまでカウント
                    index += 1

                    'タスク名が該当するものまで来たら、グリッドのナンバーと加算値が一致したら抜ける'
                    If targetValue = elementCount Then
                        targetIndex = index
                        Exit For
                    End If
                Next

                ' The replacement is inserted right after the target, so the target still sits at
                ' position targetIndex - 1 and the next line removes it, leaving the new entry in
                ' its place. These positions line up with the counting loop while every root child
                ' has this element name.
                File.Elements("建築設備の設計に関し意見を聴いた者").ElementAtOrDefault(targetIndex - 1).AddAfterSelf(CreateLiteral(SaveOrInscript))
                File.Elements("建築設備の設計に関し意見を聴いた者").ElementAtOrDefault(targetIndex - 1).Remove()
            Else
                '新規'

                '要素が一つだけの場合'
                If File.Elements("建築設備の設計に関し意見を聴いた者").Count = 1 _
                     AndAlso IsEmpty(File.Elements("建築設備の設計に関し意見を聴いた者").FirstOrDefault) Then
                    ' A file holding one all-blank entry is treated as empty, so that placeholder
                    ' is removed before the first real entry is appended.
                    File.Elements("建築設備の設計に関し意見を聴いた者").ElementAtOrDefault(0).Remove()
                End If

                'ローカル変数からファイルに書き込み'
                File.Add(CreateLiteral(SaveOrInscript))
            End If

            'XMLファイルの保存'
            File.Save(_FilePath)
            ' Set only after Save returns, so an exception while writing leaves the flag False and
            ' the record is cleared on close.
            _CloseCause = True
            Me.Close()
        End If
    End Sub

    Private Function XmlFileLoad() As XElement
        ' Rereads the whole file on each call, so saving works on the current file contents rather
        ' than on what the grid showed at Load.
        XmlFileLoad = XElement.Load(_FilePath)
    End Function

    ''' <summary>
    ''' Builds a full entry from the current text of the input form's controls. The flags are fixed
    ''' at 建築物 1, 昇降機 0 and 工作物 0, so each saved entry is listed under the 建築物 filter and is counted
    ''' by the overwrite search.
    ''' </summary>
    Private Function CreateLiteral(ByVal SaveOrInscript As Integer) As Xml.Linq.XElement

        Dim flag建築物 As Integer = 1
        Dim flag昇降機 As Integer = 0
        Dim flag工作物 As Integer = 0

        CreateLiteral = <建築設備の設計に関し意見を聴いた者>
                           <建築物><%= flag建築物 %></建築物>
                           <昇降機><%= flag昇降機 %></昇降機>
                           <工作物><%= flag工作物 %></工作物>
                           <氏名><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_氏名.Text %></氏名>
                           <勤務先><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_勤務先.Text %></勤務先>
                           <郵便番号><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_郵便番号.Text %></郵便番号>
                           <所在地_都道府県><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.ComboBox_所在地_都道府県.Text %></所在地_都道府県>
                           <所在地_市区郡><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_所在地_市区郡.Text %></所在地_市区郡>
                           <所在地_区町村><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_所在地_区町村.Text %></所在地_区町村>
                           <所在地_番地><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_所在地_番地.Text %></所在地_番地>
                           <電話番号><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_電話番号.Text %></電話番号>
                           <登録番号><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_登録番号.Text %></登録番号>
                           <意見を聴いた設計図書><%= 入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_意見を聴いた設計図書.Text %></意見を聴いた設計図書>
                       </建築設備の設計に関し意見を聴いた者>
        Return CreateLiteral
    End Function

    ''' <summary>
    ''' True only when all thirteen listed children are blank. A missing child also counts as blank,
    ''' because the axis Value yields Nothing and VB compares Nothing as equal to String.Empty.
    ''' </summary>
    Private Function IsEmpty(ByVal element As XElement) As Boolean
        With element
            Return .Elements("建築物").Value = String.Empty AndAlso _
                   .Elements("昇降機").Value = String.Empty AndAlso _
                   .Elements("工作物").Value = String.Empty AndAlso _
                   .Elements("氏名").Value = String.Empty AndAlso _
                   .Elements("勤務先").Value = String.Empty AndAlso _
                   .Elements("郵便番号").Value = String.Empty AndAlso _
                   .Elements("所在地_都道府県").Value = String.Empty AndAlso _
                   .Elements("所在地_市区郡").Value = String.Empty AndAlso _
                   .Elements("所在地_区町村").Value = String.Empty AndAlso _
                   .Elements("所在地_番地").Value = String.Empty AndAlso _
                   .Elements("電話番号").Value = String.Empty AndAlso _
                   .Elements("登録番号").Value = String.Empty AndAlso _
                   .Elements("意見を聴いた設計図書").Value = String.Empty
        End With
    End Function

#Region "----- チェック処理 -----"
    ''' <summary>
    ''' Only 氏名 is required. On failure the user is warned, focus moves to that box, and SaveXml
    ''' stops before any mode handling or confirmation.
    ''' </summary>
    Private Function CheckEssential() As Boolean
        'エラーを知らせるメッセージを保持する。
        Dim msg As New Messages
        ''-----------------------------------------------
        '' 必須入力チェック
        '' リストの画面要素が必須画面要素と同じ場合は必須入力チェックを行う
        ''-----------------------------------------------
        If String.IsNullOrEmpty(Me.入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_氏名.Text) = True Then
            ' メッセージを表示
            MessageBox.Show(String.Format("{0}は必須入力です。", "氏名"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.ActiveControl = Me.入力フォーム_建築設備の設計に関し意見を聴いた者.TextBox_氏名
            Return False
        End If
        Return True
    End Function
#End Region

End Class
