''' <summary>
''' A dialog that copies the rows of the search screen's grid into its own grid and lets the user
''' pick one. Clicking a row's "選択" cell stores that row's ID and name in 物件ID and 物件名, sets
''' DialogResult to OK and closes the form. A caller checks for OK before reading both properties,
''' which stay Nothing if the dialog is closed any other way.
''' </summary>
Public Class 物件名選択ダイアログ

#Region " プロパティー "

    ''' <summary>
    ''' Set only by the second constructor; Load reads it, so after the parameterless constructor
    ''' Load fails and the error goes to OnError.
    ''' </summary>
    Private _物件検索画面 As 物件検索画面

    Private _物件ID As String
    Public ReadOnly Property 物件ID() As String
        Get
            Return _物件ID
        End Get
    End Property

    Private _物件名 As String
    Public ReadOnly Property 物件名() As String
        Get
            Return _物件名
        End Get
    End Property

#End Region

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Public Sub New(ByVal _物件検索画面 As 物件検索画面)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._物件検索画面 = _物件検索画面

    End Sub

    Private Sub 物件名選択ダイアログ_Load(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles MyBase.Load

        Try
            Dim iIndex As Integer = 0

            ' Adds one blank row per source row, so iIndex pairs each new row with the source row
            ' at the same position. A count of zero throws, which OnError then handles.
            SearchDataGridView.Rows.Add(_物件検索画面.SearchDataGridView.RowCount)
            For Each dr As DataGridViewRow In SearchDataGridView.Rows
                Dim draSearchDataGridView As DataGridViewRow = _物件検索画面.SearchDataGridView.Rows(iIndex)
                dr.Cells("Column物件名").Value = draSearchDataGridView.Cells("物件名").Value
                dr.Cells("Column建築主名").Value = draSearchDataGridView.Cells("建築主名").Value
                dr.Cells("Column地名地番").Value = draSearchDataGridView.Cells("地名地番").Value
                dr.Cells("Column最終更新日").Value = draSearchDataGridView.Cells("最終更新日").Value
                dr.Cells("Column物件ID").Value = draSearchDataGridView.Cells("物件ID").Value
                dr.Cells("Column選択").Value = "選択"
                iIndex += 1
            Next

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub SearchDataGridView_CellContentClick(ByVal sender As System.Object, _
                                                    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                    Handles SearchDataGridView.CellContentClick

        Try
            ' Header clicks report -1 and are ignored.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then

            ElseIf SearchDataGridView.Columns("Column選択").Index = e.ColumnIndex Then

                Dim drSearchDataGridView As DataGridViewRow = SearchDataGridView.Rows(e.RowIndex)
                ' A cell holding Nothing makes ToString throw, so nothing is returned and OnError
                ' runs.
                _物件ID = drSearchDataGridView.Cells("Column物件ID").Value.ToString
                _物件名 = drSearchDataGridView.Cells("Column物件名").Value.ToString
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

End Class
