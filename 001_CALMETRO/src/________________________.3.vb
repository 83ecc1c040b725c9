''' <summary>
''' Edit panel for one person consulted on building-equipment design: GetValues and SetValues move a
''' record between the entity and the panel's controls, and three category flags are kept in private
''' fields so they survive a round trip. Setting 画面種別 relabels the heading and buttons for the
''' application screen or the inspection screen, or hides them for master registration. The buttons
''' open a master lookup dialog that loads the chosen record, or a registration dialog fed from the
''' current inputs. Two delegates supplied by the host form either ask for other persons to be
''' entered or return the representative's record to copy in. Each button handler passes exceptions
''' to OnError.
''' </summary>
Public Class 入力フォーム_建築設備の設計に関し意見を聴いた者 : Inherits 入力フォーム_建築設備の設計に関し意見を聴いた者_Base

    Public Property 番号 As Integer?
    Public Property 区分 As GlobalConst.区分

    ''' <summary>
    ''' Reads each control's text as it stands, so empty boxes give empty strings; 番号 comes from the
    ''' property set by the host, not from any control.
    ''' </summary>
    Public Overrides Function GetValues() As Entity.建築設備の設計に関し意見を聴いた者
        Return New Entity.建築設備の設計に関し意見を聴いた者() With {
            .建築物 = _区分_建築物,
            .昇降機 = _区分_昇降機,
            .工作物 = _区分_工作物,
            .番号 = 番号,
            .氏名 = Me.TextBox_氏名.Text,
            .勤務先 = Me.TextBox_勤務先.Text,
            .郵便番号 = Me.TextBox_郵便番号.Text,
            .所在地_都道府県 = Me.ComboBox_所在地_都道府県.Text,
            .所在地_市区郡 = Me.TextBox_所在地_市区郡.Text,
            .所在地_区町村 = Me.TextBox_所在地_区町村.Text,
            .所在地_番地 = Me.TextBox_所在地_番地.Text,
            .電話番号 = Me.TextBox_電話番号.Text,
            .登録番号 = Me.TextBox_登録番号.Text,
            .意見を聴いた設計図書 = Me.TextBox_意見を聴いた設計図書.Text
        }
    End Function

    ''' <summary>
    ''' 番号 is never read here, so loading a record keeps this panel's own number; the three flags go
    ''' to private fields because no control shows them.
    ''' </summary>
    Public Overrides Sub SetValues(entity As Entity.建築設備の設計に関し意見を聴いた者)
        With entity
            Me._区分_建築物 = .建築物
            Me._区分_昇降機 = .昇降機
            Me._区分_工作物 = .工作物
            Me.TextBox_氏名.Text = .氏名
            Me.TextBox_勤務先.Text = .勤務先
            Me.TextBox_郵便番号.Text = .郵便番号
            Me.ComboBox_所在地_都道府県.Text = .所在地_都道府県
            Me.TextBox_所在地_市区郡.Text = .所在地_市区郡
            Me.TextBox_所在地_区町村.Text = .所在地_区町村
            Me.TextBox_所在地_番地.Text = .所在地_番地
            Me.TextBox_電話番号.Text = .電話番号
            Me.TextBox_登録番号.Text = .登録番号
            Me.TextBox_意見を聴いた設計図書.Text = .意見を聴いた設計図書
        End With
    End Sub

    ''' <summary>
    ''' Nullable, so a record loaded with no flag set keeps Nothing when GetValues writes it back.
    ''' </summary>
    Private _区分_建築物?, _区分_昇降機?, _区分_工作物? As Boolean

    Private _kind As Enum_画面種別
    Public Property 画面種別 As Enum_画面種別
        Get
            Return _kind
        End Get
        Set(value As Enum_画面種別)
            _kind = value


            ' The copy button's text changes with the screen, but every case here hides it, so it
            ' appears only if other code makes it visible.
            Select Case _kind

                Case Enum_画面種別.確認申請書作成画面
                    Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Text = "「代表となる建築設備の設計に関し意見を聴いた者」の内容をコピー"
                    Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Visible = False

                    Me.Label_建築設備の設計に関し意見を聴いた者.Text = "　4．建築設備の設計に関し意見を聴いた者"
                    Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Text = "「その他の建築設備の設計に関し意見を聴いた者」を入力"


                Case Enum_画面種別.中間検査_完了検査申請書作成画面
                    Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Text = "「代表となる建築設備の工事監理に関し意見を聴いた者」の内容をコピー"
                    Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Visible = False

                    Me.Label_建築設備の設計に関し意見を聴いた者.Text = "　5．建築設備の工事監理に関し意見を聴いた者"
                    Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Text = "「その他の建築設備の工事監理に関し意見を聴いた者」を入力"

                ' On the master registration screen the panel only edits fields, so the heading
                ' and all four action buttons are hidden.
                Case Enum_画面種別.マスタ登録画面
                    Me.Label_建築設備の設計に関し意見を聴いた者.Visible = False
                    Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Visible = False
                    Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Visible = False
                    Me.Button_参照.Visible = False
                    Me.Button_登録.Visible = False

            End Select
        End Set
    End Property

    Enum Enum_画面種別
        確認申請書作成画面
        中間検査_完了検査申請書作成画面
        マスタ登録画面
    End Enum


    ''' <summary>
    ''' These are plain delegate fields rather than events, so each holds one handler assigned by
    ''' the host; while a field is Nothing, its button does nothing.
    ''' </summary>
    Public Event_その他の建築設備の設計に関し意見を聴いた者を入力 As Action
    Public Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー As Func(Of Entity.建築設備の設計に関し意見を聴いた者)


    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.ComboBox_所在地_都道府県.SetListItems("都道府県")

        '住所検索 設定
        Me.Button_住所検索.LinkPostTextBox = Me.TextBox_郵便番号
        ' Both lookup buttons are linked to the same four controls, so either search fills the
        ' postal code, the prefecture and the two locality boxes.
        Me.Button_住所検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_住所検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_住所検索.LinkTextBox3 = Me.TextBox_所在地_区町村

        '郵便番号検索 設定
        Me.Button_郵便番号検索.LinkPostTextBox = Me.TextBox_郵便番号
        Me.Button_郵便番号検索.LinkComboBox = Me.ComboBox_所在地_都道府県
        Me.Button_郵便番号検索.LinkTextBox2 = Me.TextBox_所在地_市区郡
        Me.Button_郵便番号検索.LinkTextBox3 = Me.TextBox_所在地_区町村

    End Sub

    Private Sub Button_参照_Click(sender As Object, e As EventArgs) Handles Button_参照.Click
        Try
            ' Using disposes the dialog whatever the result; only an OK result loads the selected
            ' record into the controls.
            Using dlg As New マスタ参照ダイアログ(3, 区分)
                If dlg.ShowDialog() = DialogResult.OK Then
                    SetValues(dlg.建築設備の設計に関し意見を聴いた者)
                End If
            End Using

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_登録_Click(sender As Object, e As EventArgs) Handles Button_登録.Click
        Try
            ' The dialog receives a new entity built from the current inputs, together with this
            ' panel's 番号 and 区分.
            Using dlg As New マスタ登録ダイアログ_建築設備の設計に関し意見を聴いた者(GetValues(), 区分)
                dlg.ShowDialog()
            End Using

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_その他の建築設備の設計に関し意見を聴いた者を入力_Click(sender As Object, e As EventArgs) Handles Button_その他の建築設備の設計に関し意見を聴いた者を入力.Click
        Try
            If Event_その他の建築設備の設計に関し意見を聴いた者を入力 IsNot Nothing Then
                Event_その他の建築設備の設計に関し意見を聴いた者を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Click
        Try
            If Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー IsNot Nothing Then
                Dim source As Entity.建築設備の設計に関し意見を聴いた者 = Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Invoke()
                ' The object the delegate returns is changed in place: it takes this panel's
                ' number before its fields are loaded.
                source.番号 = 番号
                SetValues(source)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
