Imports System.IO

''' <summary>
''' 代表の概要（番号 1）と他の概要（番号 2 以降）の間で、一つの概要の内容を指定した番号の範囲へコピーするダイアログ。
''' T must be a Serializable entity with a 番号 property, like 棟情報をコピーダイアログ's 建築物別概要.
''' </summary>
Public Class コピーダイアログ(Of T)

    ''' <summary>
    ''' コピー先に指定できる最大の番号（他の概要の入力フォームの EndNumber）
    ''' </summary>
    Private Const MaxNumber As Integer = 99

    ''' <summary>
    ''' 代表の概要。番号 1 がコピー先に含まれた場合はコピーした内容に置き換わる。
    ''' </summary>
    Public Property MainEntity As T

    ''' <summary>
    ''' コピーを行った場合 True。呼び出し元はこれを見て画面を更新する。
    ''' </summary>
    Public Property NoticeCopy As Boolean

    ''' <summary>
    ''' 他の概要。コピーの結果はこのリストに直接反映される。
    ''' </summary>
    Private _others As List(Of T)

    Public Sub New(ByVal main As T, ByVal others As List(Of T), ByVal title As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        MainEntity = main
        _others = others
        Me.Text = title & "をコピー"

        ' A blank first entry means "not chosen"; a blank To limits the copy to the single From number.
        ComboBox_コピー元.Items.Add(String.Empty)
        ComboBox_コピー先_From.Items.Add(String.Empty)
        ComboBox_コピー先_To.Items.Add(String.Empty)
        ComboBox_コピー元.Items.Add(1)
        For Each item As Object In _others.Where(Function(p) CObj(p).番号 IsNot Nothing).OrderBy(Function(p) CObj(p).番号)
            ComboBox_コピー元.Items.Add(item.番号)
        Next
        For i = 1 To MaxNumber
            ComboBox_コピー先_From.Items.Add(i)
            ComboBox_コピー先_To.Items.Add(i)
        Next
    End Sub

    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click

        Try
            If ComboBox_コピー元.Text = String.Empty Then
                MessageBox.Show("コピー元を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox_コピー元.Focus()
                Return
            End If

            If ComboBox_コピー先_From.Text = String.Empty OrElse ComboBox_コピー元.Text = ComboBox_コピー先_From.Text Then
                MessageBox.Show("コピー先を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox_コピー先_From.Focus()
                Return
            End If

            Dim 元No = ValInt(ComboBox_コピー元.Text)
            Dim 開始No = ValInt(ComboBox_コピー先_From.Text)
            Dim 終了No = If(ComboBox_コピー先_To.Text = String.Empty, 開始No, ValInt(ComboBox_コピー先_To.Text))
            ' The range must run forwards and must not contain the source.
            If 開始No > 終了No OrElse (開始No <= 元No AndAlso 元No <= 終了No) Then
                MessageBox.Show("コピー先の範囲が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox_コピー先_From.Focus()
                Return
            End If

            Dim source As T = If(元No = 1, MainEntity, _others.First(Function(p) CObj(p).番号 IsNot Nothing AndAlso CObj(p).番号 = 元No))
            For no = 開始No To 終了No
                ' The serialize and deserialize round trip gives each target its own new object.
                Dim copy As Object = Clone(source)
                If no = 1 Then
                    copy.番号 = CObj(MainEntity).番号
                    MainEntity = CType(copy, T)
                Else
                    copy.番号 = no
                    _others.RemoveAll(Function(p) CObj(p).番号 IsNot Nothing AndAlso CObj(p).番号 = no)
                    _others.Add(CType(copy, T))
                End If
            Next
            _others.Sort(Function(a, b) Nullable.Compare(Of Integer)(CObj(a).番号, CObj(b).番号))

            NoticeCopy = True
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Function Clone(ByVal source As T) As Object
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Using ms As New MemoryStream()
            formatter.Serialize(ms, source)
            ms.Position = 0
            Return formatter.Deserialize(ms)
        End Using
    End Function

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
