''' <summary>
''' Copies one floor's outline row of a single building onto one floor, or a range of floors, of the
''' same kind (P, F, B or M). The constructor fills three combo boxes with this building's floors
''' and leaves out any floor whose 統合 flag is set. CopyButton_Click validates the choices. It then
''' replaces each target row in the shared list with a deep copy of the source row that keeps the
''' target's own 番号 and 階, and it also overwrites any run of merged floors directly above each
''' target. Merge state comes from Get統合, which reads the application object's 第四面 data rather than
''' the list. On success the sorted list is left in the property and DialogResult is OK.
''' </summary>
Public Class 階情報をコピーダイアログ

#Region "定数"
    ''' <summary>
    ''' Single-letter 階種別 codes. Each combo item is one of these letters followed by the floor
    ''' number, and CopyButton_Click splits the text back apart with Substring(0, 1) and
    ''' Substring(1).
    ''' </summary>
    Private Const PENTHOUSE As String = "P"
    Private Const FLOORS As String = "F"
    Private Const BASEMENT As String = "B"
    Private Const MIDDLE As String = "M"
#End Region


#Region "Field"

    ''' <summary>
    ''' Building whose rows are listed and copied; every query on the list, and the 第四面 lookup in
    ''' Get統合, filters on this number.
    ''' </summary>
    Private _棟番号 As Integer

    ''' <summary>
    ''' Row counts per kind for this building, taken once in the constructor from the list as passed
    ''' in; for example, three rows with 階種別 "F" give _F階数 = 3.
    ''' </summary>
    Private _P階数 As Integer = 0
    Private _F階数 As Integer = 0
    Private _B階数 As Integer = 0
    Private _M階数 As Integer = 0
    ''' <summary>
    ''' Shared list of floor rows; CopyButton_Click removes and adds rows in it directly and then
    ''' replaces it with a new sorted list.
    ''' </summary>
    Private _建築物の階別概要リスト As List(Of Entity.確認申請書_建築物_建築物の階別概要)
    ''' <summary>
    ''' Application data that Get統合 reads merge flags from; nothing in this dialog changes it.
    ''' </summary>
    Private _申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

#End Region

#Region "プロパティ"

    Public Property 棟番号 As Integer
        Get
            Return _棟番号
        End Get
        Set(ByVal value As Integer)
            _棟番号 = value
        End Set
    End Property

    Public Property 建築物の階別概要リスト As List(Of Entity.確認申請書_建築物_建築物の階別概要)
        Get
            Return _建築物の階別概要リスト
        End Get
        Set(ByVal value As List(Of Entity.確認申請書_建築物_建築物の階別概要))
            _建築物の階別概要リスト = value
        End Set
    End Property

    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
        Get
            Return _申請書_確認申請書_建築物
        End Get
        Set(ByVal value As Entity.申請書_確認申請書_建築物)
            _申請書_確認申請書_建築物 = value
        End Set
    End Property

#End Region

#Region "初期化"
    ''' <summary>
    ''' Rows without a 番号 are counted in the 階数 fields but never listed in the combo boxes.
    ''' </summary>
    Public Sub New(ByVal 棟番号 As Integer, ByVal entity As List(Of Entity.確認申請書_建築物_建築物の階別概要), ByVal baseEntity As Entity.申請書_確認申請書_建築物)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._棟番号 = 棟番号
        Me._建築物の階別概要リスト = entity
        Me._申請書_確認申請書_建築物 = baseEntity
        ' P階数を算出
        Me._P階数 = Me.建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = PENTHOUSE).Count()
        ' F階数を算出
        Me._F階数 = Me.建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = FLOORS).Count()
        ' B階数を算出
        Me._B階数 = Me.建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = BASEMENT).Count()
        ' M階数を算出
        Me._M階数 = Me.建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = MIDDLE).Count()

        ' コンボボックスに最初は空文字を追加
        Me.ComboBox_コピー元.Items.Add(String.Empty)
        ' The blank first item lets the optional range end (コピー先_To) stay empty, which
        ' CopyButton_Click treats as a single-floor copy.
        Me.ComboBox_コピー先_From.Items.Add(String.Empty)
        Me.ComboBox_コピー先_To.Items.Add(String.Empty)

        ' P階のコンボボックスに追加
        For Each info As Entity.確認申請書_建築物_建築物の階別概要 In 建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = PENTHOUSE AndAlso p.番号.HasValue).OrderByDescending(Function(p) p.番号.Value)

            ' Merged floors are not offered as source or target; they change only through the
            ' follow-on step in CopyButton_Click.
            If Me.[Get統合](info.番号.Value, PENTHOUSE) Then
                Continue For '統合を飛ばす   
            End If

            ' 番号 is a Nullable Integer already checked with HasValue, so & yields text such as
            ' "F2".
            Dim itemText As String = info.階種別 & info.番号 '表示項目を作成
            Me.ComboBox_コピー元.Items.Add(itemText)
            Me.ComboBox_コピー先_From.Items.Add(itemText)
            Me.ComboBox_コピー先_To.Items.Add(itemText)
        Next
        ' F階のコンボボックスに追加
        For Each info As Entity.確認申請書_建築物_建築物の階別概要 In 建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = FLOORS AndAlso p.番号.HasValue).OrderByDescending(Function(p) p.番号.Value)

            If Me.[Get統合](info.番号.Value, FLOORS) Then
                Continue For '統合を飛ばす   
            End If

            Dim itemText As String = info.階種別 & info.番号 '表示項目を作成
            Me.ComboBox_コピー元.Items.Add(itemText)
            Me.ComboBox_コピー先_From.Items.Add(itemText)
            Me.ComboBox_コピー先_To.Items.Add(itemText)
        Next
        ' B階のコンボボックスに追加
        For Each info As Entity.確認申請書_建築物_建築物の階別概要 In 建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = BASEMENT AndAlso p.番号.HasValue).OrderBy(Function(p) p.番号.Value)

            If Me.[Get統合](info.番号.Value, BASEMENT) Then
                Continue For '統合を飛ばす   
            End If

            Dim itemText As String = info.階種別 & info.番号 '表示項目を作成
            Me.ComboBox_コピー元.Items.Add(itemText)
            Me.ComboBox_コピー先_From.Items.Add(itemText)
            Me.ComboBox_コピー先_To.Items.Add(itemText)
        Next
        ' M階のコンボボックスに追加
        For Each info As Entity.確認申請書_建築物_建築物の階別概要 In 建築物の階別概要リスト.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = MIDDLE AndAlso p.番号.HasValue).OrderBy(Function(p) p.番号.Value)

            If Me.[Get統合](info.番号.Value, MIDDLE) Then
                Continue For '統合を飛ばす   
            End If

            Dim itemText As String = info.階種別 & info.番号 '表示項目を作成
            Me.ComboBox_コピー元.Items.Add(itemText)
            Me.ComboBox_コピー先_From.Items.Add(itemText)
            Me.ComboBox_コピー先_To.Items.Add(itemText)
        Next

    End Sub
