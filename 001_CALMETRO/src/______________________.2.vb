' Shows a dialog for picking or editing a building-owner master record, backed by an XML file
' whose path comes from AppSettings. The callFlag given to the constructor sets the mode. With 0,
' the edited form values go back to the caller through BuildingOwner and the file is not written.
' Other values list the file's records filtered by one category, and the form is written either
' over the selected record or as a new one. The load handler fills the grid and sets _IndexRow,
' cell clicks move _IndexRow, and both buttons go through SaveXml, which reloads the file before
' changing it; _CloseCause tells FormClosing whether a save or apply happened.
Imports System.Xml.Linq

Public Class マスタ登録ダイアログ_建築主_設置者_築造主
    Inherits MasterDialog

    ''' <summary>
    ''' Mode and category, set once in the constructor: 0 is apply-only, 1 lists 建築物, 2 or 5 lists
    ''' 昇降機, 3 or 4 lists 工作物.
    ''' </summary>
    Private Property 区分 As Integer

    ''' <summary>
    ''' Holds the record passed in. An apply in mode 0 replaces it with the form's values, and
    ''' closing without a save sets it to Nothing, so the caller can tell a cancel from an apply.
    ''' </summary>
    Property BuildingOwner As Entity.建築主_設置者_築造主 = New Entity.建築主_設置者_築造主

    ''' <summary>
    ''' Set just before a successful Close in SaveXml, so FormClosing keeps BuildingOwner instead of
    ''' clearing it.
    ''' </summary>
    Private _CloseCause As Boolean = False

    Private _FilePath As String = AppSettings.GetFilePath_マスタデータ_建築主_設置者_築造主
    ''' <summary>
    ''' Row targeted by an overwrite. Its first three cells build the confirmation text, and its
    ''' first cell's number is mapped back to a position in the file.
    ''' </summary>
    Private _IndexRow As DataGridViewRow
    ''' <summary>
    ''' Name of the category flag element used for filtering; it stays empty when 区分 is 0 or outside
    ''' 1–5, and then every record is listed.
    ''' </summary>
    Private jenre As String = String.Empty


    Public Sub New(ByVal masterData As Entity.建築主_設置者_築造主, callFlag As Integer)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.BuildingOwner = masterData
        区分 = callFlag
        ' Selected text keeps its normal color, so only the background marks the selected row.
        RegisteredDataGridView.DefaultCellStyle.SelectionForeColor = RegisteredDataGridView.DefaultCellStyle.ForeColor
        RegisteredDataGridView.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
    End Sub

    Private Sub MasterRegisterDialog_建築主_設置者_築造主_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If 区分 = 0 Then
                ' In apply mode no row starts selected and the overwrite button is hidden.
                SaveButton.Text = "適用"
                InscriptionButton.Visible = False
                RegisteredDataGridView.CurrentCell = Nothing
            Else
                SaveButton.Text = "新規保存"
            End If

            入力フォーム_建築主.SetValues(BuildingOwner)

            Dim element As XElement
            element = XmlFileLoad()

            Select Case 区分
                Case 1 '建築物
                    jenre = "建築物"
                Case 2, 5 '昇降機
                    jenre = "昇降機"
                Case 3, 4 '工作物
                    jenre = "工作物"
            End Select
            Dim i As Integer = 0

            ' A record is listed when no category is set or when its category child holds "1".
            For Each db In From db1 In element.Elements("建築主") Where String.IsNullOrEmpty(jenre) OrElse db1.Element(jenre).Value = "1" Select db1
                ' XElement.Value joins the text of all descendants, so a record whose children are
                ' all blank is skipped; this matters when no category filter applies.
                If db.Value IsNot Nothing AndAlso db.Value <> "" Then

                    With RegisteredDataGridView
                        .Rows.Add()
                        ' 番号 is the 1-based position among listed rows, not the position in the
                        ' file; SaveXml counts flagged records to find the record again.
                        .Rows.Item(i).Cells(番号.Name).Value = i + 1
                        .Rows.Item(i).Cells(会社名.Name).Value = db.<会社名>.Value
                        .Rows.Item(i).Cells(氏名.Name).Value = db.<氏名>.Value
                        i += 1
                    End With
                End If
            Next
            Me.ActiveControl = SaveButton
            ' With no rows there is nothing to overwrite; otherwise the first row is the target
            ' until a cell is clicked.
            If RegisteredDataGridView.Rows.Count = 0 Then
                InscriptionButton.Enabled = False
            Else
                _IndexRow = RegisteredDataGridView.Rows(0)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き(新規)保存を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub InscriptionButton_Click(sender As Object, e As EventArgs) Handles InscriptionButton.Click
        Try
            SaveXml(0)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            SaveXml(1)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ダイアログを閉じる際に保存されてないMasterDataを破棄する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' 保存データを選択すると、その値で入力フォームを構成する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RegisteredDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles RegisteredDataGridView.CellClick
        Try
            ' Clicks on headers report an index of -1 and are ignored.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Return
            End If

            _IndexRow = RegisteredDataGridView.Rows(e.RowIndex)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' フォームを閉じる前に保存によって保存したデータ以外は破棄する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub マスタ登録ダイアログ_建築主_設置者_築造主_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If _CloseCause = False Then
                Me.BuildingOwner = Nothing
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <param name="SaveOrInscript">0:上書き保存 1:新規保存</param>
    ''' <remarks></remarks>
    Private Sub SaveXml(ByVal SaveOrInscript As Integer)
        If CheckEssential() = True Then
            ' Apply mode returns the form values to the caller and closes without writing the
            ' file.
            If 区分 = 0 Then
                Me.BuildingOwner = 入力フォーム_建築主.GetValues()
                _CloseCause = True
                Me.Close()
                Return
            End If
            Dim strConfMessage As String
            If SaveOrInscript = 0 Then
                strConfMessage = "No." & _IndexRow.Cells(0).Value.ToString() & " " & _IndexRow.Cells(1).Value.ToString() & " " & _IndexRow.Cells(2).Value.ToString() & Environment.NewLine & "を上書きします。よろしいですか？"
            Else
                strConfMessage = "新しいマスタとして保存します。" & Environment.NewLine & "よろしいですか？"
            End If

            If MessageBox.Show(strConfMessage, "マスタ登録", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim element As XElement
                element = XmlFileLoad()

                ' The loop turns the displayed number into a file position by counting records
                ' flagged for the category. Example: with jenre 昇降機 and records A(0), B(1), C(1),
                ' selecting No.2 gives i=1 at B and i=2 at C, so IndexKen is 3 and C is replaced.
                If SaveOrInscript = 0 Then
                    Dim i As Integer = 0

                    Dim selectedIndex As Integer
                    Dim IndexSum As Integer = 0
                    Dim IndexKen As Integer = 0
                    selectedIndex = CommonTools.ValInt(_IndexRow.Cells(0).Value)
                    For Each db In element.Elements
                        If db.Descendants(jenre).Value = "1" Then
                            i += 1
                        End If
                        IndexSum += 1
                        If selectedIndex = i Then
                            IndexKen = IndexSum
                            Exit For
                        End If
                    Next

                    ' Inserting the new element after the old one and then removing the old one
                    ' keeps the record at the same place in the file.
                    element.Elements("建築主")(IndexKen - 1).AddAfterSelf(CreateLiteral(SaveOrInscript))
                    element.Elements("建築主")(IndexKen - 1).Remove()

                Else

                    ' A file whose only record is completely blank counts as empty, so that blank
                    ' record is dropped and the new one takes its place.
                    If element.Elements("建築主").Count = 1 AndAlso IsEmpty(element.Elements("建築主").FirstOrDefault) = True Then
                        element.Elements("建築主")(0).Remove()

                    End If
                    element.Add(CreateLiteral(SaveOrInscript))

                End If

                ' After the write, BuildingOwner still holds the value passed to the constructor.
                element.Save(_FilePath)

                _CloseCause = True

                Me.Close()

            End If

        End If
    End Sub


    Private Function CheckEssential() As Boolean

        Dim msg As New Messages

        ' 氏名 is the only required field; on failure focus moves to it and nothing is saved.
        If String.IsNullOrEmpty(入力フォーム_建築主.TextBox_氏名.Text) Then
            MessageBox.Show(String.Format("{0}は必須入力です。", "氏名"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.ActiveControl = 入力フォーム_建築主.TextBox_氏名
            CheckEssential = False
            Exit Function
        End If

        Return True

    End Function

    Private Function XmlFileLoad() As XElement
        Dim element As XElement


        ' The whole file is read on each call, so SaveXml works on the file as it is now, not as
        ' Load saw it.
        element = XElement.Load(_FilePath)

        Return element

    End Function


    Private Function CreateLiteral(ByVal SaveOrInscript As Integer) As XElement
        ' Every saved record gets all three category flags set to 1, so it appears in the list for
        ' any category.
        Dim intKenBuilding As Integer = 1
        Dim intKenElev As Integer = 1
        Dim intKenOther As Integer = 1

        Dim Mst As Entity.建築主_設置者_築造主
        Mst = 入力フォーム_建築主.GetValues()

        Return <建築主>
                       <建築物><%= intKenBuilding %></建築物>
                        <昇降機><%= intKenElev %></昇降機>
                        <工作物><%= intKenOther %></工作物>
                        <氏名><%= Mst.氏名 %></氏名>
                        <会社名><%= Mst.会社名 %></会社名>
                        <氏名のフリガナ><%= Mst.氏名のフリガナ %></氏名のフリガナ>
                        <会社名のフリガナ><%= Mst.会社名のフリガナ %></会社名のフリガナ>
                        <郵便番号><%= Mst.郵便番号 %></郵便番号>
                        <住所_都道府県><%= Mst.住所_都道府県 %></住所_都道府県>
                        <住所_市区郡><%= Mst.住所_市区郡 %></住所_市区郡>
                        <住所_区町村><%= Mst.住所_区町村 %></住所_区町村>
                        <住所_番地><%= Mst.住所_番地 %></住所_番地>
                        <電話番号><%= Mst.電話番号 %></電話番号>
                   </建築主>
    End Function


    Private Function IsEmpty(element As XElement) As Boolean
        ' On a sequence, Value gives the first match's value or Nothing, and VB's = treats Nothing
        ' as equal to String.Empty, so a missing child counts as empty.
        Return element.Elements("建築物").Value = String.Empty AndAlso _
            element.Elements("昇降機").Value = String.Empty AndAlso _
            element.Elements("工作物").Value = String.Empty AndAlso _
             element.Elements("氏名").Value = String.Empty AndAlso _
             element.Elements("会社名").Value = String.Empty AndAlso _
             element.Elements("氏名のフリガナ").Value = String.Empty AndAlso _
             element.Elements("会社名のフリガナ").Value = String.Empty AndAlso _
             element.Elements("郵便番号").Value = String.Empty AndAlso _
             element.Elements("住所_都道府県").Value = String.Empty AndAlso _
             element.Elements("住所_市区郡").Value = String.Empty AndAlso _
             element.Elements("住所_区町村").Value = String.Empty AndAlso _
             element.Elements("住所_番地").Value = String.Empty AndAlso _
             element.Elements("電話番号").Value = String.Empty

    End Function

End Class
