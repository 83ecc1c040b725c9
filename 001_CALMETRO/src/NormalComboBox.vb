''' <summary>
''' 標準コンボボックス
''' </summary>
''' <remarks>
''' Lists come from 選択リスト.xml (AppSettings.GetFilePath_選択リスト): the Item elements of the child
''' element named by the list. Designers set DrawMode=OwnerDrawFixed, so OnDrawItem paints the items.
''' </remarks>
Public Class NormalComboBox
    Inherits ComboBox

    ''' <summary>
    ''' リストの形式
    ''' </summary>
    Public Enum EnumStyle
        ''' <summary>先頭に空白の項目を置き、未選択に戻せる</summary>
        Normal
        ''' <summary>リストの項目だけを並べる（空白の項目なし）</summary>
        List
    End Enum

    'フォーカス取得前の背景色
    Private _backColor As Color

    ''' <summary>
    ''' フォーカスがある間の背景色（Color.Empty なら変えない）
    ''' </summary>
    Public Property FocusedBackColor As Color

    ''' <summary>
    ''' リストの形式。Normal は SetListItems が先頭に空白の項目を加える。
    ''' </summary>
    Public Property ListStyle As EnumStyle = EnumStyle.Normal

    ''' <summary>
    ''' 選択リスト.xml の指定リストの項目を Items に追加する
    ''' </summary>
    ''' <param name="listName">リスト識別名（例: 都道府県）</param>
    ''' <remarks>Items are appended; a missing file adds nothing.</remarks>
    Public Sub SetListItems(ByVal listName As String)
        Dim items As List(Of XElement) = GetListElements(listName)
        If items Is Nothing Then Return
        If Me.ListStyle = EnumStyle.Normal Then Me.Items.Add(String.Empty)
        For Each item As XElement In items
            Me.Items.Add(item.Value)
        Next
    End Sub

    ''' <summary>
    ''' 選択リスト.xml の指定リストをデータソースに設定する（値は Item の ID 属性、表示は項目名）
    ''' </summary>
    ''' <param name="listName">リスト識別名（例: 申請区分）</param>
    ''' <remarks>SelectedValue is the Integer ID, so callers can compare and assign Integer values.</remarks>
    Public Sub SetListDataSource(ByVal listName As String)
        Dim source As New List(Of KeyValuePair(Of Integer, String))
        Dim items As List(Of XElement) = GetListElements(listName)
        If items IsNot Nothing Then
            For Each item As XElement In items
                source.Add(New KeyValuePair(Of Integer, String)(CommonTools.ValInt(item.@ID), item.Value))
            Next
        End If
        Me.DataSource = Nothing
        Me.DisplayMember = "Value"
        Me.ValueMember = "Key"
        Me.DataSource = source
    End Sub

    ''' <summary>
    ''' マスタデータ_特定工程の登録項目を Items に追加する（NormalDataGridView.SpecificProcessItemsAdd と同じ規則）
    ''' </summary>
    ''' <param name="type">確認申請 / 中間検査 / 完了検査: その要素が "1" の項目を使う</param>
    ''' <param name="group">グループ（空なら全グループ）</param>
    ''' <remarks>When no master entry matches, the 選択リスト list 特定工程 is used instead.</remarks>
    Public Sub SetSpecificProcessItems(ByVal type As String, ByVal group As String)
        If Not IO.File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程) Then Return
        Dim ret As IEnumerable(Of XElement) = XElement.Load(AppSettings.GetFilePath_マスタデータ_特定工程).Elements().Where(Function(element) element.Element(type).Value = "1" AndAlso Not String.IsNullOrEmpty(element.<特定工程>.Value))
        If Not String.IsNullOrEmpty(group) Then
            ret = ret.Where(Function(element) element.<グループ>.Value = group)
        End If
        Dim names As List(Of String) = ret.Select(Function(element) element.<特定工程>.Value).ToList()
        If names.Count = 0 Then
            SetListItems("特定工程")
        Else
            Me.Items.Add(String.Empty)
            Me.Items.AddRange(names.ToArray())
        End If
    End Sub

    ''' <summary>
    ''' 選択リスト.xml から指定リストの Item 要素を取得する（ファイルがなければ Nothing）
    ''' </summary>
    Private Function GetListElements(ByVal listName As String) As List(Of XElement)
        If Not IO.File.Exists(AppSettings.GetFilePath_選択リスト) Then Return Nothing
        Return XDocument.Load(AppSettings.GetFilePath_選択リスト).Descendants("選択リスト").Descendants(listName).Descendants("Item").ToList()
    End Function

    ''' <summary>
    ''' 項目の描画（OwnerDrawFixed 用）
    ''' </summary>
    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        e.DrawBackground()
        If e.Index >= 0 Then
            TextRenderer.DrawText(e.Graphics, Me.GetItemText(Me.Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        End If
        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub

    ''' <summary>
    ''' フォーカス取得時に背景色を切り替える
    ''' </summary>
    Protected Overrides Sub OnEnter(e As EventArgs)
        _backColor = Me.BackColor
        If Not Me.FocusedBackColor.IsEmpty Then Me.BackColor = Me.FocusedBackColor
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>
    ''' フォーカス喪失時に背景色を戻す
    ''' </summary>
    Protected Overrides Sub OnLeave(e As EventArgs)
        If Not Me.FocusedBackColor.IsEmpty Then Me.BackColor = _backColor
        MyBase.OnLeave(e)
    End Sub
End Class
