''' <summary>
''' 同じ物件・区分の以前の申請書（確認申請書・計画変更確認申請書、または中間検査申請書）を選び、
''' その中間検査の一覧・特定工程を今回の申請書へ引き継ぐダイアログ。
''' The source and target are chosen by the two numbers given to the constructor:
''' 取込元 0 = 確認申請書/計画変更確認申請書, 1 = 前回の中間検査申請書（表示せずに取り込む）, 2 = 中間検査申請書（一覧から選ぶ）;
''' 取込先 1 = 今回申請以前の中間検査, 2 = 今回申請以降の中間検査, 3 = 検査経過（完了検査申請書）.
''' Candidates come from the 申請書インデックス; their data are read from DataPath\物件ID\区分名\申請書ID.xml.
''' </summary>
Public Class 中間検査選択ダイアログ

    Private _基本情報 As Entity.申請書_基本情報
    ''' <summary>
    ''' 0 gathers 確認申請書 and 計画変更確認申請書 candidates and reads 特定工程工事終了予定年月日; any other value gathers
    ''' 中間検査申請書 candidates and reads their 第三面 lists.
    ''' </summary>
    Private _取込元 As Integer
    ''' <summary>
    ''' Picks which result property SetResult fills (1, 2 or 3); any other value leaves all three
    ''' Nothing.
    ''' </summary>
    Private _取込先 As Integer
    ''' <summary>取込元の種別の申請書（作成日順）</summary>
    Private _候補 As New List(Of XElement)
    ''' <summary>一覧に出す最初の候補。通常は前回の申請書のみ</summary>
    Private _開始Index As Integer
    ''' <summary>SetEntity で読み込んだ前回の申請書データ</summary>
    Private _前回データ As XElement

    ''' <summary>前回の申請書の特定工程（前回受けた中間検査）を今回申請以前の中間検査・検査経過に加えるか</summary>
    Public Property 今回の特定工程 As Boolean
    ''' <summary>
    ''' Each result list stays Nothing until SetResult runs with the matching 取込先.
    ''' </summary>
    Public Property 今回申請以前の中間検査 As List(Of Entity.中間検査申請書_第三面_今回申請以前の中間検査)
    Public Property 今回申請以降の中間検査 As List(Of Entity.中間検査申請書_第三面_今回申請以降の中間検査)
    Public Property 検査経過 As List(Of Entity.完了検査申請書_第三面_検査経過)

    Public Sub New(ByVal 基本情報 As Entity.申請書_基本情報, ByVal 取込元 As Integer, ByVal 取込先 As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _基本情報 = 基本情報
        _取込元 = 取込元
        _取込先 = 取込先

        ' The candidate types depend only on 取込元: 0 allows two types, anything else only 中間検査申請書.
        Dim 種別 As Integer() = If(取込元 = 0, {GlobalConst.申請書種別.確認申請書, GlobalConst.申請書種別.計画変更確認申請書}, {GlobalConst.申請書種別.中間検査申請書})
        If IO.File.Exists(AppSettings.GetIndexFilePath()) Then
            ' Keeps only this 物件 and this 区分, drops the current 申請書 itself and orders by the 作成日
            ' text, so the last candidate is taken as the previous one. With no index file, _候補
            ' stays empty.
            _候補 = XElement.Load(AppSettings.GetIndexFilePath()).Elements("物件").Where(Function(x) x.<物件ID>.Value = 基本情報.物件ID) _
                .Elements(GlobalConst.Get区分名(基本情報.区分.Value)).Elements("申請書") _
                .Where(Function(x) x.<申請書ID>.Value <> 基本情報.申請書ID AndAlso 種別.Contains(CommonTools.ValInt(x.<申請書種別>.Value))) _
                .OrderBy(Function(x) x.<作成日>.Value).ToList()
        End If
        ' With 3 candidates this is 2, so the grid shows only the newest; with none it is 0 and
        ' the Load loop adds no rows.
        _開始Index = Math.Max(_候補.Count - 1, 0)
    End Sub

    ''' <summary>前回（最新）の申請書ID。該当がない場合は空文字</summary>
    Public ReadOnly Property 前回の申請書ID As String
        Get
            Return If(_候補.Count = 0, String.Empty, _候補.Last.<申請書ID>.Value)
        End Get
    End Property

    ''' <summary>前回の中間検査申請書で今回申請以降の中間検査が「有」だったか</summary>
    Public ReadOnly Property 今回申請以降の中間検査チェック As Boolean
        Get
            ' Each read of this property loads the data file again; it is False when there is no
            ' previous 申請書 or the flag element is absent.
            Return 前回の申請書ID <> String.Empty AndAlso LoadData(前回の申請書ID).Descendants("今回申請以降の中間検査チェック").FirstOrDefault()?.Value = "1"
        End Get
    End Property

    ''' <summary>前回の確認申請書で特定工程工事終了予定年月日が「有」だったか</summary>
    Public ReadOnly Property 特定工程工事終了予定年月日チェック As Boolean
        Get
            ' Same reload-and-check as above, on the 確認申請書 flag.
            Return 前回の申請書ID <> String.Empty AndAlso LoadData(前回の申請書ID).Descendants("特定工程工事終了予定年月日チェック").FirstOrDefault()?.Value = "1"
        End Get
    End Property

    ''' <summary>一覧に前回の申請書だけでなく、取込元の種別の申請書をすべて出す</summary>
    Public Sub ResetRequestDocumentID()
        ' Rows are added in Load, so this has effect only if called before the dialog is shown.
        _開始Index = 0
    End Sub

    ''' <summary>前回の申請書データを読み込む（ダイアログを表示せずに DirectReturn で結果を得るため）</summary>
    Public Sub SetEntity()
        ' Must run before DirectReturn, which does nothing while _前回データ is Nothing.
        If 前回の申請書ID <> String.Empty Then _前回データ = LoadData(前回の申請書ID)
    End Sub

    ''' <summary>SetEntity で読み込んだ前回の申請書から、取込先の一覧を作る。前回の申請書がなければ一覧は Nothing のまま</summary>
    Public Sub DirectReturn()
        If _前回データ IsNot Nothing Then SetResult(_前回データ)
    End Sub

    Private Sub 中間検査選択ダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            For i = _開始Index To _候補.Count - 1
                ' The last cell carries the 申請書ID so the click handler can load that file.
                SearchDataGridView.Rows.Add(_候補(i).<申請書名>.Value, _候補(i).<申請日>.Value, "選択", _候補(i).<申請書ID>.Value)
            Next
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SearchDataGridView.CellContentClick
        Try
            ' Header clicks report row -1, and clicks outside the 選択 column are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex <> Column選択.Index Then Return
            SetResult(LoadData(SearchDataGridView.Rows(e.RowIndex).Cells(Column申請書ID.Index).Value.ToString))
            ' Set before Close so ShowDialog returns OK only after a result was built.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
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

    Private Function LoadData(申請書ID As String) As XElement
        ' Builds a 基本情報 that differs from the current one only in 申請書ID, so GetDataFilePath
        ' resolves the other 申請書's file; a missing file makes Load throw.
        Return XElement.Load(AppSettings.GetDataFilePath(New Entity.申請書_基本情報 With {.物件ID = _基本情報.物件ID, .区分 = _基本情報.区分, .申請書ID = 申請書ID}))
    End Function

    Private Sub SetResult(data As XElement)
        Select Case _取込先
            Case 1
                今回申請以前の中間検査 = 以前の中間検査(Of Entity.中間検査申請書_第三面_今回申請以前の中間検査)(data)
            Case 2
                ' A 確認申請書 has no 第三面 list, so each row of its 特定工程工事終了予定年月日 becomes one entry; an
                ' empty date becomes Nothing.
                If _取込元 = 0 Then
                    ' 確認申請書の特定工程工事終了予定年月日が、今回申請以降の中間検査になる
                    今回申請以降の中間検査 = data.Descendants("特定工程工事終了予定年月日").First().Elements().Select(
                        Function(x) New Entity.中間検査申請書_第三面_今回申請以降の中間検査 With {
                            .番号 = CommonTools.ValIntNullable(x.<番号>.Value), .回数 = CommonTools.ValIntNullable(x.<回数>.Value), .特定工程 = x.<特定工程>.Value,
                            .特定工程工事終了予定年月日 = If(CommonTools.ValDate(x.<予定年月日>.Value) = Date.MinValue, CType(Nothing, Date?), CommonTools.ValDate(x.<予定年月日>.Value))}).ToList()
                Else
                    今回申請以降の中間検査 = ReadList(Of Entity.中間検査申請書_第三面_今回申請以降の中間検査)(data.<中間検査申請書>.<第三面>.<今回申請以降の中間検査>.FirstOrDefault)
                End If
            Case 3
                検査経過 = 以前の中間検査(Of Entity.完了検査申請書_第三面_検査経過)(data)
        End Select
    End Sub

    ''' <summary>
    ''' 前回の中間検査申請書の今回申請以前の中間検査に、今回の特定工程が True なら前回受けた検査（検査機関・次の回数・特定工程）を加えた一覧。
    ''' The list keeps at least the two entries the screens show in their fixed rows.
    ''' </summary>
    Private Function 以前の中間検査(Of T As New)(data As XElement) As List(Of T)
        ' FirstOrDefault lets a 申請書 without 第三面 through; ReadList then gets Nothing and returns an
        ' empty list.
        Dim 第三面 As XElement = data.<中間検査申請書>.<第三面>.FirstOrDefault
        Dim list = ReadList(Of T)(第三面?.Element("今回申請以前の中間検査"))
        If 今回の特定工程 AndAlso 第三面 IsNot Nothing Then
            ' Counts rows already used: with rows {回数 1} and {blank}, 回数 becomes 2. These members
            ' are late bound, so T must expose 番号, 回数, 特定工程 and 検査機関 or this throws at run time.
            Dim 回数 As Integer = list.Where(Function(p) CObj(p).回数 IsNot Nothing OrElse CObj(p).特定工程 <> String.Empty).Count + 1
            ' The first wholly blank row is reused, so the padding rows are filled before the list
            ' grows.
            Dim entry As Object = list.FirstOrDefault(Function(p) CObj(p).回数 Is Nothing AndAlso CObj(p).特定工程 = String.Empty)
            If entry Is Nothing Then
                entry = New T
                ' New rows continue the numbering: three rows give 番号 4.
                entry.番号 = list.Count + 1
                list.Add(CType(entry, T))
            End If
            entry.検査機関 = 第三面.<検査機関>.Value
            entry.回数 = 回数
            entry.特定工程 = 第三面.<特定工程>.<特定工程>.Value
        End If
        ' An empty list gets rows 番号 1 and 2; a list of one gets only 番号 2.
        Do While list.Count < 2
            Dim blank As Object = New T
            blank.番号 = list.Count + 1
            list.Add(CType(blank, T))
        Loop
        Return list
    End Function

    ''' <summary>一覧要素の各項目を、同名のプロパティ（文字列・整数・日付）に設定したエンティティの一覧にする</summary>
    Private Function ReadList(Of T As New)(listElement As XElement) As List(Of T)
        Dim list As New List(Of T)
        ' A missing list element yields an empty list, never Nothing.
        If listElement Is Nothing Then Return list
        For Each item In listElement.Elements
            Dim entity As New T
            For Each child In item.Elements
                Dim prop = GetType(T).GetProperty(child.Name.LocalName)
                ' Empty values and children with no matching property are skipped, so those
                ' properties keep their defaults.
                If prop Is Nothing OrElse child.Value = String.Empty Then Continue For
                If prop.PropertyType Is GetType(String) Then
                    prop.SetValue(entity, child.Value.Replace(vbLf, Environment.NewLine), Nothing)
                ElseIf prop.PropertyType Is GetType(Integer?) Then
                    prop.SetValue(entity, CommonTools.ValIntNullable(child.Value), Nothing)
                ElseIf prop.PropertyType Is GetType(Date?) Then
                    ' Only String, Integer? and Date? properties are set; properties of any other
                    ' type are left untouched.
                    prop.SetValue(entity, CType(CommonTools.ValDate(child.Value), Date?), Nothing)
                End If
            Next
            list.Add(entity)
        Next
        Return list
    End Function

End Class
