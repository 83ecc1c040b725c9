' On load, the dialog fills one grid per section of the building confirmation application object
' (faces one to four and six) with names, split addresses and split structure text. A panel is
' hidden when its section has no non-empty value. CheckInputValues then checks only the grids
' whose panels are still visible, adds up required and length-over counts, and writes them into
' Label_説明. The check depends on InitializeControls having run first, because it reads panel
' visibility. If VisibleStatus is False once both have run, the dialog closes at once with OK.
Imports CALMETRO.Entity

Partial Public Class 申プロデータ読込ダイアログ
  Inherits MasterDialog

#Region "メソッド"

#Region "ロード"

  ''' <summary>
  ''' ロード
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub 申プロデータ読込ダイアログ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' Any exception raised while filling or checking the grids is passed to OnError with True.
    ' This handler does not close the dialog on that path.
    Try
      ' コントロールの設定
      InitializeControls()
      ' This must follow InitializeControls because it reads which panels stayed visible. The
      ' Boolean result is discarded here, so only the counts it writes into Label_説明 take effect.
      CheckInputValues()
      ' 実行可能であるか
      If VisibleStatus = False Then
        ' DialogResult is set before Close so the caller sees OK even though the user never
        ' interacts with the dialog.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
      End If
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' フォームの初期化
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub InitializeControls()
    '第一面_申請者
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第一面.申請者.氏名) Then
      ' The first cell is left empty and the name goes in the second. The object array must match
      ' the grid's column order.
      DataGridView_第一面_申請者.Rows.Add(New Object() {String.Empty, _申請書_確認申請書_建築物.確認申請書_建築物.第一面.申請者.氏名})
    Else
      ' Hiding the panel also makes CheckInputValues skip this grid entirely.
      Panel_第一面_申請者.Visible = False
    End If
    '第一面_設計者
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第一面.設計者.氏名) Then
      DataGridView_第一面_設計者.Rows.Add(New Object() {String.Empty, _申請書_確認申請書_建築物.確認申請書_建築物.第一面.設計者.氏名})
    Else
      Panel_第一面_設計者.Visible = False
    End If
    '第二面_建築主_氏名フリガナ
    Dim w建築主_氏名フリガナList As New List(Of 建築主_設置者_築造主)
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.氏名のフリガナ) Then
      ' The number 1 is written onto the application's own main owner entity, not a copy, so this
      ' assignment changes the loaded data. Entries in the other-owners collection keep whatever
      ' number they already carry.
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.番号 = 1
      w建築主_氏名フリガナList.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主)
    End If
    ' Only other owners with a non-empty furigana are kept, and they follow the main owner in
    ' collection order. For example, a main owner with furigana plus three others of which two
    ' have furigana gives three rows numbered 1 and the two existing numbers.
    w建築主_氏名フリガナList.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.Where(Function(n) Not String.IsNullOrEmpty(n.氏名のフリガナ)))
    If w建築主_氏名フリガナList.Count > 0 Then
      For Each x As 建築主_設置者_築造主 In w建築主_氏名フリガナList
        ' Each row holds the number, an empty cell, and the furigana.
        DataGridView_第二面_建築主_氏名フリガナ.Rows.Add(New Object() {x.番号, String.Empty, x.氏名のフリガナ})
      Next
    Else
      Panel_第二面_建築主_氏名フリガナ.Visible = False
    End If
    '第二面_建築主_氏名
    Dim w建築主_氏名List As New List(Of 建築主_設置者_築造主)
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.氏名) Then
      ' The same main-owner entity is renumbered to 1 again for each column group. Repeating the
      ' assignment leaves the value unchanged.
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.番号 = 1
      w建築主_氏名List.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主)
    End If
    w建築主_氏名List.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.Where(Function(n) Not String.IsNullOrEmpty(n.氏名)))
    If w建築主_氏名List.Count > 0 Then
      For Each x As 建築主_設置者_築造主 In w建築主_氏名List
        DataGridView_第二面_建築主_氏名.Rows.Add(New Object() {x.番号, String.Empty, x.氏名})
      Next
    Else
      Panel_第二面_建築主_氏名.Visible = False
    End If
    '第二面_建築主_住所
    Dim w建築主_住所List As New List(Of 建築主_設置者_築造主)
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.住所_番地) Then
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主.番号 = 1
      w建築主_住所List.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主)
    End If
    w建築主_住所List.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.Where(Function(n) Not String.IsNullOrEmpty(n.住所_番地)))
    If w建築主_住所List.Count > 0 Then
      For Each x As 建築主_設置者_築造主 In w建築主_住所List
        Dim w住所_市区町村 As String = String.Empty
        Dim w住所_町域 As String = String.Empty
        Dim w住所_丁目番地 As String = String.Empty
        Dim w住所_MaxCheck As String = String.Empty
        ' The four locals are declared with initializers inside the loop, so they restart empty
        ' for each entry. A row therefore never carries over split parts from the previous entry.
        DivisionAddress(x.郵便番号, x.住所_番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
        ' Each row holds the number, postal code, the three address parts, and the MaxCheck value.
        DataGridView_第二面_建築主_住所.Rows.Add(New Object() {x.番号, x.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
      Next
    Else
      Panel_第二面_建築主_住所.Visible = False
    End If
    '第二面_代理者_所在地
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.所在地_番地) Then
      Dim w住所_市区町村 As String = String.Empty
      Dim w住所_町域 As String = String.Empty
      Dim w住所_丁目番地 As String = String.Empty
      Dim w住所_MaxCheck As String = String.Empty
      DivisionAddress(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.郵便番号, _申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.所在地_番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
      ' The agent has a single entry with no other-agents collection, so its row has no number
      ' column and starts with the postal code.
      DataGridView_第二面_代理者_所在地.Rows.Add(New Object() {_申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
    Else
      Panel_第二面_代理者_所在地.Visible = False
    End If
    '第二面_設計者_所在地
    Dim w設計者_所在地List As New List(Of 代理者_設計者_工事監理者)
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.所在地_番地) Then
      ' Designers and construction supervisors share the 代理者_設計者_工事監理者 type, so this block and the
      ' supervisor block below build the same row shape.
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者.番号 = 1
      w設計者_所在地List.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者)
    End If
    w設計者_所在地List.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の設計者.Where(Function(n) Not String.IsNullOrEmpty(n.所在地_番地)))
    If w設計者_所在地List.Count > 0 Then
      For Each x As 代理者_設計者_工事監理者 In w設計者_所在地List
        Dim w住所_市区町村 As String = String.Empty
        Dim w住所_町域 As String = String.Empty
        Dim w住所_丁目番地 As String = String.Empty
        Dim w住所_MaxCheck As String = String.Empty
        DivisionAddress(x.郵便番号, x.所在地_番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
        DataGridView_第二面_設計者_所在地.Rows.Add(New Object() {x.番号, x.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
      Next
    Else
      Panel_第二面_設計者_所在地.Visible = False
    End If
    '第二面_建築設備の設計に関し意見を聴いた者_所在地
    Dim w建築設備の設計に関し意見を聴いた者_所在地List As New List(Of 建築設備の設計に関し意見を聴いた者)
    ' The consulted equipment adviser follows the same pattern: the main entry is numbered 1 and
    ' put first, then the others with a non-empty address are appended.
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築設備の設計に関し意見を聴いた者.所在地_番地) Then
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築設備の設計に関し意見を聴いた者.番号 = 1
      w建築設備の設計に関し意見を聴いた者_所在地List.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築設備の設計に関し意見を聴いた者)
    End If
    w建築設備の設計に関し意見を聴いた者_所在地List.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築設備の設計に関し意見を聴いた者.Where(Function(n) Not String.IsNullOrEmpty(n.所在地_番地)))
    If w建築設備の設計に関し意見を聴いた者_所在地List.Count > 0 Then
      For Each x As 建築設備の設計に関し意見を聴いた者 In w建築設備の設計に関し意見を聴いた者_所在地List
        Dim w住所_市区町村 As String = String.Empty
        Dim w住所_町域 As String = String.Empty
        Dim w住所_丁目番地 As String = String.Empty
        Dim w住所_MaxCheck As String = String.Empty
        DivisionAddress(x.郵便番号, x.所在地_番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
        DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Rows.Add(New Object() {x.番号, x.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
      Next
    Else
      Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Visible = False
    End If
    '第二面_工事監理者_所在地
    Dim w工事監理者_所在地List As New List(Of 代理者_設計者_工事監理者)
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.所在地_番地) Then
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.番号 = 1
      w工事監理者_所在地List.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者)
    End If
    w工事監理者_所在地List.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事監理者.Where(Function(n) Not String.IsNullOrEmpty(n.所在地_番地)))
    If w工事監理者_所在地List.Count > 0 Then
      For Each x As 代理者_設計者_工事監理者 In w工事監理者_所在地List
        Dim w住所_市区町村 As String = String.Empty
        Dim w住所_町域 As String = String.Empty
        Dim w住所_丁目番地 As String = String.Empty
        Dim w住所_MaxCheck As String = String.Empty
        DivisionAddress(x.郵便番号, x.所在地_番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
        DataGridView_第二面_工事監理者_所在地.Rows.Add(New Object() {x.番号, x.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
      Next
    Else
      Panel_第二面_工事監理者_所在地.Visible = False
    End If
    '第二面_工事施工者_所在地
    Dim w工事施工者_所在地List As New List(Of 工事施工者)
    ' The contractor block repeats the pattern with the 工事施工者 type and its own other-contractors
    ' collection.
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.所在地_番地) Then
      _申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.番号 = 1
      w工事施工者_所在地List.Add(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者)
    End If
    w工事施工者_所在地List.AddRange(_申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事施工者.Where(Function(n) Not String.IsNullOrEmpty(n.所在地_番地)))
    If w工事施工者_所在地List.Count > 0 Then
      For Each x As 工事施工者 In w工事施工者_所在地List
        Dim w住所_市区町村 As String = String.Empty
        Dim w住所_町域 As String = String.Empty
        Dim w住所_丁目番地 As String = String.Empty
        Dim w住所_MaxCheck As String = String.Empty
        DivisionAddress(x.郵便番号, x.所在地_番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
        DataGridView_第二面_工事施工者_所在地.Rows.Add(New Object() {x.番号, x.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
      Next
    Else
      Panel_第二面_工事施工者_所在地.Visible = False
    End If

    ''第三面_地名地番
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.番地) Then
      Dim w住所_市区町村 As String = String.Empty
      Dim w住所_町域 As String = String.Empty
      Dim w住所_丁目番地 As String = String.Empty
      Dim w住所_MaxCheck As String = String.Empty
      DivisionAddress(_申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.郵便番号, _申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
      DataGridView_第三面_地名地番.Rows.Add(New Object() {_申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
    Else
      Panel_第三面_地名地番.Visible = False
    End If

    ''第三面_住居表示
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第三面.住居表示.番地) Then
      Dim w住所_市区町村 As String = String.Empty
      Dim w住所_町域 As String = String.Empty
      Dim w住所_丁目番地 As String = String.Empty
      Dim w住所_MaxCheck As String = String.Empty
      DivisionAddress(_申請書_確認申請書_建築物.確認申請書_建築物.第三面.住居表示.郵便番号, _申請書_確認申請書_建築物.確認申請書_建築物.第三面.住居表示.番地, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck)
      DataGridView_第三面_住居表示.Rows.Add(New Object() {_申請書_確認申請書_建築物.確認申請書_建築物.第三面.住居表示.郵便番号, w住所_市区町村, w住所_町域, w住所_丁目番地, w住所_MaxCheck})
    Else
      Panel_第三面_住居表示.Visible = False
    End If

    ''第三面_建築物の高さ等
    If Not String.IsNullOrEmpty(_申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.構造_主要) Then
      Dim w構造_主要_補正1 As String = String.Empty
      Dim w構造_主要_補正2 As String = String.Empty
      ' The main structure text is split into two corrected values, which fill the grid's only two
      ' columns.
      Division建築物の構造(_申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.構造_主要, w構造_主要_補正1, w構造_主要_補正2)
      DataGridView_第三面_建築物の構造.Rows.Add(New Object() {w構造_主要_補正1, w構造_主要_補正2})
    Else
      Panel_第三面_建築物の構造.Visible = False
    End If

    ''第四面_建築物_構造
    Dim w第四面List As IEnumerable(Of Entity.確認申請書_建築物_建築物別概要) = _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(n) Not String.IsNullOrEmpty(n.構造.主要))
    If w第四面List.Count > 0 Then
      For Each x As 確認申請書_建築物_建築物別概要 In w第四面List
        Dim w構造_主要_補正1 As String = String.Empty
        Dim w構造_主要_補正2 As String = String.Empty
        Division建築物の構造(x.構造.主要, w構造_主要_補正1, w構造_主要_補正2)
        ' Each face-four row starts with the building entry's own number, followed by the two
        ' corrected structure values.
        DataGridView_第四面_建築物の構造.Rows.Add(New Object() {x.番号, w構造_主要_補正1, w構造_主要_補正2})
      Next
    Else
      Panel_第四面_建築物の構造.Visible = False
    End If

    ''第六面_建築物_構造
    Dim w第六面List As IEnumerable(Of Entity.確認申請書_建築物_建築物独立部分概要) = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(n) Not String.IsNullOrEmpty(n.建築物の高さ等.構造_主要))
    If w第六面List.Count > 0 Then
      For Each x As Entity.確認申請書_建築物_建築物独立部分概要 In w第六面List
        ' The key is built from the building number and the entry number; for example, 棟番号 2 and
        ' 番号 3 give "2-3". This key labels the row in place of a single number.
        Dim w棟番号_判定 As String = String.Format("{0}-{1}", x.棟番号, x.番号)
        Dim w建築物の構造_主要_補正1 As String = String.Empty
        Dim w建築物の構造_主要_補正2 As String = String.Empty
        Division建築物の構造(x.建築物の高さ等.構造_主要, w建築物の構造_主要_補正1, w建築物の構造_主要_補正2)
        DataGridView_第六面_建築物の構造.Rows.Add(New Object() {w棟番号_判定, w建築物の構造_主要_補正1, w建築物の構造_主要_補正2})
      Next
    Else
      Panel_第六面_建築物の構造.Visible = False
    End If
  End Sub

  ''' <summary>
  ''' 入力値チェック
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function CheckInputValues() As Boolean
    ' This overload uses throwaway counters starting at zero for callers that only need the pass
    ' or fail result and the label update.
    Dim requiredCount As Integer = 0
    Dim lengthOverCount As Integer = 0
    Return CheckInputValues(requiredCount, lengthOverCount)
  End Function

  ''' <summary>
  ''' 入力値チェック
  ''' </summary>
  ''' <param name="requiredCount"></param>
  ''' <param name="lengthOverCount"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function CheckInputValues(ByRef requiredCount As Integer, ByRef lengthOverCount As Integer) As Boolean
    ' 正常と仮定する
    Dim ret As Boolean = True
    ' A failed grid sets ret to False without returning early, so every visible grid is still
    ' checked. The same counters are passed by reference each time, so after the last grid they
    ' hold totals across all checked grids.
    If Panel_第一面_申請者.Visible Then
      If Not CheckInputValues(DataGridView_第一面_申請者, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第一面_設計者.Visible Then
      If Not CheckInputValues(DataGridView_第一面_設計者, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_建築主_氏名フリガナ.Visible Then
      If Not CheckInputValues(DataGridView_第二面_建築主_氏名フリガナ, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_建築主_氏名.Visible Then
      If Not CheckInputValues(DataGridView_第二面_建築主_氏名, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_建築主_住所.Visible Then
      If Not CheckInputValues(DataGridView_第二面_建築主_住所, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_代理者_所在地.Visible Then
      If Not CheckInputValues(DataGridView_第二面_代理者_所在地, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_設計者_所在地.Visible Then
      If Not CheckInputValues(DataGridView_第二面_設計者_所在地, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Visible Then
      If Not CheckInputValues(DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_工事監理者_所在地.Visible Then
      If Not CheckInputValues(DataGridView_第二面_工事監理者_所在地, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第二面_工事施工者_所在地.Visible Then
      If Not CheckInputValues(DataGridView_第二面_工事施工者_所在地, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第三面_地名地番.Visible Then
      If Not CheckInputValues(DataGridView_第三面_地名地番, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第三面_住居表示.Visible Then
      If Not CheckInputValues(DataGridView_第三面_住居表示, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第三面_建築物の構造.Visible Then
      If Not CheckInputValues(DataGridView_第三面_建築物の構造, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第四面_建築物の構造.Visible Then
      If Not CheckInputValues(DataGridView_第四面_建築物の構造, requiredCount, lengthOverCount) Then ret = False
    End If
    If Panel_第六面_建築物の構造.Visible Then
      If Not CheckInputValues(DataGridView_第六面_建築物の構造, requiredCount, lengthOverCount) Then ret = False
    End If
    ' 説明 is used as a format string, with {0} receiving the required count and {1} the length-over
    ' count.
    Label_説明.Text = String.Format(説明, requiredCount, lengthOverCount)
    ' ret stays True only if every checked grid passed. When all panels are hidden, it returns
    ' True and both counts in the label are zero.
    Return ret
  End Function

#End Region

#End Region

End Class
