' Copies one independent-part summary entry of 第六面 onto a range of other entries, in place, inside
' the wrapped 申請書_確認申請書_建築物. The constructor fills three combo boxes with labels built from each
' entry's 棟番号 and 番号. The copy handler parses the chosen labels back into number pairs and
' validates the range. It then replaces each target with a deep copy of the source that keeps the
' target's own numbers and 削除フラグ, re-sorts the list and closes with OK.
Imports System.Collections.Generic

Imports System.Linq

Public Class 独立部分情報をコピーダイアログ

    Private _申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
        Set(value As Entity.申請書_確認申請書_建築物)
            _申請書_確認申請書_建築物 = value
        End Set
        Get
            Return _申請書_確認申請書_建築物
        End Get
    End Property
    
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="entity"></param>
    Public Sub New(entity As CALMETRO.Entity.申請書_確認申請書_建築物)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_確認申請書_建築物 = entity

        ' The leading blank item lets a box stay unselected; a blank To box means the target is
        ' the single From entry.
        ComboBox_コピー元.Items.Add(String.Empty)
        ComboBox_コピー先_From.Items.Add(String.Empty)
        ComboBox_コピー先_To.Items.Add(String.Empty)

        ' Only entries with both 棟番号 and 番号 are listed, ordered by 棟番号 then 番号.
        For Each t As Entity.確認申請書_建築物_建築物独立部分概要 In 申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.HasValue AndAlso p.番号.HasValue).OrderBy(Function(p) p.棟番号.Value).ThenBy(Function(p) p.番号.Value)
            Dim c = t.棟番号.Value
            Dim v = t.棟番号.Value.ToString()
            ' A label is just the 棟番号 when that 棟番号 occurs once, otherwise "棟番号-番号"; entries
            ' (2,1), (2,2) and (3,1) give "2-1", "2-2" and "3".
            If 申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = c).Count > 1 Then
                v = String.Format("{0}-{1}", t.棟番号, t.番号)
            End If
            ComboBox_コピー元.Items.Add(v)
            ComboBox_コピー先_From.Items.Add(v)
            ComboBox_コピー先_To.Items.Add(v)
        Next

    End Sub

    Private Sub CopyButton_Click(sender As Object, e As EventArgs) Handles CopyButton.Click

        Try

            Dim コピー元From棟 As Integer, _
                コピー元FromNo As Integer, _
                コピー先From棟 As Integer, _
                コピー先FromNo As Integer, _
                コピー先To棟 As Integer, _
                コピー先ToNo As Integer

            If ComboBox_コピー元.Text = String.Empty Then
                MessageBox.Show("コピー元を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_コピー元.Focus()
                Exit Sub
            End If

            ' The target start must be chosen and must differ from the source label.
            If ComboBox_コピー先_From.Text = String.Empty OrElse ComboBox_コピー元.Text = ComboBox_コピー先_From.Text Then
                MessageBox.Show("コピー先を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_コピー先_From.Focus()
                Exit Sub
            End If

            ' A label without a hyphen is read as that 棟番号 with 番号 1.
            If ComboBox_コピー元.Text.Contains("-") Then
                コピー元From棟 = CommonTools.ValInt(ComboBox_コピー元.Text.Split("-"c)(0))
                コピー元FromNo = CommonTools.ValInt(ComboBox_コピー元.Text.Split("-"c)(1))
            Else
                コピー元From棟 = CommonTools.ValInt(ComboBox_コピー元.Text)
                コピー元FromNo = 1
            End If

            If ComboBox_コピー先_From.Text.Contains("-") Then
                コピー先From棟 = CommonTools.ValInt(ComboBox_コピー先_From.Text.Split("-"c)(0))
                コピー先FromNo = CommonTools.ValInt(ComboBox_コピー先_From.Text.Split("-"c)(1))
            Else
                コピー先From棟 = CommonTools.ValInt(ComboBox_コピー先_From.Text)
                コピー先FromNo = 1
            End If

            ' With an empty To box, the range collapses to the From entry alone.
            If ComboBox_コピー先_To.Text <> String.Empty Then
                If ComboBox_コピー先_To.Text.Contains("-") Then
                    コピー先To棟 = CommonTools.ValInt(ComboBox_コピー先_To.Text.Split("-"c)(0))
                    コピー先ToNo = CommonTools.ValInt(ComboBox_コピー先_To.Text.Split("-"c)(1))
                Else
                    コピー先To棟 = CommonTools.ValInt(ComboBox_コピー先_To.Text)
                    コピー先ToNo = 1
                End If
            Else
                コピー先To棟 = コピー先From棟
                コピー先ToNo = コピー先FromNo
            End If

            ' Pairs compare by 棟番号 first, then 番号. From "3" (3,1) with To "2-2" (2,2) is reversed
            ' and is rejected.
            If Not String.IsNullOrEmpty(ComboBox_コピー先_To.Text) AndAlso _
                (コピー先From棟 > コピー先To棟 OrElse (コピー先From棟 = コピー先To棟 AndAlso コピー先FromNo > コピー先ToNo)) Then

                MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_コピー先_From.Focus()
                Exit Sub
            End If

            ' Identical From and To labels are rejected here, even though the same single target
            ' is allowed when To is left blank.
            If ComboBox_コピー先_From.Text = ComboBox_コピー先_To.Text Then
                MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_コピー先_From.Focus()
                Exit Sub
            End If

            ' Rejects a source lying strictly after From and strictly before To. Source 2-2 with
            ' range 2-1 to 3 is refused.
            If (コピー元From棟 > コピー先From棟 OrElse (コピー元From棟 = コピー先From棟 AndAlso コピー元FromNo > コピー先FromNo)) AndAlso _
                (コピー元From棟 < コピー先To棟 OrElse (コピー元From棟 = コピー先To棟 AndAlso コピー元FromNo < コピー先ToNo)) Then
                MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox_コピー先_From.Focus()
                Exit Sub
            End If

            Dim コピー元第六面概要 As Entity.確認申請書_建築物_建築物独立部分概要 = Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面.Find(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = コピー元From棟 AndAlso p.番号.HasValue AndAlso p.番号.Value = コピー元FromNo)

            'シリアライズ
            Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

            ' Both ends are inclusive. Range 2-1 to 3 selects (2,1), (2,2) and (3,1). OrderBy
            ' buffers these before the first iteration, so the Add and Remove calls below do not
            ' disturb the loop.
            For Each d As Entity.確認申請書_建築物_建築物独立部分概要 In Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.HasValue AndAlso p.番号.HasValue AndAlso (コピー先From棟 < p.棟番号.Value OrElse (コピー先From棟 = p.棟番号.Value AndAlso コピー先FromNo <= p.番号.Value)) AndAlso (コピー先To棟 > p.棟番号.Value OrElse (コピー先To棟 = p.棟番号.Value AndAlso コピー先ToNo >= p.番号.Value))).OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.番号)

                ' A BinaryFormatter round trip yields an independent deep copy, so no target
                ' shares objects with the source.
                Dim ms As New System.IO.MemoryStream()
                bf.Serialize(ms, コピー元第六面概要)

                'シリアライズしたものをデシリアライズする
                ms.Position = 0
                Dim t As Entity.確認申請書_建築物_建築物独立部分概要 = DirectCast(bf.Deserialize(ms), Entity.確認申請書_建築物_建築物独立部分概要)
                ms.Dispose()

                With t
                    ' The copy takes over the target's 棟番号, 番号 and 削除フラグ, so it occupies the
                    ' target's slot while carrying the source's other data.
                    Dim 廃番 As Integer? = d.棟番号
                    .番号 = d.番号
                    .棟番号 = 廃番
                    .削除フラグ = d.削除フラグ
                End With

                ' The copy is appended at the end, and the original target is removed.
                Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面.Add(t)
                Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面.Remove(d)

            Next

            ' The copies were appended at the end, so the list is rebuilt in 棟番号 then 番号 order.
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面 = Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面.OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.番号).ToList

            ' OK tells the caller that 第六面 was changed.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click

        Try

            Me.Close()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub
End Class
