' The form edits one party's name, office or company name, postal code, address and phone number,
' and maps those controls to and from four entity types. The GetValues_* methods build a fresh
' entity from the current control text. SetValues_建築主等 does the reverse, choosing fields by the
' entity's runtime type. The copy buttons call delegates that the owner assigns, which fetch
' another section's entity, and pass the result to SetValues_建築主等. The 種別 setter reshapes labels,
' button visibility, row order and tab order, and the prefecture selection decides which phone
' hint label is shown.
Partial Public Class 入力フォーム_建築工事届_建築主等
    Inherits 入力フォーム_建築工事届_建築主等_Base

#Region " 列挙 "

    ''' <summary>
    ''' The four party kinds a form can represent. The 種別 setter and the 工事施工者 copy handler both
    ''' branch on this value.
    ''' </summary>
    Public Enum Enum_種別
        建築主
        工事施工者_設計者又は代理者
        工事監理者
        除却工事施工者
    End Enum

#End Region

#Region " メソッド ( Get Values ) "

    ''' <summary>
    ''' Reads control text at call time, with no validation or trimming. The shared TextBox_営業所名
    ''' supplies 会社名 here but an office-name field in the other three getters.
    ''' </summary>
    Public Function GetValues_建築主() As CALMETRO.Entity.建築工事届_建築主

        Dim entity As New CALMETRO.Entity.建築工事届_建築主

        With entity
            .氏名 = Me.TextBox_氏名.Text
            .会社名 = Me.TextBox_営業所名.Text
            .郵便番号 = Me.TextBox_郵便番号.Text
            .所在地_都道府県 = Me.ComboBox_所在地_都道府県.Text
            .所在地_市区郡 = Me.TextBox_所在地_市区郡.Text
            .所在地_区町村 = Me.TextBox_所在地_区町村.Text
            .所在地_番地 = Me.TextBox_所在地_番地.Text
            .電話番号 = Me.TextBox_電話番号.Text
        End With

        Return entity

    End Function

    ''' <summary>
    ''' Returns a new entity on each call, so later edits on the form do not change an entity
    ''' already returned.
    ''' </summary>
    Public Function GetValues_工事施工者_設計者又は代理者() As CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者

        Dim entity As New CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者

        With entity
            .氏名 = Me.TextBox_氏名.Text
            .営業所名_建築士事務所名 = Me.TextBox_営業所名.Text
            .郵便番号 = Me.TextBox_郵便番号.Text
            .所在地_都道府県 = Me.ComboBox_所在地_都道府県.Text
            .所在地_市区郡 = Me.TextBox_所在地_市区郡.Text
            .所在地_区町村 = Me.TextBox_所在地_区町村.Text
            .所在地_番地 = Me.TextBox_所在地_番地.Text
            .電話番号 = Me.TextBox_電話番号.Text
        End With

        Return entity

    End Function

    ''' <summary>
    ''' Maps field for field like the 工事施工者 getter; only the returned entity type differs.
    ''' </summary>
    Public Function GetValues_工事監理者() As CALMETRO.Entity.建築工事届_工事監理者

        Dim entity As New CALMETRO.Entity.建築工事届_工事監理者

        With entity
            .氏名 = Me.TextBox_氏名.Text
            .営業所名_建築士事務所名 = Me.TextBox_営業所名.Text
            .郵便番号 = Me.TextBox_郵便番号.Text
            .所在地_都道府県 = Me.ComboBox_所在地_都道府県.Text
            .所在地_市区郡 = Me.TextBox_所在地_市区郡.Text
            .所在地_区町村 = Me.TextBox_所在地_区町村.Text
            .所在地_番地 = Me.TextBox_所在地_番地.Text
            .電話番号 = Me.TextBox_電話番号.Text
        End With

        Return entity

    End Function

    ''' <summary>
    ''' For this kind the shared office text box maps to the plain 営業所名 field.
    ''' </summary>
    Public Function GetValues_除却工事施工者() As CALMETRO.Entity.建築工事届_除却工事施工者

        Dim entity As New CALMETRO.Entity.建築工事届_除却工事施工者

        With entity
            .氏名 = Me.TextBox_氏名.Text
            .営業所名 = Me.TextBox_営業所名.Text
            .郵便番号 = Me.TextBox_郵便番号.Text
            .所在地_都道府県 = Me.ComboBox_所在地_都道府県.Text
            .所在地_市区郡 = Me.TextBox_所在地_市区郡.Text
            .所在地_区町村 = Me.TextBox_所在地_区町村.Text
            .所在地_番地 = Me.TextBox_所在地_番地.Text
            .電話番号 = Me.TextBox_電話番号.Text
        End With

        Return entity

    End Function

