' Edits the master list of 特定工程 entries kept in an XML file, and either writes the entered value
' and group into that file or, in the マスタ設定画面 mode, only hands them back to the caller. The
' constructor fills the group list from the file. Load lists the entries whose flag for the
' current request type is "1" (every entry in マスタ設定画面 mode), and cell clicks choose the row an
' overwrite replaces. Both buttons go through SaveXml, which checks the input, asks for
' confirmation, builds the entry with CreateLiteral and saves the file. ReturnValue and
' ReturnGroup are set only on the paths that close the dialog with OK.
Option Explicit On
Imports System.Xml.Linq
Imports System.IO
Imports System.Collections.Generic
Imports System.Collections
Imports System.Linq

Public Class マスタ登録ダイアログ_特定工程
    ''' <summary>
    ''' Chooses which entries Load lists, which flag CreateLiteral sets, and whether SaveXml writes
    ''' the file at all.
    ''' </summary>
    Private _requestType As RequestTypes
    ''' <summary>
    ''' Row an overwrite replaces. Load sets it to the first row and cell clicks change it. It stays
    ''' Nothing when the grid is empty, and then the overwrite button is disabled.
    ''' </summary>
    Private _selectedRow As DataGridViewRow
    Private _ReturnValue As String = String.Empty ' 選択された値
    Private _ReturnGroup As String = String.Empty  ' 選択されたグループ
#Region "変数"

    ''' <summary>
    ''' 登録ダイアログの戻り値
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ReturnValue As String
        Get
            Return _ReturnValue
        End Get
    End Property

    ''' <summary>
    ''' -選択されたグループ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ReturnGroup As String
        Get
            Return _ReturnGroup
        End Get
    End Property


