''' <summary>
''' Shows the entries of an XML master file in a grid and returns the one the user picks. The
''' constructor stores the master kind, and Load maps it to a file path and a child-element name. It
''' passes both to BindingDatasource, which fills a one-column table bound to the grid. Clicking a
''' cell in the select column copies that row's text into Value, sets DialogResult to OK and closes,
''' so callers read Value after ShowDialog returns OK.
''' </summary>
Public Class マスタ参照ダイアログ_屋根_外壁_軒裏

    Public Property Value As String

    Private _masterType As GlobalConst.マスタ種別
    Private _申請書種別 As GlobalConst.申請書種別

#Region "コンストラクタ"
    Public Sub New(masterType As GlobalConst.マスタ種別, Optional 申請書種別 As GlobalConst.申請書種別 = GlobalConst.申請書種別.確認申請書)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._申請書種別 = 申請書種別
        Me._masterType = masterType
    End Sub
#End Region


    Private Sub マスタ参照ダイアログ_屋根_外壁_軒裏_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MasterTypeLabel.Text = "　"
        Select Case Me._masterType
            Case GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                ' The same string is both the label text and the name of the child element read
                ' from each XML entry.
                Const tagName = "その他の区域_地域_地区又は街区"
                MasterTypeLabel.Text &= tagName
                BindingDatasource(AppSettings.GetFilePath_マスタデータ_その他の区域_地域_地区又は街区, tagName)
            Case GlobalConst.マスタ種別.屋根
                Const tagName = "屋根"
                MasterTypeLabel.Text &= tagName
                BindingDatasource(AppSettings.GetFilePath_マスタデータ_屋根, tagName)
            Case GlobalConst.マスタ種別.外壁
                Const tagName = "外壁"
                MasterTypeLabel.Text &= tagName
                BindingDatasource(AppSettings.GetFilePath_マスタデータ_外壁, tagName)
            Case GlobalConst.マスタ種別.軒裏
                Const tagName = "軒裏"
                MasterTypeLabel.Text &= tagName
                BindingDatasource(AppSettings.GetFilePath_マスタデータ_軒裏, tagName)
            Case GlobalConst.マスタ種別.建築設備の種類
        End Select
    End Sub

#Region "方法"
    Private Sub BindingDatasource(path As String, tagName As String, Optional filtering As Func(Of XElement, Boolean) = Nothing)
        ' A missing file returns before any data source is set, which leaves the grid empty.
        If Not IO.File.Exists(path) Then Return
        Dim doc = XDocument.Load(path)
        Dim dt = New DataTable
        dt.Columns.Add(ValueColumn.Name)

        ' Each child of the root マスタ情報 is one entry. When a filter is given, only the entries for
        ' which it returns True are kept.
        Dim elements = doc.Element("マスタ情報").Elements
        If filtering IsNot Nothing Then
            elements = elements.Where(filtering)
        End If


        For Each element In elements
            ' Entries whose element text is empty are skipped, so no blank rows appear.
            If Not String.IsNullOrEmpty(element.Element(tagName).Value) Then
                Dim r = dt.NewRow
                r.SetField(ValueColumn.Name, element.Element(tagName).Value)
                dt.Rows.Add(r)
            End If
        Next
        ' Binds the grid column to the DataTable column of the same name.
        ValueColumn.DataPropertyName = ValueColumn.Name
        MasterDataGridView.DataSource = dt
    End Sub
#End Region

#Region "イベント"
    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub MasterDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MasterDataGridView.CellContentClick
        Try
            ' A row index of -1 means the header was clicked.
            If e.RowIndex < 0 Then Return

            If e.ColumnIndex = SelectColumn.Index Then
                ' XML loading turns line breaks into LF, so each LF is converted to
                ' Environment.NewLine. A value read as "A" LF "B" is returned with the platform
                ' newline between the two parts.
                Value = MasterDataGridView.Rows(e.RowIndex).Cells(ValueColumn.Name).Value.ToString.Replace(vbLf, Environment.NewLine)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