#End Region

#Region " メソッド ( Set Values ) "

    ''' <summary>
    ''' Tests the four types in order and uses the first match. Nothing, or an entity of any other
    ''' IIndexable type, leaves every control unchanged. The entity's type need not match this
    ''' form's 種別: a 建築主 entity copied into a 工事監理者 form puts its 会社名 into the office box.
    ''' </summary>
    Public Sub SetValues_建築主等(ByVal entity As CALMETRO.Entity.IIndexable)

        If TypeOf entity Is CALMETRO.Entity.建築工事届_建築主 Then

            With DirectCast(entity, CALMETRO.Entity.建築工事届_建築主)
                Me.TextBox_氏名.Text = .氏名
                Me.TextBox_営業所名.Text = .会社名
                Me.TextBox_郵便番号.Text = .郵便番号
                Me.ComboBox_所在地_都道府県.Text = .所在地_都道府県
                Me.TextBox_所在地_市区郡.Text = .所在地_市区郡
                Me.TextBox_所在地_区町村.Text = .所在地_区町村
                Me.TextBox_所在地_番地.Text = .所在地_番地
                Me.TextBox_電話番号.Text = .電話番号
            End With

        ElseIf TypeOf entity Is CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者 Then

            With DirectCast(entity, CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者)
                Me.TextBox_氏名.Text = .氏名
                Me.TextBox_営業所名.Text = .営業所名_建築士事務所名
                Me.TextBox_郵便番号.Text = .郵便番号
                Me.ComboBox_所在地_都道府県.Text = .所在地_都道府県
                Me.TextBox_所在地_市区郡.Text = .所在地_市区郡
                Me.TextBox_所在地_区町村.Text = .所在地_区町村
                Me.TextBox_所在地_番地.Text = .所在地_番地
                Me.TextBox_電話番号.Text = .電話番号
            End With

        ElseIf TypeOf entity Is CALMETRO.Entity.建築工事届_工事監理者 Then

            With DirectCast(entity, CALMETRO.Entity.建築工事届_工事監理者)
                Me.TextBox_氏名.Text = .氏名
                Me.TextBox_営業所名.Text = .営業所名_建築士事務所名
                Me.TextBox_郵便番号.Text = .郵便番号
                Me.ComboBox_所在地_都道府県.Text = .所在地_都道府県
                Me.TextBox_所在地_市区郡.Text = .所在地_市区郡
                Me.TextBox_所在地_区町村.Text = .所在地_区町村
                Me.TextBox_所在地_番地.Text = .所在地_番地
                Me.TextBox_電話番号.Text = .電話番号
            End With

        ElseIf TypeOf entity Is CALMETRO.Entity.建築工事届_除却工事施工者 Then

            With DirectCast(entity, CALMETRO.Entity.建築工事届_除却工事施工者)
                Me.TextBox_氏名.Text = .氏名
                Me.TextBox_営業所名.Text = .営業所名
                Me.TextBox_郵便番号.Text = .郵便番号
                Me.ComboBox_所在地_都道府県.Text = .所在地_都道府県
                Me.TextBox_所在地_市区郡.Text = .所在地_市区郡
                Me.TextBox_所在地_区町村.Text = .所在地_区町村
                Me.TextBox_所在地_番地.Text = .所在地_番地
                Me.TextBox_電話番号.Text = .電話番号
            End With

        End If

    End Sub

#End Region

#Region " メンバー変数 "

    ''' <summary>
    ''' Until the 種別 setter runs, this holds 建築主 (the enum's zero value), but none of the setter's
    ''' layout changes have been applied.
    ''' </summary>
    Private _kind As Enum_種別

#End Region

#Region " プロパティ "
    Public Property 種別() As Enum_種別
        Set(ByVal value As Enum_種別)

            Me._kind = value

            ' Some branches append or swap rather than assign, so running the setter twice doubles
            ' those effects.
            Select Case Me._kind
                Case Enum_種別.建築主
                    Me.Label_建築工事届_建築主等.Text = "　　　建築主"
                    Me.Label_営業所名.Text = "会社名"
                    Me.Label_所在地.Text = "住所"
                    Me.Button_代理者の内容をコピー.Visible = False
                    Me.Button_設計者の内容をコピー.Visible = False
                    Me.Button_工事監理者の内容をコピー.Visible = False
                    Me.Button_工事施工者の内容をコピー.Visible = False
                    ' Only 建築主 forms get the 海外 item, appended after the list loaded in the
                    ' constructor. Each run of this branch appends another copy.
                    Me.ComboBox_所在地_都道府県.Items.Add("海外")

                    ' Swaps the controls in column 0, rows 0 and 1. If either cell is empty the
                    ' swap is skipped, but the tab swap below still runs.
                    Dim ctrl1 = Me.TableLayoutPanel_建築工事届_建築主等.GetControlFromPosition(0, 1)
                    Dim ctrl2 = Me.TableLayoutPanel_建築工事届_建築主等.GetControlFromPosition(0, 0)
                    If IsNothing(ctrl1) = False AndAlso IsNothing(ctrl2) = False Then
                        Me.TableLayoutPanel_建築工事届_建築主等.SetRow(ctrl1, 0)
                        Me.TableLayoutPanel_建築工事届_建築主等.SetRow(ctrl2, 1)
                    End If

                    '会社名と氏名のtabindex進入順を逆にする
                    Dim tabIndex = Me.Panel_営業所名.TabIndex
                    ' A second run of this branch swaps the two tab indexes back.
                    Me.Panel_営業所名.TabIndex = Me.Panel_氏名.TabIndex
                    Me.Panel_氏名.TabIndex = tabIndex

                Case Enum_種別.工事施工者_設計者又は代理者
                    Me.Label_建築工事届_建築主等.Text = "　　　工事施工者（設計者又は代理者）"
                    ' &= appends to the current label text, so each run of this branch lengthens
                    ' the label again.
                    Me.Label_営業所名.Text &= "（建築士事務所名）"
                    Me.Button_建築主の内容をコピー.Visible = False
                    Me.Button_工事監理者の内容をコピー.Visible = False
                Case Enum_種別.工事監理者
                    Me.Label_建築工事届_建築主等.Text = "　　　工事監理者"
                    Me.Label_営業所名.Text &= "（建築士事務所名）"
                    Me.Button_代理者の内容をコピー.Visible = False
                    Me.Button_設計者の内容をコピー.Visible = False
                    Me.Button_工事施工者の内容をコピー.Visible = False
                    Me.Button_建築主の内容をコピー.Visible = False
                ' Leaves the office label unchanged and keeps the 工事施工者 copy button visible; its
                ' click handler reads the 除却 delegate for this kind.
                Case Enum_種別.除却工事施工者
                    Me.Label_建築工事届_建築主等.Text = "　　　除却工事施工者"
                    Me.Button_代理者の内容をコピー.Visible = False
                    Me.Button_設計者の内容をコピー.Visible = False
                    Me.Button_建築主の内容をコピー.Visible = False
                    Me.Button_工事監理者の内容をコピー.Visible = False
            End Select
        End Set
        Get
            Return Me._kind
        End Get
    End Property
#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.ComboBox_所在地_都道府県.SetListItems("都道府県")
        ' Both search buttons are linked to the same postal code box, prefecture combo and two
        ' address boxes. The 番地 and phone boxes are not linked.
        Me.Button_住所検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_住所検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_住所検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_住所検索.LinkTextBox3 = Me.TextBox_所在地_区町村
        Me.Button_郵便番号検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_郵便番号検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_郵便番号検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_郵便番号検索.LinkTextBox3 = Me.TextBox_所在地_区町村

    End Sub

#End Region

#Region " ボタン出力 "

    '
    ' 【 建築工事届_建築主等に出力するボタン 】
    '

    Public Event_建築主の内容をコピー As System.Func(Of CALMETRO.Entity.建築工事届_建築主)
    ''' <summary>
    ''' The owning code assigns these delegates. A delegate left as Nothing makes its button's click
    ''' do nothing. 工事施工者 has two delegates because the entity it must return depends on this form's
    ''' 種別.
    ''' </summary>
    Public Event_代理者の内容をコピー As System.Func(Of CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者)
    Public Event_工事施工者の内容をコピー_工事施工者_設計者又は代理者 As System.Func(Of CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者)
    Public Event_工事施工者の内容をコピー_除却工事施工者 As System.Func(Of CALMETRO.Entity.建築工事届_除却工事施工者)
    Public Event_設計者の内容をコピー As System.Func(Of CALMETRO.Entity.建築工事届_工事施工者_設計者又は代理者)
    Public Event_工事監理者の内容をコピー As System.Func(Of CALMETRO.Entity.建築工事届_工事監理者)

    Private Sub Button_建築主の内容をコピー_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Button_建築主の内容をコピー.Click

        ' Errors from the delegate or from filling controls go to OnError with True. If
        ' SetValues_建築主等 fails partway, the controls already assigned keep their new text.
        Try

            If (Me.Event_建築主の内容をコピー IsNot Nothing) Then

                Dim entity = Me.Event_建築主の内容をコピー.Invoke()
                Me.SetValues_建築主等(entity)

            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    Private Sub Button_代理者の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_代理者の内容をコピー.Click

        Try

            If (Me.Event_代理者の内容をコピー IsNot Nothing) Then

                Dim entity = Me.Event_代理者の内容をコピー.Invoke()
                Me.SetValues_建築主等(entity)

            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    Private Sub Button_工事施工者の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_工事施工者の内容をコピー.Click

        Try

            ' 建築主 and 工事監理者 kinds fall through with no action; the setter also hides this button
            ' for both kinds.
            Select Case 種別

                Case Enum_種別.工事施工者_設計者又は代理者
                    If (Me.Event_工事施工者の内容をコピー_工事施工者_設計者又は代理者 IsNot Nothing) Then

                        Dim entity = Me.Event_工事施工者の内容をコピー_工事施工者_設計者又は代理者.Invoke()
                        Me.SetValues_建築主等(entity)

                    End If

                Case Enum_種別.除却工事施工者
                    If (Me.Event_工事施工者の内容をコピー_除却工事施工者 IsNot Nothing) Then

                        Dim entity = Me.Event_工事施工者の内容をコピー_除却工事施工者.Invoke()
                        Me.SetValues_建築主等(entity)

                    End If

            End Select

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    Private Sub Button_設計者の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_設計者の内容をコピー.Click

        Try

            If (Me.Event_設計者の内容をコピー IsNot Nothing) Then

                Dim entity = Me.Event_設計者の内容をコピー.Invoke()
                Me.SetValues_建築主等(entity)

            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    Private Sub Button_工事監理者の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_工事監理者の内容をコピー.Click

        Try

            If (Me.Event_工事監理者の内容をコピー IsNot Nothing) Then

                Dim entity = Me.Event_工事監理者の内容をコピー.Invoke()
                Me.SetValues_建築主等(entity)

            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

#End Region

#Region " デリゲート "
    Private Sub ComboBox_所在地_都道府県_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_所在地_都道府県.SelectedIndexChanged
        Try

            ' Compares the displayed text rather than the index. Every other selection, including
            ' an empty one, shows the 国番号なし hint and hides the 国番号あり hint.
            If Me.ComboBox_所在地_都道府県.Text = "海外" Then
                Me.Label_電話番号_説明_国番号なし.Visible = False
                Me.Label_電話番号_説明_国番号あり.Visible = True
            Else
                Me.Label_電話番号_説明_国番号なし.Visible = True
                Me.Label_電話番号_説明_国番号あり.Visible = False
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#End Region

End Class
