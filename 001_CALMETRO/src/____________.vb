Imports System.IO
Public Class 棟情報をコピーダイアログ


    Public Property 申請書_確認申請書_建築物 As CALMETRO.Entity.申請書_確認申請書_建築物

    Public Sub New(ByVal entity As CALMETRO.Entity.申請書_確認申請書_建築物)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        申請書_確認申請書_建築物 = entity

        ' A blank first entry in each combo box lets the user leave a choice empty; the empty text
        ' is what the click handler tests for.
        ComboBox_コピー元.Items.Add(String.Empty)
        ComboBox_コピー先_From.Items.Add(String.Empty)
        ComboBox_コピー先_To.Items.Add(String.Empty)
        ' Only buildings that have a number are listed, in ascending order, so all three boxes
        ' show the same choices.
        For Each item In 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) p.番号.HasValue).OrderBy(Function(p) p.番号.Value)
            ComboBox_コピー元.Items.Add(item.番号)
            ComboBox_コピー先_From.Items.Add(item.番号)
            ComboBox_コピー先_To.Items.Add(item.番号)
        Next
    End Sub

    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click

        Try
            If ComboBox_コピー元.Text = String.Empty Then
                MessageBox.Show("コピー元を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox_コピー元.Focus()
                Return
            End If

            ' The destination start must be chosen and must differ from the source.
            If ComboBox_コピー先_From.Text = String.Empty OrElse ComboBox_コピー元.Text = ComboBox_コピー先_From.Text Then
                MessageBox.Show("コピー先を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox_コピー先_From.Focus()
                Return
            End If

            ' The range is rejected if To is set and lower than From, if From equals To, or if the
            ' source falls inside From..To. For example, source 2 with From 1 and To 3 is refused,
            ' and From 3 with To 3 is also refused, so a single target needs To left blank.
            If (ComboBox_コピー先_To.Text <> String.Empty AndAlso ValInt(ComboBox_コピー先_From.Text) > ValInt(ComboBox_コピー先_To.Text)) OrElse _
               (ComboBox_コピー先_From.Text = ComboBox_コピー先_To.Text OrElse _
                (ValInt(ComboBox_コピー先_From.Text) <= ValInt(ComboBox_コピー元.Text) AndAlso ValInt(ComboBox_コピー元.Text) <= ValInt(ComboBox_コピー先_To.Text))) Then
                MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox_コピー先_From.Focus()
                Return
            End If

            ' The source rows are captured before the loop. The range check above keeps the source
            ' outside the range, so the loop never removes them.
            Dim 第4面モト As CALMETRO.Entity.確認申請書_建築物_建築物別概要
            Dim 第5面モト As List(Of CALMETRO.Entity.確認申請書_建築物_建築物の階別概要)
            第4面モト = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = ValInt(ComboBox_コピー元.Text))
            第5面モト = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = ValInt(ComboBox_コピー元.Text)).ToList()
            ' 選択された範囲の棟の建築物別概要と階別概要を上書きする
            Dim 上書き開始No = ValInt(ComboBox_コピー先_From.Text)
            Dim 上書き終了No = 上書き開始No
            If ComboBox_コピー先_To.Text <> String.Empty Then
                上書き終了No = ValInt(ComboBox_コピー先_To.Text)
            End If
            ' Serializing and then deserializing through a MemoryStream gives each target its own
            ' deep copy, so later edits to one building do not change another. The copied types
            ' must be serializable for this to work.
            Dim BinaryFormatter = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            For 現在の上書き開始No = 上書き開始No To 上書き終了No
                ' 第4面
                Dim 削除フラグ As Boolean?
                Dim 上書き先 As CALMETRO.Entity.確認申請書_建築物_建築物別概要
                上書き先 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 現在の上書き開始No)
                ' Numbers in the range with no existing 第四面 entry are skipped, so this never
                ' creates new buildings.
                If 上書き先 Is Nothing Then
                    Continue For
                End If
                削除フラグ = 上書き先.削除フラグ
                申請書_確認申請書_建築物.確認申請書_建築物.第四面.RemoveAll(Function(p) p.番号.HasValue AndAlso p.番号.Value = 現在の上書き開始No)
                Dim ms As New MemoryStream()
                BinaryFormatter.Serialize(ms, 第4面モト)
                ms.Position = 0
                Dim copy As CALMETRO.Entity.確認申請書_建築物_建築物別概要 = BinaryFormatter.Deserialize(ms)
                ms.Dispose()
                copy.番号 = 現在の上書き開始No
                copy.削除フラグ = 削除フラグ
                申請書_確認申請書_建築物.確認申請書_建築物.第四面.Add(copy)
                ' 第5面
                申請書_確認申請書_建築物.確認申請書_建築物.第五面.RemoveAll(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = 現在の上書き開始No)
                ms = New MemoryStream()
                BinaryFormatter.Serialize(ms, 第5面モト)
                ms.Position = 0
                Dim copyList As List(Of CALMETRO.Entity.確認申請書_建築物_建築物の階別概要) = BinaryFormatter.Deserialize(ms)
                ms.Dispose()
                For Each 階別概要 In copyList
                    階別概要.棟番号 = 現在の上書き開始No
                Next
                申請書_確認申請書_建築物.確認申請書_建築物.第五面.AddRange(copyList)
            Next
            申請書_確認申請書_建築物.確認申請書_建築物.第四面 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.OrderBy(Function(p) p.番号).ToList()
            申請書_確認申請書_建築物.確認申請書_建築物.第五面 = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.階種別).ThenBy(Function(p) p.番号).ToList()
            ' DialogResult OK tells the caller that the entity was changed.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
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
End Class