#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' Groups come only from entries whose 確認申請 flag is "1", whatever the request type. Empty
    ''' groups are skipped, and the rest are de-duplicated and sorted. The blank first item allows
    ''' choosing no group, and if the file is missing only that blank item is offered.
    ''' </summary>
    Public Sub New(ByVal editValue As String, ByVal group As String, ByVal requestType As RequestTypes)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '最初に、ComboBoxをクリア
        Me.ComboBox_グループ.Items.Clear()
        Me.ComboBox_グループ.Items.Add(String.Empty)
        If File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程) Then
            For Each str As String In (From x As XElement In (From y As XElement In XDocument.Load(AppSettings.GetFilePath_マスタデータ_特定工程).Elements("マスタ情報").Elements("特定工程マスタ") Where y.Elements("確認申請").Value = "1").Elements("グループ") Where Not String.IsNullOrEmpty(x.Value) Select x.Value Distinct Order By Value)
                Me.ComboBox_グループ.Items.Add(str)
            Next
        End If

        ' Setting Text rather than selecting an item lets a group that is not in the list still be
        ' shown and edited.
        Me.ComboBox_グループ.Text = group
        Me.TextBox_特定工程.Text = editValue

        Me._requestType = requestType
    End Sub

#End Region

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub マスタ編集ダイアログ_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim elements As IEnumerable(Of XElement) = XElement.Load(AppSettings.GetFilePath_マスタデータ_特定工程).Elements()
            Select Case Me._requestType
                Case RequestTypes.確認申請
                    ' The enum member names double as the XML flag element names. マスタ設定画面 has no
                    ' Case, so nothing is filtered in that mode.
                    elements = elements.Where(Function(x As XElement) x.Elements(RequestTypes.確認申請.ToString).Value = "1")
                Case RequestTypes.中間検査
                    elements = elements.Where(Function(x As XElement) x.Elements(RequestTypes.中間検査.ToString).Value = "1")
                Case RequestTypes.完了検査
                    elements = elements.Where(Function(x As XElement) x.Elements(RequestTypes.完了検査.ToString).Value = "1")
            End Select

            ' Only added rows advance the counter, so the No. column runs 1..N over the listed
            ' entries; SaveXml maps that number back to a file position.
            Dim row As Integer = 0
            For Each element As XElement In elements
                If Not String.IsNullOrEmpty(element.Value) Then
                    With Me.EditMasterDataGridView
                        .Rows.Add()
                        .Rows(row).Cells(Me.NumberColumn.Name).Value = row + 1
                        .Rows(row).Cells(Me.GroupColumn.Name).Value = element.Element("グループ").Value
                        .Rows(row).Cells(Me.ValueColumn.Name).Value = element.Element("特定工程").Value
                    End With
                    row += 1
                End If
            Next

            ' In マスタ設定画面 mode overwriting is hidden and no row starts selected, because SaveXml
            ' only returns the values there.
            If Me._requestType = RequestTypes.マスタ設定画面 Then
                Me.SaveButton.Text = "適用"
                Me.InscriptionButton.Visible = False
                Me.EditMasterDataGridView.CurrentCell = Nothing
            Else
                Me.SaveButton.Text = "新規保存"
            End If

            If EditMasterDataGridView.RowCount = 0 Then
                Me.InscriptionButton.Enabled = False
            Else
                Me._selectedRow = EditMasterDataGridView.Rows(0)
            End If

            Me.ActiveControl = Me.TextBox_特定工程

            ' Selected cells keep their normal text colour and change only the background.
            With Me.EditMasterDataGridView.DefaultCellStyle
                .SelectionForeColor = .ForeColor
                .SelectionBackColor = GlobalConst.SelectionCellBackColor
            End With

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub EditMasterDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EditMasterDataGridView.CellClick
        Try
            ' Clicks on a header (index -1) must not replace the selected row.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If

            Me._selectedRow = Me.EditMasterDataGridView.Rows(e.RowIndex)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


#Region "Xml保存・作成"

    ''' <summary>
    ''' True only when the root has exactly one child and the first 特定工程マスタ child has no text, i.e.
    ''' the file holds just a blank placeholder entry.
    ''' </summary>
    Private Function IsEmptyElement(ByVal xDocument As XDocument) As Boolean
        Dim root As XElement = xDocument.Root
        If root.Elements().Count <> 1 Then
            Return False
        Else
            Return String.IsNullOrEmpty(root.Elements("特定工程マスタ")(0).Value)
        End If
    End Function

    Private Function CreateLiteral() As XElement
        Dim element As XElement
        element = New XElement("特定工程マスタ")
        With element
            ' Exactly one request-type flag is "1". SaveXml adds back, on overwrite, the flags the
            ' entry had for other request types.
            .Add(New XElement("確認申請", If(Me._requestType = RequestTypes.確認申請, "1", "0")))
            .Add(New XElement("中間検査", If(Me._requestType = RequestTypes.中間検査, "1", "0")))
            .Add(New XElement("完了検査", If(Me._requestType = RequestTypes.完了検査, "1", "0")))
            .Add(New XElement("グループ", Me.ComboBox_グループ.Text))
            .Add(New XElement("特定工程", Me.TextBox_特定工程.Text))
        End With
        Return element
    End Function

    Private Sub InscriptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InscriptionButton.Click

        Try

            Me.SaveXml(0)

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

    ''' <summary>
    ''' 0 overwrites the selected entry, 1 appends a new one.
    ''' </summary>
    Private Sub SaveXml(ByVal SaveOrInscript As Integer)

        If String.IsNullOrEmpty(Me.TextBox_特定工程.Text) Then
            MessageBox.Show(String.Format("{0}は必須入力です。", "特定工程"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.ActiveControl = Me.TextBox_特定工程
            Exit Sub
        End If

        ' Nothing is written in this mode; the caller receives the values through ReturnValue and
        ' ReturnGroup.
        If Me._requestType = RequestTypes.マスタ設定画面 Then

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me._ReturnValue = Me.TextBox_特定工程.Text
            Me._ReturnGroup = Me.ComboBox_グループ.Text
            Me.Close()
            Exit Sub
        End If

        Dim messageText As String
        If SaveOrInscript = 0 Then
            messageText = "No." & Me._selectedRow.Cells(0).Value.ToString & "を上書きします。よろしいですか？"
        Else
            messageText = "新しいマスタとして保存します。" & System.Environment.NewLine & "よろしいですか？"
        End If


        If Windows.Forms.DialogResult.Yes = MessageBox.Show(messageText, "マスタ登録", MessageBoxButtons.YesNo, MessageBoxIcon.Question) Then

            Dim xDoc As XDocument = XDocument.Load(AppSettings.GetFilePath_マスタデータ_特定工程)

            If SaveOrInscript = 0 Then

                Dim n As Integer = 0
                Dim dataTriger As Integer = 0
                Dim resultCount As Integer = 0
                ' The No. shown is a 1-based position among the entries flagged for this request
                ' type, not a position in the file.
                Dim selectedIndex As Integer = CommonTools.ValInt(Me._selectedRow.Cells(0).Value)

                If Me._requestType <> RequestTypes.マスタ設定画面 Then
                    ' n counts matching entries and resultCount counts all entries. Example: with
                    ' flags 1,0,1 and No.2 selected, n/resultCount go 1/1, 1/2, 2/3, so dataTriger
                    ' is 3, the third child.
                    For Each element As XElement In xDoc.Root.Elements

                        If element.Descendants(Me._requestType.ToString).Value = "1" Then
                            n += 1
                        End If
                        resultCount += 1
                        If selectedIndex = n Then
                            dataTriger = resultCount
                            Exit For
                        End If
                    Next
                Else
                    dataTriger = selectedIndex
                End If

                'Xmlから該当データを削除
                Dim newElement As XElement = CreateLiteral()
                ' Flags the old entry already had for other request types are kept, so the
                ' overwrite does not drop it from those lists.
                For Each flagName As String In New String() {"確認申請", "中間検査", "完了検査"}
                    If xDoc.Root.Elements.ElementAt(dataTriger - 1).Elements(flagName).Value = "1" Then newElement.SetElementValue(flagName, "1")
                Next
                ' The new entry is inserted before the old one is removed, so index dataTriger-1
                ' still points at the old entry when Remove runs.
                xDoc.Root.Elements.ElementAt(dataTriger - 1).AddAfterSelf(newElement)
                xDoc.Root.Elements.ElementAt(dataTriger - 1).Remove()

            Else

                ' A lone blank placeholder is dropped so the first real entry replaces it instead
                ' of following it.
                If Me.IsEmptyElement(xDoc) Then
                    xDoc.Root.Elements.FirstOrDefault.Remove()
                End If

                xDoc.Root.Add(CreateLiteral)

            End If

            xDoc.Save(AppSettings.GetFilePath_マスタデータ_特定工程)

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me._ReturnValue = Me.TextBox_特定工程.Text
            Me._ReturnGroup = Me.ComboBox_グループ.Text
            Me.Close()

        End If

    End Sub

#End Region

    ''' <summary>
    ''' マスタ設定画面 means edit-and-return without saving; the other names are also the flag element
    ''' names in the XML file.
    ''' </summary>
    Public Enum RequestTypes
        マスタ設定画面
        確認申請
        中間検査
        完了検査
    End Enum

End Class
