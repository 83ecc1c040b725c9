''' <summary>
''' Edits one 昇降機の概要 record: GetValues builds the entity from the controls and SetValues fills the
''' controls from it. The speed checkbox drives Set定格速度, which switches between a numeric speed box
''' and a free-text box that has append buttons. Each combo box copies its pick into a neighbouring
''' text box, so the entity holds both the chosen item and editable text. Handler exceptions go to
''' OnError, and the multi-unit button calls whatever Action the owner assigned.
''' </summary>
Public Class 入力フォーム_昇降機の概要

    Public Overrides Function GetValues() As Entity.昇降機の概要
        Dim result As New Entity.昇降機の概要
        With result
            .番号 = 番号
            .種別選択 = ComboBox_種別.Text
            .種別 = TextBox_種別.Text
            .用途選択 = ComboBox_用途.Text
            .用途 = TextBox_用途.Text
            .積載荷重 = TextBox_積載荷重.DecimalValue
            .最大定員 = TextBox_最大定員.DecimalValue
            ' Only the UP speed is read back; 定格速度_DN is left unset here.
            .定格速度_UP = TextBox_定格速度.DecimalValue
            .定格速度_上昇下降速度が異なる = CheckBox_定格速度が複数ある場合.Checked
            .定格速度_自由記載 = TextBox_定格速度_自由記載.Text
            .その他必要な事項 = TextBox_その他必要な事項.Text
            .認証番号 = TextBox_認証番号.Text
        End With
        Return result
    End Function

    Public Overrides Sub SetValues(values As Entity.昇降機の概要)
        With values
            ' Setting a combo's Text can raise SelectedIndexChanged and overwrite the paired text
            ' box, so the stored text is written right after to win.
            ComboBox_種別.Text = .種別選択
            TextBox_種別.Text = .種別
            ComboBox_用途.Text = .用途選択
            TextBox_用途.Text = .用途
            TextBox_積載荷重.Text = Convert.ToString(.積載荷重)
            TextBox_最大定員.Text = Convert.ToString(.最大定員)
            TextBox_定格速度.Text = Convert.ToString(.定格速度_UP)
            ' Checking the box fires CheckedChanged, which clears the speed box written just
            ' above. The free text is therefore assigned afterwards, or unchecking would wipe it.
            CheckBox_定格速度が複数ある場合.Checked = Convert.ToBoolean(.定格速度_上昇下降速度が異なる)
            TextBox_定格速度_自由記載.Text = .定格速度_自由記載
            TextBox_その他必要な事項.Text = .その他必要な事項
            TextBox_認証番号.Text = .認証番号
            ' Differing speeds force free-text mode, e.g. UP 60 and DN 45 give "UP 60m/min、DN
            ' 45m/min".
            If .定格速度_UP.HasValue AndAlso .定格速度_DN.HasValue AndAlso (.定格速度_UP.Value <> .定格速度_DN.Value) Then
                '上下速度が異なっていた場合
                CheckBox_定格速度が複数ある場合.Checked = True
                TextBox_定格速度_自由記載.Text = $"UP {.定格速度_UP.Value}m/min、DN {.定格速度_DN.Value}m/min"
            End If

        End With

    End Sub

    Public Sub New()
        InitializeComponent()
        ComboBox_種別.SetListItems("昇降機種別")
        ComboBox_用途.SetListItems("昇降機用途")
        ' Syncs the speed controls with the designer's initial check state before any
        ' CheckedChanged has fired.
        Set定格速度()
    End Sub

    ''' <summary>
    ''' A public delegate field rather than an Event, so the owner assigns it directly; when
    ''' unassigned, the click does nothing.
    ''' </summary>
    Public Event_複数台設置の機種概要を入力 As Action
    Private Sub Button_複数台設置の機種概要を入力_Click(sender As Object, e As EventArgs) Handles Button_複数台設置の機種概要を入力.Click
        Try
            If Event_複数台設置の機種概要を入力 IsNot Nothing Then
                Event_複数台設置の機種概要を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_定格速度が複数ある場合_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_定格速度が複数ある場合.CheckedChanged
        Try
            Set定格速度()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Set定格速度()
        '上昇下降速度が異なっている時
        If CheckBox_定格速度が複数ある場合.Checked Then
            TextBox_定格速度.Enabled = False
            TextBox_定格速度.Text = String.Empty
            TextBox_定格速度_自由記載.Visible = True
            Panel_定格速度_自由記載_追記.Visible = True
        Else
            TextBox_定格速度.Enabled = True
            TextBox_定格速度_自由記載.Visible = False
            ' Leaving free-text mode discards its text, so GetValues returns empty free text
            ' whenever the box is unchecked.
            TextBox_定格速度_自由記載.Text = String.Empty
            Panel_定格速度_自由記載_追記.Visible = False
        End If
    End Sub

    Public Property 番号 As Integer?
        Get
            Return _番号
        End Get
        Set(ByVal value As Integer?)
            _番号 = value
            ' A null 番号 shows as an empty label.
            Label_番号.Text = Convert.ToString(_番号)
        End Set
    End Property
    Dim _番号 As Integer?

    Private Sub Button_定格速度_自由記載_追記_単位_Click(sender As Object, e As EventArgs) Handles Button_定格速度_自由記載_追記_単位.Click
        Try
            TextBox_定格速度_自由記載.Text = TextBox_定格速度_自由記載.Text & "m/min"
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_定格速度_自由記載_追記_切替式_Click(sender As Object, e As EventArgs) Handles Button_定格速度_自由記載_追記_切替式.Click
        Try
            TextBox_定格速度_自由記載.Text = TextBox_定格速度_自由記載.Text & "切替式"
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ComboBox_種別_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_種別.SelectedIndexChanged
        Try
            TextBox_種別.Text = ComboBox_種別.Text
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ComboBox_用途_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_用途.SelectedIndexChanged
        Try
            TextBox_用途.Text = ComboBox_用途.Text
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
