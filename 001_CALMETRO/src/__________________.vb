''' <summary>
''' Edits one building owner, installer or constructor record. SetValues copies an entity into the
''' text boxes and the prefecture combo box, and GetValues builds a new entity from those controls
''' plus the stored number and three category flags. Setting 種別 relabels the form and hides buttons
''' to suit the mode. The reference and copy buttons load another entity through SetValues but keep
''' this form's own number. The address search buttons and the phone hint are wired to the same
''' address controls.
''' </summary>
Public Class 入力フォーム_建築主_設置者_築造主
    Inherits 入力フォーム_建築主_設置者_築造主_Base

    ''' <summary>
    ''' This is the form's slot in the data. SetValues never changes it, so it survives every load
    ''' and is written into each entity that GetValues returns.
    ''' </summary>
    Private _番号 As Integer?
    ''' <summary>
    ''' このフォームのデータ上の番号
    ''' </summary>
    Public Property 番号() As Integer?
        Get
            Return Me._番号
        End Get
        Set(ByVal value As Integer?)
            Me._番号 = value
        End Set
    End Property

    Private _区分 As GlobalConst.区分
    ''' <summary>
    ''' データ区分
    ''' </summary>
    Public Property 区分() As GlobalConst.区分
        Get
            Return Me._区分
        End Get
        Set(ByVal value As GlobalConst.区分)
            Me._区分 = value
        End Set
    End Property

    ''' <summary>
    ''' These three flags have no control on the form. Only SetValues writes them and only GetValues
    ''' reads them, so they pass through unchanged. On a form that was never loaded, all three come
    ''' back as Nothing.
    ''' </summary>
    Private _区分_建築物 As System.Nullable(Of Boolean)
    Private _区分_昇降機 As System.Nullable(Of Boolean)
    Private _区分_工作物 As System.Nullable(Of Boolean)


    ''' <summary>
    ''' Returns a new entity on each call, so callers can keep or change it without affecting the
    ''' form. Text is read as shown, so an empty box gives an empty string.
    ''' </summary>
    Public Overrides Function GetValues() As Entity.建築主_設置者_築造主

        '' 新しいエンティティを作成する
        Dim entity As New Entity.建築主_設置者_築造主()

        entity.建築物 = Me._区分_建築物
        entity.昇降機 = Me._区分_昇降機
        entity.工作物 = Me._区分_工作物

        ' The number comes from the form's property, not from the loaded entity, which keeps the
        ' record in this form's slot.
        entity.番号 = Me.番号

        entity.会社名のフリガナ = Me.TextBox_会社名フリガナ.Text
        entity.会社名 = Me.TextBox_会社名.Text

        entity.氏名のフリガナ = Me.TextBox_氏名フリガナ.Text
        entity.氏名 = Me.TextBox_氏名.Text

        entity.郵便番号 = Me.TextBox_郵便番号.Text
        ' The combo box's Text is read rather than its selected item, so a typed value that is not
        ' in the list is stored as typed.
        entity.住所_都道府県 = Me.ComboBox_住所_都道府県.Text
        entity.住所_市区郡 = Me.TextBox_住所_市区郡.Text
        entity.住所_区町村 = Me.TextBox_住所_区町村.Text
        entity.住所_番地 = Me.TextBox_住所_番地.Text
        entity.電話番号 = TextBox_電話番号.Text

        Return entity
    End Function

    ''' <summary>
    ''' The entity's 番号 is ignored here. Callers that load another record set entity.番号 to this
    ''' form's number first, so a later GetValues keeps the slot.
    ''' </summary>
    Public Overrides Sub SetValues(ByVal entity As Entity.建築主_設置者_築造主)

        Me._区分_建築物 = entity.建築物
        Me._区分_昇降機 = entity.昇降機
        Me._区分_工作物 = entity.工作物

        Me.TextBox_会社名フリガナ.Text = entity.会社名のフリガナ
        Me.TextBox_会社名.Text = entity.会社名
        Me.TextBox_氏名フリガナ.Text = entity.氏名のフリガナ
        Me.TextBox_氏名.Text = entity.氏名
        Me.TextBox_郵便番号.Text = entity.郵便番号
        Me.ComboBox_住所_都道府県.Text = entity.住所_都道府県
        Me.TextBox_住所_市区郡.Text = entity.住所_市区郡
        Me.TextBox_住所_区町村.Text = entity.住所_区町村
        Me.TextBox_住所_番地.Text = entity.住所_番地
        Me.TextBox_電話番号.Text = entity.電話番号
    End Sub

    Private _種別 As Enum_種別
    Public Property 種別() As Enum_種別
        Get
            Return Me._種別
        End Get
        Set(ByVal value As Enum_種別)
            Me._種別 = value
            Select Case Me._種別
                ' Master mode hides the heading and the copy, other-entry, reference and register
                ' buttons. The other modes only relabel these and hide the copy button, leaving
                ' reference and register as the designer set them.
                Case Enum_種別.マスタ_建築主_設置者又は築造主
                    Me.Label_建築主.Visible = False
                    Me.Button_代表となる建築主の内容をコピー.Visible = False
                    Me.Button_他の建築主を入力.Visible = False
                    Me.Button_参照.Visible = False
                    Me.Button_登録.Visible = False
                    Me.ComboBox_住所_都道府県.Items.Add("海外")

                Case Enum_種別.建築主
                    Me.Label_建築主.Text = "　1．建築主"
                    Me.Button_代表となる建築主の内容をコピー.Text = "「代表となる建築主」の内容をコピー"
                    Me.Button_代表となる建築主の内容をコピー.Visible = False
                    Me.Button_他の建築主を入力.Text = "「他の建築主」を入力"
                    Me.ComboBox_住所_都道府県.Items.Add("海外")

                Case Enum_種別.設置者
                    Me.Label_建築主.Text = "　1．設置者"
                    Me.Button_代表となる建築主の内容をコピー.Text = "「代表となる設置者」の内容をコピー"
                    Me.Button_代表となる建築主の内容をコピー.Visible = False
                    Me.Button_他の建築主を入力.Text = "「他の設置者」を入力"
                    Me.ComboBox_住所_都道府県.Items.Add("海外")


                Case Enum_種別.築造主
                    Me.Label_建築主.Text = "　1．築造主"
                    Me.Button_代表となる建築主の内容をコピー.Text = "「代表となる築造主」の内容をコピー"
                    Me.Button_代表となる建築主の内容をコピー.Visible = False
                    Me.Button_他の建築主を入力.Text = "「他の築造主」を入力"
                    Me.ComboBox_住所_都道府県.Items.Add("海外")

                Case Enum_種別.建築主_設置者又は築造主
                    Me.Label_建築主.Text = "　1．建築主、設置者又は築造主"
                    Me.Button_代表となる建築主の内容をコピー.Text = "「代表となる建築主、設置者又は築造主」の内容をコピー"
                    Me.Button_代表となる建築主の内容をコピー.Visible = False
                    Me.Button_他の建築主を入力.Text = "「他の建築主、設置者又は築造主」を入力"
                    Me.ComboBox_住所_都道府県.Items.Add("海外")
            End Select
        End Set
    End Property

    ''' <summary>
    ''' フォームの表示種別
    ''' </summary>
    Public Enum Enum_種別
        建築主 = 0
        設置者 = 1
        築造主 = 2
        建築主_設置者又は築造主 = 3
        マスタ_建築主_設置者又は築造主 = 4
    End Enum

    ''' <summary>
    ''' Both search buttons are linked to the same postcode, prefecture, city and ward controls. The
    ''' street-number and phone boxes are not linked, so a search never fills them.
    ''' </summary>
    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'フォームの初期化をここに記述します

        ComboBox_住所_都道府県.SetListItems("都道府県")

        '関連付け
        Me.Button_住所検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_住所検索.LinkComboBox = Me.ComboBox_住所_都道府県
        Me.Button_住所検索.LinkTextBox2 = Me.TextBox_住所_市区郡
        Me.Button_住所検索.LinkTextBox3 = Me.TextBox_住所_区町村
        Me.Button_郵便番号検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_郵便番号検索.LinkComboBox = Me.ComboBox_住所_都道府県
        Me.Button_郵便番号検索.LinkTextBox2 = Me.TextBox_住所_市区郡
        Me.Button_郵便番号検索.LinkTextBox3 = Me.TextBox_住所_区町村
    End Sub

    ''' <summary>
    ''' The owning code assigns these delegates. When one is Nothing, its button does nothing.
    ''' </summary>
    Public Event_他の建築主を入力 As System.Action
    Public Event_代表となる建築主の内容をコピー As System.Func(Of Entity.建築主_設置者_築造主)

    Private Sub Button_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_参照.Click
        Try
            ' The record picked in the dialog replaces the form's contents. Its number is
            ' overwritten first, so picking a master record never moves this form to another slot.
            Using mdialog As New マスタ参照ダイアログ(0, Me.区分)

            If mdialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim entity As Entity.建築主_設置者_築造主 = mdialog.建築主_設置者_築造主
                entity.番号 = Me.番号

                Me.SetValues(entity)
            End If
            End Using

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_登録_Click(sender As System.Object, e As System.EventArgs) Handles Button_登録.Click
        Try
            ' Passes a snapshot of the current input, so edits made after the dialog opens are not
            ' included.
            Using mDialog As New マスタ登録ダイアログ_建築主_設置者_築造主(Me.GetValues, Me.区分)
                mDialog.ShowDialog()
            End Using

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_他の建築主を入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_他の建築主を入力.Click
        Try
            If Event_他の建築主を入力 IsNot Nothing Then
                Event_他の建築主を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_代表となる建築主の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_代表となる建築主の内容をコピー.Click
        Try
            If Event_代表となる建築主の内容をコピー IsNot Nothing Then
                ' The delegate's result is used directly. If it returns Nothing, setting 番号
                ' throws, and the Catch block passes the error to OnError.
                Dim entity As Entity.建築主_設置者_築造主 = Event_代表となる建築主の内容をコピー.Invoke()
                entity.番号 = Me.番号

                Me.SetValues(entity)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' コンボボックス：住所(都道府県)　で変更されたときに呼ばれます
    ''' </summary>
    Private Sub ComboBox_住所_都道府県_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_住所_都道府県.SelectedIndexChanged
        Try
            ' Choosing "海外" shows the phone hint that includes a country code. Any other
            ' prefecture shows the hint without one. Only one of the two hints is ever visible.
            If Me.ComboBox_住所_都道府県.Text = "海外" Then
                Me.Label_電話番号_説明_国番号なし.Visible = False
                Me.Label_電話番号_説明_国番号あり.Visible = True
            Else
                Me.Label_電話番号_説明_国番号なし.Visible = True
                Me.Label_電話番号_説明_国番号あり.Visible = False
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