#End Region

#Region "コピーボタンクリック"
    ''' <summary>
    ''' Validation runs in a fixed order, and each failure shows a message, focuses the offending
    ''' box and returns before the list is touched; any exception raised while parsing or copying
    ''' goes to OnError.
    ''' </summary>
    Private Sub CopyButton_Click(sender As System.Object, e As System.EventArgs) Handles CopyButton.Click

        Try

            ' コピー元の選択チェック
            If Me.ComboBox_コピー元.Text = String.Empty Then
                MessageBox.Show("コピー元を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー元.Focus()
                Return
            End If
            '統合されているか
            If Me.[Get統合](CommonTools.ValInt(Me.ComboBox_コピー元.Text.Substring(1)), Me.ComboBox_コピー元.Text.Substring(0, 1)) Then
                MessageBox.Show("統合された階をコピーすることはできません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー元.Focus()
                Return
            End If
            ' コピー先の選択チェック
            If Me.ComboBox_コピー先_From.Text = String.Empty Then
                MessageBox.Show("コピー先を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー先_From.Focus()
                Return
            End If
            ' 総合で使うのでここで宣言
            Dim 階種別_コピー元 As String = Me.ComboBox_コピー元.Text.Substring(0, 1)
            Dim 番号_コピー元 As Integer = CommonTools.ValInt(Me.ComboBox_コピー元.Text.Substring(1))
            Dim 番号_コピー先_From As Integer = CommonTools.ValInt(Me.ComboBox_コピー先_From.Text.Substring(1))
            Dim 番号_コピー先_To As Integer = 0
            If Me.ComboBox_コピー先_To.Text <> String.Empty Then
                番号_コピー先_To = CommonTools.ValInt(Me.ComboBox_コピー先_To.Text.Substring(1))
            End If

            ' コピー先の選択チェック
            If Me.ComboBox_コピー先_From.Text = String.Empty OrElse Me.ComboBox_コピー元.Text = Me.ComboBox_コピー先_From.Text Then
                MessageBox.Show("コピー先を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー先_From.Focus()
                Return
                ' コピー側種別が違う場合はアラート
            ElseIf 階種別_コピー元 <> Me.ComboBox_コピー先_From.Text.Substring(0, 1) OrElse (Me.ComboBox_コピー先_To.Text <> String.Empty AndAlso 階種別_コピー元 <> Me.ComboBox_コピー先_To.Text.Substring(0, 1)) Then
                MessageBox.Show("コピー元とコピー先で階種別が一致していません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー先_From.Focus()
                Return
            ElseIf Me.ComboBox_コピー先_To.Text <> String.Empty AndAlso 階種別_コピー元 <> Me.ComboBox_コピー先_To.Text.Substring(0, 1) Then
                MessageBox.Show("コピー元とコピー先で階種別が一致していません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー先_To.Focus()
                Return
            ElseIf Me.ComboBox_コピー先_To.Text <> String.Empty AndAlso Me.ComboBox_コピー先_From.Text.Substring(0, 1) <> Me.ComboBox_コピー先_To.Text.Substring(0, 1) Then
                MessageBox.Show("コピー先の階種別が一致していません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー先_To.Focus()
                Return
            ElseIf Me.ComboBox_コピー先_To.Text <> String.Empty AndAlso 番号_コピー先_From > 番号_コピー先_To OrElse
            (Me.ComboBox_コピー先_To.Text <> String.Empty AndAlso 番号_コピー先_From <= 番号_コピー元 AndAlso 番号_コピー元 <= 番号_コピー先_To) OrElse
                (Me.ComboBox_コピー先_To.Text <> String.Empty AndAlso Me.ComboBox_コピー先_From.Text = Me.ComboBox_コピー先_To.Text) Then
                MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_コピー先_From.Focus()
                Return
            End If

            ' コピー前の階情報を取得（塔屋・屋階用）
            Dim entity階別概要_コピー前 As Entity.確認申請書_建築物_建築物の階別概要 = Me.建築物の階別概要リスト.Find(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.番号.HasValue AndAlso p.番号.Value = 番号_コピー元 AndAlso p.階種別 = 階種別_コピー元)

            ' シリアライザオブジェクト生成
            ' MemoryStreamの生成
            ' Serializeメソッドの実行
            ' MemoryStreamのPositionを0にする
            ' Deserializeメソッドで復元

            Dim 番号_コピー先_終了 As Integer = 番号_コピー先_From
            If Me.ComboBox_コピー先_To.Text <> String.Empty Then
                番号_コピー先_終了 = 番号_コピー先_To
            End If

            Dim serializer = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            ' 逆にしないとうまくコピーできない
            Dim loop_From As Integer = Math.Min(番号_コピー先_From, 番号_コピー先_終了)
            For index As Integer = loop_From To Math.Max(番号_コピー先_From, 番号_コピー先_終了)
                Dim copy_番号 As Integer = index
                '統合を飛ばす
                If Not Me.[Get統合](copy_番号, Me.ComboBox_コピー元.Text.Substring(0, 1)) Then

                    '保存した建築物の階別概要情報の置き換えを行う
                    Dim 階 As String = 建築物の階別概要リスト.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = copy_番号 AndAlso p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = ComboBox_コピー元.Text.Substring(0, 1)).階
                    ' RemoveAll drops every matching row, so several rows with one number collapse
                    ' into the single clone.
                    Me.建築物の階別概要リスト.RemoveAll(Function(p) p.番号.HasValue AndAlso p.番号.Value = copy_番号 AndAlso p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = ComboBox_コピー元.Text.Substring(0, 1)) '既存を消す
                    ' Serializing and then deserializing gives an independent deep copy, so later
                    ' edits to one floor do not alter the source or the other floors; the entity
                    ' type has to be serializable for this.
                    Dim buffer As New System.IO.MemoryStream
                    serializer.Serialize(buffer, entity階別概要_コピー前)  'ローカル変数のシリアライズ
                    buffer.Position = 0
                    Dim clone_階別概要 As Entity.確認申請書_建築物_建築物の階別概要 = serializer.Deserialize(buffer) 'デシリアライズ
                    buffer.Dispose()
                    clone_階別概要.番号 = copy_番号
                    clone_階別概要.階 = 階
                    建築物の階別概要リスト.Add(clone_階別概要)
                End If

                ' Number of this building's rows of this kind after the replacement, used as the
                ' highest number the scan below goes to.
                Dim 加算対象階数 As Integer = Me._建築物の階別概要リスト.Where(Function(p) p.棟番号 = Me.棟番号 AndAlso p.階種別 = ComboBox_コピー元.Text.Substring(0, 1)).Select(Function(db) db).Count()

                Dim 加算する番号リスト As New List(Of Integer)

                ' Collects the run of merged floors directly above the target and stops at the
                ' first unmerged one; with 7 F rows and F5 and F6 merged, target F4 adds 5 and 6.
                ' This step runs even when the target itself was merged and skipped above.
                For individual As Integer = copy_番号 + 1 To 加算対象階数
                    If Not Me.[Get統合](individual, 階種別_コピー元) Then
                        Exit For
                    End If

                    加算する番号リスト.Add(individual)

                Next

                ' Each follow-on floor also gets the source's content and keeps its own 階 when it
                ' had a row; unlike the main loop, this step accepts a floor with no row.
                For Each cp_番号 As Integer In 加算する番号リスト
                    Dim 既存_階別概要2 As Entity.確認申請書_建築物_建築物の階別概要 = 建築物の階別概要リスト.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = cp_番号 AndAlso p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = ComboBox_コピー元.Text.Substring(0, 1))
                    Me.建築物の階別概要リスト.RemoveAll(Function(p) p.番号.HasValue AndAlso p.番号.Value = cp_番号 AndAlso p.棟番号.HasValue AndAlso p.棟番号.Value = Me.棟番号 AndAlso p.階種別 = ComboBox_コピー元.Text.Substring(0, 1)) '既存を消す
                    Dim buffer2 As New System.IO.MemoryStream
                    serializer.Serialize(buffer2, entity階別概要_コピー前)  'ローカル変数のシリアライズ
                    buffer2.Position = 0
                    Dim clone_階別概要2 As Entity.確認申請書_建築物_建築物の階別概要 = serializer.Deserialize(buffer2) 'デシリアライズ
                    buffer2.Dispose()
                    clone_階別概要2.番号 = cp_番号
                    If 既存_階別概要2 IsNot Nothing Then
                        clone_階別概要2.階 = 既存_階別概要2.階
                    End If
                    建築物の階別概要リスト.Add(clone_階別概要2)

                Next

            Next

            ' The list is sorted by building, kind and number. The result is a new list, so the
            ' caller must read the property to get this order; its own reference holds the edits
            ' unsorted.
            Me.建築物の階別概要リスト = Me.建築物の階別概要リスト.OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.階種別).ThenBy(Function(p) p.番号).ToList

            ' OK tells the caller that the list was changed.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub
#End Region

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Try
            ' DialogResult is left unset, which under ShowDialog reads as Cancel, so the caller
            ' can tell that nothing was copied.
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the 統合 flag for one floor from 第四面. Every floor asked about must have a matching 第四面
    ''' entry, otherwise this throws; a floor with no 階別 entry or with 統合 unset counts as not merged.
    ''' The constructor has no Try, so a throw there escapes.
    ''' </summary>
    Private Function [Get統合](ByVal 番号 As Integer, 階種別 As String) As Boolean

        ' Every 第四面 and 階別 row's 番号 is read with .Value, so a row without a number throws even
        ' when it is not the one being sought.
        Return If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(dc) dc.番号.Value = Me.棟番号).Select(Function(dc) dc).FirstOrDefault.床面積.階別.Where(Function(db) db.番号.Value = 番号 AndAlso db.階種別 = 階種別).Select(Function(db) db).FirstOrDefault?.統合, False)

    End Function
End Class
