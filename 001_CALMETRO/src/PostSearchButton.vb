''' <summary>
''' 郵便番号検索ボタン
''' </summary>
''' <remarks>
''' The reverse of AddressSearchButton: it looks up the postal code of the prefecture, city and town
''' in the linked controls (郵便番号データ.xml, Post elements with Code, Add1, Add2, Add3) and writes
''' it to LinkPostTextBox. The links can only be set and must be assigned before the first click.
''' </remarks>
Public Class PostSearchButton
    Inherits NormalButton

    Private _linkPostTextBox As TextBoxBase
    Private _linkComboBox As ComboBox
    Private _linkTextBox2 As TextBoxBase
    Private _linkTextBox3 As TextBoxBase

    ''' <summary>
    ''' 検索結果の郵便番号を表示するテキストボックス
    ''' </summary>
    Public WriteOnly Property LinkPostTextBox() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkPostTextBox = value
        End Set
    End Property

    ''' <summary>
    ''' 都道府県を入力するコンボボックス
    ''' </summary>
    Public WriteOnly Property LinkComboBox() As ComboBox
        Set(ByVal value As ComboBox)
            _linkComboBox = value
        End Set
    End Property

    ''' <summary>
    ''' 市区郡を入力するテキストボックス
    ''' </summary>
    Public WriteOnly Property LinkTextBox2() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox2 = value
        End Set
    End Property

    ''' <summary>
    ''' 区町村を入力するテキストボックス（前方一致で絞り込む。空なら市区郡の全体）
    ''' </summary>
    Public WriteOnly Property LinkTextBox3() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox3 = value
        End Set
    End Property

    ''' <summary>
    ''' 入力された住所で郵便番号を検索する。1件ならそのまま、複数なら住所一覧ダイアログで選ばせる。
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Try
            MyBase.OnClick(e)

            Dim pref As String = Me._linkComboBox.Text.Trim()
            Dim city As String = Me._linkTextBox2.Text.Trim()
            Dim town As String = Me._linkTextBox3.Text.Trim()

            ' 区町村は「（」以降を除いた名称で比較する
            Dim address As List(Of Entity.住所) = (
                From post In XElement.Load(AppSettings.GetFilePath_郵便番号データ).Descendants("Post")
                Let add3 = post.@Add3.Split("（"c)(0)
                Where post.@Add1 = pref AndAlso post.@Add2 = city AndAlso add3.StartsWith(town)
                Select New Entity.住所 With {.郵便番号 = post.@Code, .都道府県 = post.@Add1, .市区郡 = post.@Add2, .区町村 = add3}).ToList()

            If address.Count = 0 Then
                MessageBox.Show(Messages.Werning001, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf address.Count > GlobalConst.PostalSearchMaxSize Then
                MessageBox.Show(Messages.Werning002, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf address.Count = 1 Then
                SetPostControls(address(0))
            Else
                Using addressDialog As New 住所一覧ダイアログ(address)
                    addressDialog.ShowDialog()
                    If Not addressDialog.SelectedAddress Is Nothing Then
                        SetPostControls(addressDialog.SelectedAddress)
                    End If
                End Using
            End If
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 郵便番号と選ばれた住所をリンク先に設定する
    ''' </summary>
    Private Sub SetPostControls(ByVal address As Entity.住所)
        Me._linkPostTextBox.Text = address.郵便番号
        Me._linkComboBox.Text = address.都道府県
        Me._linkTextBox2.Text = address.市区郡
        Me._linkTextBox3.Text = address.区町村
    End Sub
End Class
