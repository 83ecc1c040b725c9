' Implements a dialog that lists equipment-type entries from an XML master file as checkbox rows
' and builds one result string from the rows the user checks. Load fills the grid, with an extra
' first row meaning "return to blank". Each checkbox change updates a shared ordered dictionary
' and renumbers the order column. The select button joins the dictionary's values in the order
' they were checked and stores the result in SelectedItemValue before closing with OK.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Linq
Imports System.Xml.Linq
Imports System.IO
Imports System.Xml.XPath

Public Class 建築設備の種類複数選択ダイアログ

    Private _selectedItemValue As String
    ''' <summary>
    ''' Keys are grid row indices and values are the item texts, kept in the order the rows were
    ''' checked.
    ''' </summary>
    Private _selectedItemList As New System.Collections.Specialized.OrderedDictionary

    Public ReadOnly Property SelectedItemValue As String
        Get
            Return Me._selectedItemValue
        End Get
    End Property

#Region "フォームイベントハンドラ"

    Private Sub 複数選択ダイアログ_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Try
            ' If the master file is missing or has no non-empty entries, the grid stays empty, so
            ' the select button does nothing.
            Dim masterFilePath As String = AppSettings.GetFilePath_マスタデータ_建築設備の種類()
            If Not System.IO.File.Exists(masterFilePath) Then
                Exit Sub
            End If

            Dim masterDoc As XElement = XElement.Load(masterFilePath)
            Dim masters As List(Of XElement) = masterDoc.XPathSelectElements("建築設備の種類マスタ/建築設備の種類").Where(Function(x) Not String.IsNullOrEmpty(x.Value)).ToList
            If masters.Count = 0 Then
                Exit Sub
            End If

            ' Row 0 is always this extra entry, and the checkbox logic treats index 0 as "clear
            ' the selection".
            masters.Insert(0, New XElement("建築設備の種類", "(空欄に戻す)"))
            Me.DataGridView_マスタ選択.DataSource = masters

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    Private Sub 複数選択ダイアログ_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub

#End Region

    Private Sub DataGridView_マスタ選択_CurrentCellDirtyStateChanged(sender As Object, e As System.EventArgs) Handles DataGridView_マスタ選択.CurrentCellDirtyStateChanged

        ' Commits a checkbox edit in column 0 at once, so CellValueChanged runs on the click
        ' instead of when the cell loses focus.
        If Me.DataGridView_マスタ選択.CurrentCellAddress.X = 0 AndAlso Me.DataGridView_マスタ選択.IsCurrentCellDirty Then
            Me.DataGridView_マスタ選択.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

    End Sub

    Private Sub DataGridView_マスタ選択_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_マスタ選択.CellValueChanged

        If e.ColumnIndex = Me.Column_選択.Index Then
            Dim row As System.Windows.Forms.DataGridViewRow = Me.DataGridView_マスタ選択.Rows(e.RowIndex)
            Dim isChecked As Boolean = Convert.ToBoolean(row.Cells(Me.Column_選択.Name).Value)
            Dim itemValue As String = row.Cells(Me.Column_選択項目.Name).Value.ToString

            If isChecked = True Then

                ' Checking row 0 replaces the dictionary first, so the CellValueChanged events
                ' raised by unchecking the other rows only remove keys that are no longer there.
                If e.RowIndex = 0 Then
                    'クリア
                    Me._selectedItemList = New System.Collections.Specialized.OrderedDictionary
                    For i As Integer = 1 To Me.DataGridView_マスタ選択.Rows.Count - 1
                        Me.DataGridView_マスタ選択(Me.Column_選択.Name, i).Value = False
                    Next
                Else
                    Me._selectedItemList.Add(e.RowIndex, itemValue)
                    ' Unchecking row 0 raises its own CellValueChanged, which removes key 0, and
                    ' key 0 is never added.
                    Me.DataGridView_マスタ選択(Me.Column_選択.Name, 0).Value = False
                End If

            Else
                Me._selectedItemList.Remove(e.RowIndex)
            End If

            Me.Set入力順()

        End If

    End Sub

    Private Sub Set入力順()

        For Each row As System.Windows.Forms.DataGridViewRow In Me.DataGridView_マスタ選択.Rows
            If Me._selectedItemList.Contains(row.Index) Then
                ' Shows each row's 1-based position in check order, e.g. checking row 3 then row 1
                ' gives 1 and 2, and unchecking row 3 then gives row 1 the number 1.
                row.Cells(Me.Column_入力順.Name).Value = GetIndexOfKey(Me._selectedItemList, row.Index) + 1
            Else
                row.Cells(Me.Column_入力順.Name).Value = String.Empty
            End If
        Next

    End Sub

    ''' <summary>
    ''' Scans the keys in order and returns the key's position, or the count if the key is absent;
    ''' the caller checks Contains first.
    ''' </summary>
    Private Function GetIndexOfKey(ByVal dictionary As System.Collections.Specialized.OrderedDictionary, ByVal key As Integer) As Integer

        Dim index As Integer = 0

        For Each k As Integer In dictionary.Keys
            If k = key Then
                Exit For
            End If
            index += 1
        Next

        Return index

    End Function

    Private Sub SelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButton.Click

        Try
            If Me.DataGridView_マスタ選択.RowCount = 0 Then Exit Sub

            If Me._selectedItemList.Count = 0 Then
                ' An empty selection is accepted only when row 0 is checked, and this returns an
                ' empty string.
                If Convert.ToBoolean(Me.DataGridView_マスタ選択(Me.Column_選択.Name, 0).Value) = True Then
                    Me._selectedItemValue = String.Empty
                Else
                    MessageBox.Show("項目が選択されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Else
                '順番通りに並べ直す
                For i As Integer = 0 To Me._selectedItemList.Count - 1
                    ' Values come out in insertion order, so checking "A" then "B" gives "A、B".
                    Dim str As String = Me._selectedItemList.Values.Cast(Of Object)()(i).ToString

                    If i = 0 Then
                        Me._selectedItemValue = str
                    Else
                        Me._selectedItemValue &= "、" & str
                    End If
                Next
                '改行文字をDBのコードに置き換える
                Me._selectedItemValue = Me._selectedItemValue.Replace(vbLf, Environment.NewLine)
            End If

            ' OK is set only on these success paths; closing with Escape leaves the default
            ' result.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

End Class
