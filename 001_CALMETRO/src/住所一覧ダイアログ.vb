''' <summary>
''' 一つの郵便番号に該当する複数の住所を一覧表示し、選択された住所を返すダイアログ
''' </summary>
Public Class 住所一覧ダイアログ

    ''' <summary>
    ''' 選択された住所。選択せずに閉じた場合は Nothing
    ''' </summary>
    Public Property SelectedAddress As Entity.住所

    ''' <summary>
    ''' The Load handler adds grid rows in this list's order, and a click uses the row index to read
    ''' it back, so the list's order must stay unchanged while the dialog is open.
    ''' </summary>
    Private _addressList As List(Of Entity.住所)

    Public Sub New(ByVal addressList As List(Of Entity.住所))

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _addressList = addressList

    End Sub

    Private Sub 住所一覧ダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Rows keep the list order, so a row index is also the index into _addressList.
            For Each address In _addressList
                AddressDataGridView.Rows.Add(address.郵便番号, address.都道府県, address.市区郡, address.区町村, "選択")
            Next
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub AddressDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AddressDataGridView.CellContentClick
        Try
            ' A RowIndex of -1 is the header row. Only the 選択 button column picks an address, and
            ' other cells do nothing.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = Column選択.Index Then
                SelectedAddress = _addressList(e.RowIndex)
                ' OK is set only on a pick; closing the form in any other way leaves
                ' SelectedAddress Nothing.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
