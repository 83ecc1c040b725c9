' This dialog reads usage categories from an XML selection-list file into a grid, with an extra
' first row that clears the value. The user ticks rows in the check column, and the order of
' ticking is kept in an OrderedDictionary keyed by category code. Every tick change refills each
' row's input-order column from that dictionary. The select button then turns the dictionary into
' the two read-only properties and closes the dialog with OK.
Imports CALMETRO.Entity
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Collections.Specialized
Imports System.Data.OleDb
Imports System.IO
Public Class 用途区分複数選択ダイアログ

    Private _selected用途区分 As String
    Public ReadOnly Property Selected用途区分 As String
        Get
            Return _selected用途区分
        End Get
    End Property

    Private _selected用途概要 As String
    Public ReadOnly Property Selected用途概要 As String
        Get
            Return _selected用途概要
        End Get
    End Property

    ''' <summary>
    ''' ユーザ指定入力順
    ''' </summary>
    Private _選択区分リスト As New OrderedDictionary

    Private Sub 用途区分複数選択ダイアログ_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dim filePath As String = AppSettings.GetFilePath_選択リスト()
            ' If the file is missing, the grid is left unbound and the dialog opens empty.
            If Not File.Exists(filePath) Then
                Return
            End If

            Dim doc As XElement = XElement.Load(filePath)

            ' Row 0, with an empty code, is the "clear" row, and the change handler depends on it
            ' staying at index 0.
            Dim 選択区分リスト = New List(Of 確認申請書_建築物_第三面_主要用途)
            選択区分リスト.Add(New 確認申請書_建築物_第三面_主要用途 With {
                                                            .区分 = String.Empty,
                                                            .概要 = "(空欄に戻す)"})
            For Each node As XElement In doc.Element("建築物_用途区分_名称").Elements

                選択区分リスト.Add(New 確認申請書_建築物_第三面_主要用途 With {
                                                            .区分 = node.Attribute("ID").Value,
                                                            .概要 = node.Value})
            Next

            DataGridView_用途区分.DataSource = 選択区分リスト


        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

#Region "イベント"

    Private Sub 用途区分複数選択ダイアログ_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        'Escapeキーで閉じる
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' チェック状態が変わった瞬間にヌルったんを回避
    ''' </summary>
    Private Sub DataGridView_用途区分_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView_用途区分.CurrentCellDirtyStateChanged
        ' Column 0 is taken to be the check column. Committing at once makes CellValueChanged fire
        ' on the click itself rather than only when the cell loses focus.
        If Me.DataGridView_用途区分.CurrentCellAddress.X = 0 AndAlso _
            Me.DataGridView_用途区分.IsCurrentCellDirty Then
            Me.DataGridView_用途区分.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' セルの値が変わった後⇒入力順が変わった
    ''' </summary>
    Private Sub DataGridView_用途区分_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_用途区分.CellValueChanged
        If (e.ColumnIndex = Column_選択.Index) Then
            Dim row As DataGridViewRow = DataGridView_用途区分.Rows(e.RowIndex)
            Dim selected As Boolean = Convert.ToBoolean(row.Cells(Column_選択.Name).Value)
            Dim 用途区分 As String = row.Cells(Column_用途区分.Name).Value.ToString
            Dim 用途概要 As String = row.Cells(Column_用途概要.Name).Value.ToString



            If selected Then
                If e.RowIndex = 0 Then
                    '空白に戻すボタンが選択された場合
                    _選択区分リスト = New OrderedDictionary

                    ' Each reset re-enters CellValueChanged with selected False, so Remove is
                    ' called for keys that are already gone. OrderedDictionary ignores such calls.
                    For index = 1 To DataGridView_用途区分.Rows.Count - 1
                        DataGridView_用途区分(Column_選択.Name, index).Value = False
                    Next
                Else
                    _選択区分リスト.Add(用途区分, 用途概要)
                    ' Unticking row 0 re-enters the handler, which removes the empty-string key;
                    ' that key is never in the dictionary.
                    DataGridView_用途区分(Column_選択.Name, 0).Value = False
                End If
            Else
                _選択区分リスト.Remove(用途区分)
            End If

            'リスト数から入力順更新
            Set入力順()
        End If

    End Sub

    Private Sub Set入力順()
        For Each row As DataGridViewRow In DataGridView_用途区分.Rows
            Dim 用途区分 As String = row.Cells(Column_用途区分.Name).Value.ToString
            If _選択区分リスト.Contains(用途区分) Then
                ' The shown number is the 1-based tick order. For example, ticking B and then A
                ' shows A=2 and B=1, and unticking B renumbers A to 1.
                row.Cells(Column_入力順.Name).Value = Me.GetIndexOfKey(_選択区分リスト, 用途区分) + 1
            Else
                row.Cells(Column_入力順.Name).Value = String.Empty
            End If
        Next
    End Sub

    ''' <summary>
    ''' This is a linear scan over the keys in insertion order, and it returns Count when the key is
    ''' absent. Set入力順 calls it only after Contains succeeds.
    ''' </summary>
    Private Function GetIndexOfKey(ByVal dictionary As OrderedDictionary, ByVal key As String) As Integer
        Dim index As Integer = 0
        For Each k As Object In dictionary.Keys
            If CType(k, String) = key Then
                Exit For
            Else
                index += 1
            End If
        Next
        Return index
    End Function

    Private Sub SelectButton_Click(sender As Object, e As EventArgs) Handles SelectButton.Click
        Try

            ' An empty dictionary with row 0 ticked means the caller should blank both values.
            If _選択区分リスト.Count = 0 Then
                '空白に戻すボタンが選択された場合
                If Convert.ToBoolean(DataGridView_用途区分(Column_選択.Name, 0).Value) Then
                    _selected用途区分 = String.Empty
                    _selected用途概要 = String.Empty
                Else
                    '選択項目なし(選択ボタン無効のときどうせ効かない)
                    MessageBox.Show("項目が選択されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return
                End If

            Else

                For index = 0 To _選択区分リスト.Count - 1
                    Dim 用途区分 = _選択区分リスト.Keys(index).ToString
                    Dim 用途概要 = _選択区分リスト.Values(index).ToString
                    If index = 0 Then
                        _selected用途区分 = 用途区分
                        _selected用途概要 = 用途概要
                    Else
                        ' Only the first pick fills 用途区分. Later picks are appended to 用途概要 as code
                        ' and description. For example, picks (A, a) then (B, b) give 用途区分 "A" and
                        ' 用途概要 "a、B b".
                        _selected用途概要 &= "、" & 用途区分 & " " & 用途概要
                    End If
                Next
            End If

            ' Returning OK tells the caller to read Selected用途区分 and Selected用途概要.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)

        End Try
    End Sub


#End Region

End Class
