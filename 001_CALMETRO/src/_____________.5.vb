' Checks every cell of a grid column by column, recoloring each cell and counting byte-length
' overflows and empty required values. A column's byte limit and required flag come from its
' ICustomTextBoxColumnEx implementation; other columns get no checks and plain white styling. Both
' counters are only added to, so the caller must set them before calling.
Partial Public Class 申プロデータ読込ダイアログ
    Inherits MasterDialog

    ''' <summary>
    ''' 入力データチェック
    ''' </summary>
    Private Function CheckInputValues(dataGridView As DataGridView, _
                                      ByRef requiredCount As Integer, _
                                      ByRef lengthOverCount As Integer) As Boolean

        ' Only a byte overflow makes the result False; empty required cells are reported only
        ' through requiredCount.
        Dim result As Boolean = True

        For Each Column As DataGridViewColumn In dataGridView.Columns

            ' A limit of zero turns off the length check.
            Dim maxBytes As Integer = 0
            Dim required As Boolean = False
            Dim customColumn As NormalDataGridView.ICustomTextBoxColumnEx = TryCast(Column, NormalDataGridView.ICustomTextBoxColumnEx)
            If customColumn IsNot Nothing Then
                maxBytes = customColumn.MaxBytes
                required = customColumn.Required
            End If

            For Each row As DataGridViewRow In dataGridView.Rows

                Dim cell As DataGridViewCell = row.Cells(Column.Index)
                ' A Nothing value becomes an empty string, so it counts as empty below.
                Dim value As String = Convert.ToString(cell.Value)

                ' Overflow is checked before the required flag: an over-long cell in a required
                ' column turns red and is not counted as missing.
                If maxBytes > 0 AndAlso
                    CommonTools.ByteCount(value) > maxBytes Then

                    '長さオーバー
                    cell.Style.BackColor = Color.Red
                    cell.Style.ForeColor = Color.White
                    cell.Style.SelectionBackColor = Color.Red
                    cell.Style.SelectionForeColor = Color.White

                    lengthOverCount += 1
                    result = False

                ElseIf required Then
                    '必須カラム
                    cell.Style.BackColor = Color.FromArgb(255, 255, 192)
                    cell.Style.ForeColor = Color.Black
                    cell.Style.SelectionBackColor = Color.FromArgb(255, 255, 192)
                    cell.Style.SelectionForeColor = Color.Black

                    ' Required cells are yellow whether filled or not; only the empty ones are
                    ' counted.
                    If String.IsNullOrEmpty(value) Then
                        requiredCount += 1
                    End If
                Else
                    cell.Style.BackColor = Color.White
                    cell.Style.ForeColor = Color.Black
                    cell.Style.SelectionBackColor = Color.White
                    cell.Style.SelectionForeColor = Color.Black
                End If
            Next
        Next

        Return result
    End Function
End Class
