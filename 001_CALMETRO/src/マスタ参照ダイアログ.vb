''' <summary>
''' 建築主等・代理者等・工事施工者・建築設備の設計に関し意見を聴いた者のマスタから一件を選び、そのエンティティを返すダイアログ。
''' The chosen entry is handed back in the property named after its kind; it stays Nothing when the
''' dialog closes with Cancel.
''' </summary>
Public Class マスタ参照ダイアログ

    ''' <summary>
    ''' Only the property that matches _masterType is ever set, and only when a row's select column
    ''' is clicked; the other three stay Nothing.
    ''' </summary>
    Public Property 建築主_設置者_築造主 As Entity.建築主_設置者_築造主
    Public Property 代理者_設計者_工事監理者 As Entity.代理者_設計者_工事監理者
    Public Property 工事施工者 As Entity.工事施工者
    Public Property 建築設備の設計に関し意見を聴いた者 As Entity.建築設備の設計に関し意見を聴いた者

    ''' <summary>マスタ種別（GlobalConst.マスタ種別 の 0～3）</summary>
    Private _masterType As Integer
    ''' <summary>呼び出し元の区分（1:建築物 2,5:昇降機 3,4:工作物）</summary>
    Private _区分 As Integer
    ''' <summary>一覧の行と同じ順のマスタ要素</summary>
    Private _elements As New List(Of XElement)

#Region "コンストラクタ"
    ''' <summary>
    ''' Both values are only stored here: Load uses masterType to pick the master file and the
    ''' result property, and 区分 to pick the flag that filters entries.
    ''' </summary>
    Public Sub New(ByVal masterType As Integer, ByVal 区分 As Integer)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._masterType = masterType
        Me._区分 = 区分
    End Sub
#End Region

    ''' <summary>
    ''' A masterType outside the four cases binds nothing, so the label keeps its designer text and
    ''' the list stays empty.
    ''' </summary>
    Private Sub マスタ参照ダイアログ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each kind: label text, master file, entry element and the element shown after the name.
            Select Case Me._masterType
                Case GlobalConst.マスタ種別.建築主_設置者_築造主
                    BindingDatasource("建築主・設置者・築造主", AppSettings.GetFilePath_マスタデータ_建築主_設置者_築造主, "建築主", "会社名")
                Case GlobalConst.マスタ種別.代理者_設計者_工事監理者
                    BindingDatasource("代理者・設計者・工事監理者", AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者, "代理者等", "建築士事務所名_事務所名")
                Case GlobalConst.マスタ種別.工事施工者
                    BindingDatasource("工事施工者", AppSettings.GetFilePath_マスタデータ_工事施工者, "工事施工者", "営業所名_営業所名")
                Case GlobalConst.マスタ種別.建築設備の設計に関し意見を聞いた者
                    BindingDatasource("建築設備の設計に関し意見を聴いた者", AppSettings.GetFilePath_マスタデータ_建築設備の設計に関し意見を聴いた者, "建築設備の設計に関し意見を聴いた者", "勤務先")
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#Region "方法"
    ''' <summary>
    ''' The title is appended to the label's existing text, and a missing file just leaves the list
    ''' empty with no message. Rows and _elements are filled in the same step, so grid row n is
    ''' always _elements(n).
    ''' </summary>
    Private Sub BindingDatasource(title As String, path As String, tagName As String, subName As String)
        MasterTypeLabel.Text &= title
        If Not IO.File.Exists(path) Then Return

        ' As in the master registration dialogs, only entries flagged "1" for the caller's 区分 are
        ' listed, and entries with no text at all are skipped.
        Dim jenre As String = String.Empty
        ' A 区分 other than 1 to 5 leaves jenre empty, and then entries are not filtered by any
        ' flag. For example, 区分 4 gives 工作物, so an entry whose 工作物 child is "0" is skipped.
        Select Case _区分
            Case 1 : jenre = "建築物"
            Case 2, 5 : jenre = "昇降機"
            Case 3, 4 : jenre = "工作物"
        End Select
        For Each element In XDocument.Load(path).Element("マスタ情報").Elements(tagName)
            ' element.Value joins the text of all descendants, so an entry whose children are all
            ' empty is skipped.
            If String.IsNullOrEmpty(element.Value) Then Continue For
            ' A missing flag element gives Nothing, which VB compares as an empty string, so that
            ' entry is skipped too.
            If jenre <> String.Empty AndAlso element.Element(jenre)?.Value <> "1" Then Continue For
            _elements.Add(element)
            ' Each row reads 氏名, a full-width space, then the subName child. A missing child adds
            ' an empty string.
            MasterDataGridView.Rows.Add(element.Element("氏名")?.Value & "　" & element.Element(subName)?.Value)
        Next
    End Sub

    ''' <summary>
    ''' マスタの要素を、子要素と同名のプロパティに値を設定したエンティティにする。
    ''' Booleans are stored as "1"; line breaks come back as CRLF.
    ''' </summary>
    Private Function ToEntity(Of T As New)(element As XElement) As T
        Dim entity As New T
        For Each child In element.Elements
            ' GetProperty matches the child's local name exactly. A child with no such writable
            ' property is ignored.
            Dim prop = GetType(T).GetProperty(child.Name.LocalName)
            If prop Is Nothing OrElse Not prop.CanWrite Then Continue For
            ' Only String and Boolean? properties are set. Properties of other types keep the
            ' value they have after New T.
            If prop.PropertyType Is GetType(String) Then
                ' XML loading turns line ends into LF, so "a" LF "b" comes back as "a",
                ' Environment.NewLine, "b".
                prop.SetValue(entity, child.Value.Replace(vbLf, Environment.NewLine), Nothing)
            ElseIf prop.PropertyType Is GetType(Boolean?) Then
                ' Any text other than "1", including empty text or "0", gives False, never
                ' Nothing.
                prop.SetValue(entity, CType(child.Value = "1", Boolean?), Nothing)
            End If
        Next
        Return entity
    End Function
#End Region

#Region "イベント"
    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' A RowIndex of -1 is the header row. Clicks outside SelectColumn are ignored.
    ''' </summary>
    Private Sub MasterDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MasterDataGridView.CellContentClick
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex <> SelectColumn.Index Then Return

            ' The index is only valid while the grid rows keep the order in which
            ' BindingDatasource added them.
            Dim element = _elements(e.RowIndex)
            Select Case Me._masterType
                Case GlobalConst.マスタ種別.建築主_設置者_築造主
                    建築主_設置者_築造主 = ToEntity(Of Entity.建築主_設置者_築造主)(element)
                Case GlobalConst.マスタ種別.代理者_設計者_工事監理者
                    代理者_設計者_工事監理者 = ToEntity(Of Entity.代理者_設計者_工事監理者)(element)
                Case GlobalConst.マスタ種別.工事施工者
                    工事施工者 = ToEntity(Of Entity.工事施工者)(element)
                Case GlobalConst.マスタ種別.建築設備の設計に関し意見を聞いた者
                    建築設備の設計に関し意見を聴いた者 = ToEntity(Of Entity.建築設備の設計に関し意見を聴いた者)(element)
            End Select
            ' OK is set only here, so a caller that sees OK can read the property for _masterType.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
