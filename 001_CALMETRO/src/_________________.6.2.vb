' Edits the fourth page of a construction work notice held in a shared building entity, and
' requests a print preview of it. The constructor copies entity values into the controls, and
' GetValues copies them back when the tab is left and before a preview. The main-purpose radio
' buttons decide which of three labels the category dialog fills. The demolition checkbox enables
' the demolition panel and the category button. Preview raises an event carrying GetReport, which
' a subscriber can call with an XML file path to get the rendered document.
Imports GrapeCity.ActiveReports.Document

Public Class 申請書作成画面_建築工事届_第四面

    ''' <summary>
    ''' 申請書 確認申請書 建築物クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
    ''' <summary>
    ''' プレビュー要求イベント
    ''' </summary>
    Public Event Event_Preview As System.Action(Of Func(Of String, SectionDocument), GlobalConst.申請書出力種別)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' デフォルトコンストラクタ
        Me.New(New CALMETRO.Entity.申請書_確認申請書_建築物)

    End Sub
    ''' <summary>
    ''' オーバーロード コンストラクタ
    ''' </summary>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal entity As Entity.申請書_確認申請書_建築物)
        InitializeComponent()
        ' The entity must be stored before the controls are filled, because every later line reads
        ' it through this property.
        Me.申請書_確認申請書_建築物 = entity

        '初期値設定
        CheckBox_除却工事の有無.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.除却建築物の有無, False)

        ' All three buttons are cleared first so that only the stored code ends up checked. A code
        ' other than "1", "2" or "3", or Nothing, leaves none checked.
        Me.RadioButton_主要用途_居住専用建築物.Checked = False
        Me.RadioButton_主要用途_居住産業併用建築物.Checked = False
        Me.RadioButton_主要用途_産業専用建築物.Checked = False
        Select Case 申請書_確認申請書_建築物.建築工事届.第四面.主要用途.主要用途
            Case "1"
                Me.RadioButton_主要用途_居住専用建築物.Checked = True
            Case "2"
                Me.RadioButton_主要用途_居住産業併用建築物.Checked = True
            Case "3"
                Me.RadioButton_主要用途_産業専用建築物.Checked = True
        End Select
        ' The labels must be filled after the radio buttons. Checking a button raises the purpose
        ' handler, which empties all three labels, so the reverse order would wipe the loaded
        ' category text.
        Me.Label_主要用途_居住専用建築物.Text = 申請書_確認申請書_建築物.建築工事届.第四面.主要用途.居住専用建築物
        Me.Label_主要用途_居住産業併用建築物.Text = 申請書_確認申請書_建築物.建築工事届.第四面.主要用途.居住産業併用建築物
        Me.Label_主要用途_産業専用建築物.Text = 申請書_確認申請書_建築物.建築工事届.第四面.主要用途.産業専用建築物

        Me.CheckBox_除却要因_老朽化して危険があるため.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.除却要因.老朽して危険があるため, False)
        Me.CheckBox_除却要因_その他.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.除却要因.その他, False)

        Me.CheckBox_構造種別_木造.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.構造種別.木造, False)
        Me.CheckBox_構造種別_その他.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.構造種別.その他, False)

        Me.TextBox_建築物の数.DecimalValue = 申請書_確認申請書_建築物.建築工事届.第四面.建築物の数

        Me.TextBox_住宅の戸数.DecimalValue = 申請書_確認申請書_建築物.建築工事届.第四面.住宅の戸数

        Me.CheckBox_住宅の利用関係_持家.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.住宅の利用関係.持家, False)
        Me.CheckBox_住宅の利用関係_貸家.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.住宅の利用関係.貸家, False)
        Me.CheckBox_住宅の利用関係_給与住宅.Checked = If(申請書_確認申請書_建築物.建築工事届.第四面.住宅の利用関係.給与住宅, False)

        Me.TextBox_建築物の床面積の合計.DecimalValue = 申請書_確認申請書_建築物.建築工事届.第四面.建築物の床面積の合計

        Me.TextBox_建築物の評価額.DecimalValue = 申請書_確認申請書_建築物.建築工事届.第四面.建築物の評価額

        ' The category button is disabled explicitly because checking a purpose above has already
        ' enabled it through the radio handler. When demolition is on, the button keeps whatever
        ' state that handler left.
        If CheckBox_除却工事の有無.Checked Then
            TableLayoutPanel_除却建築物.Enabled = True
        Else
            TableLayoutPanel_除却建築物.Enabled = False
            Button_区分選択.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 申請書作成画面_建築工事届_第四面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' Focus starts on the demolition checkbox.
            Me.ActiveControl = CheckBox_除却工事の有無

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 取得した値をクラスへ設定
    ''' </summary>
    Private Sub GetValues()
        申請書_確認申請書_建築物.建築工事届.第四面.除却建築物の有無 = CheckBox_除却工事の有無.Checked

        ' If no button is checked, the stored purpose code is left as it was rather than cleared.
        If RadioButton_主要用途_居住専用建築物.Checked Then
            申請書_確認申請書_建築物.建築工事届.第四面.主要用途.主要用途 = "1"
        End If
        If RadioButton_主要用途_居住産業併用建築物.Checked Then
            申請書_確認申請書_建築物.建築工事届.第四面.主要用途.主要用途 = "2"
        End If
        If RadioButton_主要用途_産業専用建築物.Checked Then
            申請書_確認申請書_建築物.建築工事届.第四面.主要用途.主要用途 = "3"
        End If
        申請書_確認申請書_建築物.建築工事届.第四面.主要用途.居住専用建築物 = Me.Label_主要用途_居住専用建築物.Text
        申請書_確認申請書_建築物.建築工事届.第四面.主要用途.居住産業併用建築物 = Me.Label_主要用途_居住産業併用建築物.Text
        申請書_確認申請書_建築物.建築工事届.第四面.主要用途.産業専用建築物 = Me.Label_主要用途_産業専用建築物.Text

        申請書_確認申請書_建築物.建築工事届.第四面.除却要因.老朽して危険があるため = Me.CheckBox_除却要因_老朽化して危険があるため.Checked
        申請書_確認申請書_建築物.建築工事届.第四面.除却要因.その他 = Me.CheckBox_除却要因_その他.Checked

        申請書_確認申請書_建築物.建築工事届.第四面.構造種別.木造 = Me.CheckBox_構造種別_木造.Checked
        申請書_確認申請書_建築物.建築工事届.第四面.構造種別.その他 = Me.CheckBox_構造種別_その他.Checked

        申請書_確認申請書_建築物.建築工事届.第四面.建築物の数 = Me.TextBox_建築物の数.DecimalValue

        申請書_確認申請書_建築物.建築工事届.第四面.住宅の戸数 = Me.TextBox_住宅の戸数.DecimalValue

        申請書_確認申請書_建築物.建築工事届.第四面.住宅の利用関係.持家 = Me.CheckBox_住宅の利用関係_持家.Checked
        申請書_確認申請書_建築物.建築工事届.第四面.住宅の利用関係.貸家 = Me.CheckBox_住宅の利用関係_貸家.Checked
        申請書_確認申請書_建築物.建築工事届.第四面.住宅の利用関係.給与住宅 = Me.CheckBox_住宅の利用関係_給与住宅.Checked

        申請書_確認申請書_建築物.建築工事届.第四面.建築物の床面積の合計 = Me.TextBox_建築物の床面積の合計.DecimalValue

        申請書_確認申請書_建築物.建築工事届.第四面.建築物の評価額 = Me.TextBox_建築物の評価額.DecimalValue

    End Sub


    ''' <summary>
    ''' 　第四面を抜けるときの処理
    ''' </summary>
    Private Sub TabPage_第四面_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_第四面.Leave
        ' Leaving the tab is one of the two points where control values are written back to the
        ' entity.
        Try

            'クラスに値を設定する
            GetValues()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 除却の有無のチェックが変更された場合
    ''' </summary>
    Private Sub CheckBox_除却工事の有無_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_除却工事の有無.CheckedChanged
        Try
            ' Turning demolition on enables the category button only if a purpose is already
            ' chosen. With no purpose, the button keeps its previous state.
            TableLayoutPanel_除却建築物.Enabled = CheckBox_除却工事の有無.Checked
            If Not CheckBox_除却工事の有無.Checked Then
                Button_区分選択.Enabled = False
            Else
                If RadioButton_主要用途_居住専用建築物.Checked OrElse RadioButton_主要用途_居住産業併用建築物.Checked OrElse RadioButton_主要用途_産業専用建築物.Checked Then
                    Button_区分選択.Enabled = True
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 主用途のラジオボタンのチェックが変更された時
    ''' </summary>
    Private Sub RadioButton_主要用途_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_主要用途_居住専用建築物.CheckedChanged, RadioButton_主要用途_産業専用建築物.CheckedChanged, RadioButton_主要用途_居住産業併用建築物.CheckedChanged
        Try
            ' A category picked for one purpose does not carry over to another, so all three
            ' labels are cleared. Switching buttons raises this handler for both the unchecked and
            ' the newly checked button, so it runs twice.
            Me.Button_区分選択.Enabled = True
            Me.Label_主要用途_居住産業併用建築物.Text = String.Empty
            Me.Label_主要用途_居住専用建築物.Text = String.Empty
            Me.Label_主要用途_産業専用建築物.Text = String.Empty
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 区分選択ボタンの処理
    ''' </summary>
    Private Sub Button_区分選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_区分選択.Click
        Try
            ' Points to the label that belongs to the checked purpose; the dialog's result is
            ' written there.
            Dim OC As NormalLabel = Nothing

            Dim KT As 用途区分選択ダイアログ.UseGenre
            '選択されているラジオボタンにあった種類をダイアログに渡す
            If RadioButton_主要用途_居住専用建築物.Checked Then
                KT = 用途区分選択ダイアログ.UseGenre.建築工事届_居住専用建築物
                OC = Label_主要用途_居住専用建築物
            ElseIf RadioButton_主要用途_居住産業併用建築物.Checked Then
                KT = 用途区分選択ダイアログ.UseGenre.建築工事届_居住産業併用建築物
                OC = Label_主要用途_居住産業併用建築物
            ElseIf RadioButton_主要用途_産業専用建築物.Checked Then
                KT = 用途区分選択ダイアログ.UseGenre.建築工事届_産業専用建築物
                OC = Label_主要用途_産業専用建築物
            Else
                ' With no purpose checked, there is no category type to pass, so no dialog is
                ' shown.
                Exit Sub
            End If

            Using dialog As New 用途区分選択ダイアログ(KT)

            dialog.ShowDialog(Me)

            ' On cancel, the label keeps its current text, which is empty if the purpose was just
            ' changed.
            If Not dialog.IsCancel Then
                ' Only the key of the chosen entry is stored in the label, and GetValues later
                ' copies it into the entity.
                OC.Text = dialog.Selected.Key
            End If
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' プレビューボタンの処理
    ''' </summary>
    Private Sub Button_プレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            'クラスに値を設定する
            GetValues()

            ' GetValues has already run, so the entity is updated even when the preview is refused
            ' here.
            If Not Me.CheckBox_除却工事の有無.Checked Then
                MessageBox.Show("除却建築物の有無にチェックがされていません。", "プレビュー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' A function is passed instead of a built document, so the subscriber decides which
            ' XML file the report reads.
            RaiseEvent Event_Preview(AddressOf GetReport, GlobalConst.申請書出力種別.建築工事届)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the fourth-page report from an XML file and returns its pages as a new section
    ''' document.
    ''' </summary>
    Private Function GetReport(ByVal filePath As String) As SectionDocument
        'プレビュー
        Dim sections As New GrapeCity.ActiveReports.Document.SectionDocument()
        Dim report As New CALMETRO.Reports.建築工事届_第4面()
        ' The XPath selects the 第四面 element under the 建築工事届 root as the report's data rows.
        report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//建築工事届/第四面")
        report.Run()
        ' Run must finish before its pages are copied into the returned document.
        sections.Pages.AddRange(report.Document.Pages)
        Return sections
    End Function

End Class
