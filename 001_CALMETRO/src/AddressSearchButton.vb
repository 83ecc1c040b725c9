' Runs a postal-code address lookup when the button is clicked. The host form links a postal-code
' box, and either one combined address box or a prefecture combo box plus two text boxes, through
' the write-only properties. OnClick reads the code and asks PostalDataController for matches. No
' match shows a warning, one match is written directly, and several open a list dialog whose
' selection, if any, is written by SetAddressControls. The linked controls must be set before a
' click, because both methods use them without checks; any exception goes to ErrorCatch.ErrorCall.
Imports System.Windows.Forms
Imports CALMETRO.Entity
Imports CALMETRO.CommonUtil

Public Class AddressSearchButton
    Inherits NormalButton

    ''' <summary>
    ''' Source of the postal code; OnClick removes every hyphen from its text and trims the ends
    ''' before the lookup.
    ''' </summary>
    Private _linkPostTextBox As TextBoxBase
    ''' <summary>
    ''' Used only when _linkTextBox1 is Nothing, together with _linkTextBox2 and _linkTextBox3, each
    ''' receiving one part of the address.
    ''' </summary>
    Private _linkComboBox As ComboBox
    ''' <summary>
    ''' When set, this box receives the whole joined address and the combo box and other two boxes
    ''' are left untouched.
    ''' </summary>
    Private _linkTextBox1 As TextBoxBase
    Private _linkTextBox2 As TextBoxBase
    Private _linkTextBox3 As TextBoxBase

    ''' <summary>
    ''' 該当郵便番号を入力する、もしくは表示されているテキストボックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property LinkPostTextBox() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkPostTextBox = value
        End Set
    End Property

    ''' <summary>
    ''' 該当都道府県を入力する、もしくは表示されているコンボボックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property LinkComboBox() As ComboBox
        Set(ByVal value As ComboBox)
            _linkComboBox = value
        End Set
    End Property

    ''' <summary>
    ''' 該当区市郡を入力する、もしくは表示されているテキストボックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property LinkTextBox1() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox1 = value
        End Set
    End Property

    ''' <summary>
    ''' 該当区町村を入力する、もしくは表示されているテキストボックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property LinkTextBox2() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox2 = value
        End Set
    End Property

    ''' <summary>
    ''' 該当区町村を入力する、もしくは表示されているテキストボックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property LinkTextBox3() As TextBoxBase
        Set(ByVal value As TextBoxBase)
            _linkTextBox3 = value
        End Set
    End Property

    ''' <summary>
    ''' The caption is fixed: the getter always returns the same label and the setter discards any
    ''' value, so designer or code assignments change nothing; OnClick also uses it as the warning
    ''' box title.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return "住所検索"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' <para>作成日  : 2009/10/01</para>
    ''' <para>処理概要: ボタンに設定された郵便番号で、住所一覧画面を表示する</para>
    ''' <para>        :   組み込む場合</para>
    ''' <para>        :   Dim postTextBox As New HighlightTextBox</para>
    ''' <para>        :    :</para>
    ''' <para>        :   Dim address As New AddressSearchButton</para>
    ''' <para>        :   address.LinkPostTextBox = postTextBox</para>
    ''' <para>        :   address.LinkTextBox1 = textBox1</para>
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)

        Try
            MyBase.OnClick(e)

            ' リンクしている郵便番号テキストボックスの値を取得する
            Dim post As String = Me._linkPostTextBox.Text.Replace("-", String.Empty).Trim()

            ' アドレスを取得する
            Dim dao As PostalDataController = New PostalDataController()
            ' For example, the text "123-4567 " is sent as "1234567"; the count of returned
            ' addresses (0, 1 or more) picks the branch below.
            Dim address As List(Of Entity.住所) = dao.Get住所(post)

            ' アドレスに値がなかった場合、ワーニングを表示する
            If address.Count = 0 Then
                MessageBox.Show(Messages.Werning001, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf address.Count = 1 Then
                ' アドレスに値が1件の場合、そのまま画面にセットする
                SetAddressControls(address(0))
            Else
                ' アドレスに値が2件以上の場合、住所一覧ダイアログを表示する
                Using addressDialog As 住所一覧ダイアログ = New 住所一覧ダイアログ(address)
                ' The dialog is modal, so the code below runs only after it closes; with no
                ' SelectedAddress the linked controls keep their values.
                addressDialog.ShowDialog()
                If Not addressDialog.SelectedAddress Is Nothing Then
                    SetAddressControls(addressDialog.SelectedAddress)
                End If
                End Using
            End If
        Catch ex As Exception
            ' Failures, including an unset link property, are reported here instead of escaping
            ' the click event.
            ErrorCatch.ErrorCall(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' <para>作成日: 2009/10/19</para>
    ''' <para>処理概要: ラベルセット処理を行う</para>
    ''' </summary>
    ''' <param name="address"></param>
    ''' <remarks></remarks>
    Private Sub SetAddressControls(ByVal address As Entity.住所)
        ' 一つのテキストボックスに都道府県～区町村を表示する場合
        If Not Me._linkTextBox1 Is Nothing Then
            ' Parts are joined with no separator, for example 東京都, 港区 and 赤坂 give 東京都港区赤坂.
            Me._linkTextBox1.Text = address.都道府県 + address.市区郡 + address.区町村

            ' それぞれのテキストボックスに表示する場合
        Else
            ' In this split layout the combo box and both remaining text boxes must all be linked.
            Me._linkComboBox.Text = address.都道府県
            Me._linkTextBox2.Text = address.市区郡
            Me._linkTextBox3.Text = address.区町村
        End If
    End Sub
End Class
