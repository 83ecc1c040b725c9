''' <summary>
''' A data entry screen for the second page of an elevator confirmation application. The constructor
''' loads the entity's 第二面 into the sub-forms and controls through SetValues. Tab Leave handlers and
''' GetValues_設置者等の概要 write the input back into that same entity. Delegates wired in the constructor
''' let buttons on child sub-forms switch tabs or pull values from sibling sub-forms for copying.
''' Preview collects the main tab first and then passes GetReport to the host. GetReport appends the
''' page-two report and, depending on the entity's list counts, the attachment reports.
''' </summary>
Public Class 申請書作成画面_確認申請書_昇降機_第二面

    ''' <summary>
    ''' The application being edited and the only shared state of the screen. SetValues reads its
    ''' 第二面, and every Leave handler, the copy button and GetValues_設置者等の概要 write into it.
    ''' </summary>
    Public Property 申請書_確認申請書_昇降機 As Entity.申請書_確認申請書_昇降機

    ''' <summary>
    ''' Set by the host. Preview invokes it with GetReport as a callback that turns a file path into
    ''' a document, together with the output kind. When it is Nothing, preview only collects the
    ''' data.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)

    Public Sub New()
        ' Delegates to the main constructor with a new, empty entity, so the screen can open
        ' without saved data.
        Me.New(New Entity.申請書_確認申請書_昇降機)
    End Sub

    Public Sub New(ByVal entity As Entity.申請書_確認申請書_昇降機)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        Me.申請書_確認申請書_昇降機 = entity

        ' Only plan-change applications show the change summary field. They also give the remarks
        ' box a bottom margin of 10 so it does not sit against that field.
        If Me.申請書_確認申請書_昇降機.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            Me.Label_変更概要.Visible = True
            Me.TextBox_変更概要.Visible = True
            Me.TextBox_備考.Margin = New Padding(6, 0, 3, 10)
        End If

        '設置者・設計者
        入力フォーム_設置者.Event_他の建築主を入力 = AddressOf Event_他の設置者を入力
        入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Event_代理者の内容を設計者にコピー
        入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Event_その他の設計者を入力

        '工事施工者
        入力フォーム_工事施工者.Event_他の工事施工者を入力 = AddressOf Event_他の工事施工者を入力
        入力フォーム_工事施工者.Event_代理者の内容を工事施工者にコピー = AddressOf Event_代理者の内容を工事施工者にコピー
        入力フォーム_工事施工者.Event_設計者の内容を工事施工者にコピー = AddressOf Event_設計者の内容を工事施工者にコピー

        '設置する昇降機の概要
        入力フォーム_昇降機の概要.Event_複数台設置の機種概要を入力 = AddressOf Event_複数台設置の機種概要を入力
        入力フォーム_特定工程終了予定年月日.Event_他の特定工程を入力 = AddressOf Event_他の特定工程を入力
        'その他特定工程の有無
        Me.入力フォーム_特定工程終了予定年月日.OtherControl = Me.入力フォーム_他の特定工程
        入力フォーム_特定工程終了予定年月日.Event_特定工程有無チェック_CheckChanged = AddressOf Event_特定工程有無変更

        'ラベルのカスタマイズ
        Me.入力フォーム_工事施工者.Label_工事施工者.Text = "　4．工事施工者"
        ' The designer sub-form is shared with other screens, so its button for entering the
        ' structural and equipment first-class architect display is hidden here.
        Me.入力フォーム_設計者.Button_構造設備設計一級建築士である旨の表示をした者を入力.Visible = False

        '都道府県のリストアイテムを記録
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.SetListItems("都道府県")

        '住所検索用リンク
        Me.Button_設置する建築物または工作物_住所検索.LinkPostTextBox = Me.TextBox_設置する建築物または工作物_郵便番号
        Me.Button_設置する建築物または工作物_住所検索.LinkComboBox = Me.ComboBox_設置する建築物または工作物_所在地_都道府県
        Me.Button_設置する建築物または工作物_住所検索.LinkTextBox2 = Me.TextBox_設置する建築物または工作物_所在地_市区郡
        Me.Button_設置する建築物または工作物_住所検索.LinkTextBox3 = Me.TextBox_設置する建築物または工作物_所在地_区町村
        '郵便番号検索用リンク
        Me.Button_設置する建築物または工作物_郵便番号検索.LinkPostTextBox = Me.TextBox_設置する建築物または工作物_郵便番号
        Me.Button_設置する建築物または工作物_郵便番号検索.LinkComboBox = Me.ComboBox_設置する建築物または工作物_所在地_都道府県
        Me.Button_設置する建築物または工作物_郵便番号検索.LinkTextBox2 = Me.TextBox_設置する建築物または工作物_所在地_市区郡
        Me.Button_設置する建築物または工作物_郵便番号検索.LinkTextBox3 = Me.TextBox_設置する建築物または工作物_所在地_区町村

        ' Runs after the prefecture list is filled and the address buttons are linked, so the
        ' combo already holds its items when the saved prefecture text is written. The copy
        ' delegates for the extra-person tabs are attached only after loading.
        SetValues()

        '各種、その他の設置者・設計者・工事管理者の入力欄に設置者、代理者、設計者などの内容をコピー
        入力フォーム_他の設置者.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる設置者の内容をコピー
        入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる設計者の内容をコピー
        入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = AddressOf Event_代表となる工事施工者の内容をコピー

        ' When the CAPS net setting is on, the inspection body choice and its help link are
        ' hidden. SetValues still loads that choice and GetValues_設置者等の概要 still stores it.
        If AppSettings.GetCapsNetEnabled() Then
            Me.Label_検査機関.Visible = False
            Me.RadioButton_検査機関_当機関.Visible = False
            Me.RadioButton_検査機関_他機関.Visible = False
            Me.LinkLabel_交付者について.Visible = False
        End If

    End Sub

    '起動時フォーカス設定
    Private Sub 申請書作成画面_確認申請書_昇降機_第二面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Puts initial focus on the setter's company kana field once the form has loaded.
        Try
            'フォーカスをセット
            Me.ActiveControl = Me.入力フォーム_設置者.TextBox_会社名フリガナ

        Catch ex As Exception
            ' As in every handler below, the exception is passed to OnError with True instead of
            ' escaping the event.
            OnError(ex, True)
        End Try
    End Sub

    '各種コピーボタン
    Private Sub CopyOutlineButton_Click(sender As Object, e As EventArgs) Handles CopyOutlineButton.Click
        Try
            ' Saves the current multi-unit grid into the entity first. Without this, the dialog
            ' would see only the rows saved when that tab was last left.
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の昇降機の概要 = Me.入力フォーム_複数台設置の機種概要.GetValues

            ' The dialog receives the main elevator overview and the list of additional overviews
            ' to copy between.
            Dim dialog As New コピーダイアログ(Of Entity.昇降機の概要)(Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.昇降機の概要, Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の昇降機の概要, "昇降機の概要")
            dialog.ShowDialog()

            'コピー通知があるので画面に反映
            If dialog.NoticeCopy Then

                ' Only when the dialog reports a copy, its MainEntity replaces the stored main
                ' overview and is shown in the overview sub-form. The multi-unit input is then
                ' reset.
                Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.昇降機の概要 = dialog.MainEntity
                Me.入力フォーム_昇降機の概要.SetValues(dialog.MainEntity)

                '現在の内容をクリア
                Me.入力フォーム_複数台設置の機種概要.ResetControls()
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            dialog.Dispose()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Bound only to the own-body radio button's CheckedChanged. When it is checked, the
    ''' certificate number labels appear with the body's prefix and the issuer is filled in. When it
    ''' is unchecked, the labels are hidden and the issuer text is cleared.
    ''' </summary>
    Private Sub RadioButton_備考_検査機関_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_検査機関_当機関.CheckedChanged
        Try
            Dim 検査機関 As New Entity.検査機関
            If Me.RadioButton_検査機関_当機関.Checked Then
                Me.Label_確認済証番号1.Visible = True
                Me.Label_確認済証番号2.Visible = True
                Me.Label_確認済証番号1.Text = "第　" & 検査機関.確認済証接頭語
                ' The issuer name depends on the issue date on the calendar control. This is why
                ' the date change handler below rebuilds the same text.
                Me.TextBox_確認済証交付者.Text = AppSettings.UserConfig.Organization & "　" & 検査機関.Get発行者名(Me.JapaneseCalendarControl_確認済証交付年月日.GetValue)
            Else
                Me.Label_確認済証番号1.Visible = False
                Me.Label_確認済証番号2.Visible = False
                Me.TextBox_確認済証交付者.Text = String.Empty
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ' 確認済証交付年月日変更時の処理
    Private Sub JapaneseCalendarControl_確認済証交付年月日_CalendarTextChange() Handles JapaneseCalendarControl_確認済証交付年月日.CalendarTextChange
        Try
            ' Only an own-body selection is rewritten when the date changes, so issuer text typed
            ' for another body is left as it is.
            If Me.RadioButton_検査機関_当機関.Checked Then
                Dim 検査機関 As New Entity.検査機関
                Me.TextBox_確認済証交付者.Text = AppSettings.UserConfig.Organization & "　" & 検査機関.Get発行者名(Me.JapaneseCalendarControl_確認済証交付年月日.GetValue)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the has-specific-process choice changes. If "none" is chosen while rows hold data
    ''' and the user answers Yes, both grids are disabled. If the user answers No, the check is
    ''' restored and the grids stay enabled. "None" with no data disables them without asking, and
    ''' any other choice enables them.
    ''' </summary>
    Private Sub Event_特定工程有無変更()
        Try
            Dim Entity As New List(Of Entity.特定工程工事終了予定年月日)
            Dim 特定工程工事終了予定年月日 = Me.入力フォーム_特定工程終了予定年月日.GetValuesList(Entity)

            ' Data counts as present when any main-grid row is non-empty or the other-process form
            ' returns more than two entries.
            Dim 情報あり As Boolean = 特定工程工事終了予定年月日.Where(Function(p) Not p.IsEmpty).Any OrElse Me.入力フォーム_他の特定工程.GetValuesList(Entity).Count > 2
            Dim 変更適応 As Boolean = True

            If Me.入力フォーム_特定工程終了予定年月日.RadioButton_特定工程工事終了予定年月日チェック_無.Checked Then
                If 情報あり Then
                    If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        変更適応 = False
                    Else
                        Me.入力フォーム_特定工程終了予定年月日.RecoveryConstuructionCheck()
                    End If
                Else
                    変更適応 = False
                End If
            End If

            Me.入力フォーム_特定工程終了予定年月日.DataGridViewEnabledChange(変更適応)
            Me.入力フォーム_他の特定工程.DataGridViewEnabledChange(変更適応)

            ' After the change, the entity's process list is replaced with what the other-process
            ' form returns, given the current list.
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.特定工程工事終了予定年月日 = Me.入力フォーム_他の特定工程.GetValuesList(Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.特定工程工事終了予定年月日)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' These handlers only switch tabs. They are called by buttons inside the sub-forms through the
    ''' delegates wired in the constructor.
    ''' </summary>
    Private Sub Event_他の設置者を入力()
        Me.TabControl.SelectTab(TabPage_他の設置者)
    End Sub

    Private Sub Event_その他の設計者を入力()
        Me.TabControl.SelectTab(TabPage_その他の設計者)
    End Sub

    Private Sub Event_他の工事施工者を入力()
        Me.TabControl.SelectTab(TabPage_他の工事施工者)
    End Sub

    Private Sub Event_複数台設置の機種概要を入力()
        Me.TabControl.SelectTab(TabPage_複数台設置の機種概要)
    End Sub

    Private Sub Event_他の特定工程を入力()
        Me.TabControl.SelectTab(TabPage_他の特定工程)
    End Sub

    ''' <summary>
    ''' The copy delegates return the current values of another sub-form. The calling sub-form
    ''' decides what to copy from them.
    ''' </summary>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_代理者.GetValues
    End Function

    Private Function Event_代表となる設置者の内容をコピー() As Entity.建築主_設置者_築造主
        Return 入力フォーム_設置者.GetValues
    End Function

    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues
    End Function

    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        Return Me.入力フォーム_工事施工者.GetValues
    End Function

    Private Function Event_代理者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues
    End Function

    Private Function Event_設計者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues
    End Function

    ''' <summary>
    ''' Leaving the main tab writes all of its fields into the entity, so switching tabs keeps the
    ''' input.
    ''' </summary>
    Private Sub TabPage_設置者等の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_設置者等の概要.Leave
        Try
            GetValues_設置者等の概要()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の設置者_Leave(sender As Object, e As EventArgs) Handles TabPage_他の設置者.Leave
        Try
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の設置者 = 入力フォーム_他の設置者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の設計者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の設計者.Leave
        Try
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の設計者 = Me.入力フォーム_その他の設計者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の工事施工者_Leave(sender As Object, e As EventArgs) Handles TabPage_他の工事施工者.Leave
        Try
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の工事施工者 = Me.入力フォーム_他の工事施工者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_複数台設置の機種概要_Leave(sender As Object, e As EventArgs) Handles TabPage_複数台設置の機種概要.Leave
        Try
            Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の昇降機の概要 = Me.入力フォーム_複数台設置の機種概要.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の特定工程_Leave(sender As Object, e As EventArgs) Handles TabPage_他の特定工程.Leave
        Try
            Me.入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Copies every control on the main tab into 第二面. The existing process list is passed into
    ''' GetValuesList, and the result replaces it.
    ''' </summary>
    Private Sub GetValues_設置者等の概要()

        With Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面
            .設置者 = 入力フォーム_設置者.GetValues
            .代理者 = 入力フォーム_代理者.GetValues
            .設計者 = 入力フォーム_設計者.GetValues
            .工事施工者 = Me.入力フォーム_工事施工者.GetValues
            .設置する建築物または工作物 = GetValues_設置する建築物または工作物()
            .昇降機の概要 = Me.入力フォーム_昇降機の概要.GetValues
            .工事着手予定年月日 = JapaneseCalendarControl_工事着手予定年月日.GetValue()
            .工事完了予定年月日 = JapaneseCalendarControl_工事完了予定年月日.GetValue()
            .特定工程マスタの内容を表示 = Me.入力フォーム_特定工程終了予定年月日.GetIsUseMaster()
            .特定工程マスタグループ = Me.入力フォーム_特定工程終了予定年月日.Get特定工程マスタグループ()
            .特定工程工事終了予定年月日チェック = Me.入力フォーム_特定工程終了予定年月日.GetCheck()
            .特定工程工事終了予定年月日 = Me.入力フォーム_特定工程終了予定年月日.GetValuesList(.特定工程工事終了予定年月日)

            ' The inspection body is stored as the enum's numeric string (format "D"). If neither
            ' button is checked it is stored as Nothing. SetValues compares against the same
            ' strings.
            If Me.RadioButton_検査機関_当機関.Checked Then
                .備考.検査機関 = GlobalConst.検査機関.当機関.ToString("D")
            ElseIf Me.RadioButton_検査機関_他機関.Checked Then
                .備考.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
            Else
                .備考.検査機関 = Nothing
            End If

            .備考.確認済証番号 = Me.TextBox_確認済証番号.Text
            .備考.確認済証交付年月日 = JapaneseCalendarControl_確認済証交付年月日.GetValue()
            .備考.確認済証交付者 = Me.TextBox_確認済証交付者.Text
            .備考.備考 = Me.TextBox_備考.Text
            .備考.変更概要 = Me.TextBox_変更概要.Text
        End With

    End Sub

    ''' <summary>
    ''' Builds a new address and name entity from the current control texts each time. No control
    ''' state is kept between calls.
    ''' </summary>
    Private Function GetValues_設置する建築物または工作物() As Entity.確認申請書_昇降機_第二面_設置する建築物または工作物
        Return New Entity.確認申請書_昇降機_第二面_設置する建築物または工作物 With {
            .郵便番号 = Me.TextBox_設置する建築物または工作物_郵便番号.Text,
            .所在地_都道府県 = Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Text,
            .所在地_市区郡 = Me.TextBox_設置する建築物または工作物_所在地_市区郡.Text,
            .所在地_区町村 = Me.TextBox_設置する建築物または工作物_所在地_区町村.Text,
            .所在地_番地 = Me.TextBox_設置する建築物または工作物_所在地_番地.Text,
            .名称のフリガナ = Me.TextBox_設置する建築物または工作物_名称フリガナ.Text,
            .名称 = Me.TextBox_設置する建築物または工作物_名称.Text,
            .用途 = Me.TextBox_設置する建築物または工作物_用途.Text
        }
    End Function

    ''' <summary>
    ''' The reverse of GetValues_設置者等の概要: main tab, then remarks, then the extra tabs. Only the
    ''' constructor calls it.
    ''' </summary>
    Private Sub SetValues()

        With Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面
            Me.入力フォーム_設置者.SetValues(.設置者)
            Me.入力フォーム_代理者.SetValues(.代理者)
            Me.入力フォーム_設計者.SetValues(.設計者)
            Me.入力フォーム_工事施工者.SetValues(.工事施工者)
            SetValues_設置する建築物または工作物(.設置する建築物または工作物)
            Me.入力フォーム_昇降機の概要.SetValues(.昇降機の概要)
            Me.JapaneseCalendarControl_工事着手予定年月日.SetValue(.工事着手予定年月日)
            Me.JapaneseCalendarControl_工事完了予定年月日.SetValue(.工事完了予定年月日)
            Me.入力フォーム_特定工程終了予定年月日.SetCheck(.特定工程工事終了予定年月日チェック)
            Me.入力フォーム_特定工程終了予定年月日.SetValues(.特定工程工事終了予定年月日)
            Me.入力フォーム_特定工程終了予定年月日.SetIsUseMaster(.特定工程マスタの内容を表示)
            Me.入力フォーム_特定工程終了予定年月日.Set特定工程マスタグループ(.特定工程マスタグループ)

            ' A stored value that matches neither enum string unchecks both buttons, which mirrors
            ' the Nothing case when saving.
            If .備考.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                Me.RadioButton_検査機関_当機関.Checked = True
            ElseIf .備考.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                Me.RadioButton_検査機関_他機関.Checked = True
            Else
                Me.RadioButton_検査機関_当機関.Checked = False
                Me.RadioButton_検査機関_他機関.Checked = False
            End If

            Me.TextBox_確認済証番号.Text = .備考.確認済証番号
            Me.JapaneseCalendarControl_確認済証交付年月日.SetValue(.備考.確認済証交付年月日)
            Me.TextBox_確認済証交付者.Text = .備考.確認済証交付者
            Me.TextBox_備考.Text = .備考.備考
            Me.TextBox_変更概要.Text = .備考.変更概要

            Me.入力フォーム_他の設置者.SetValues(.その他の設置者)
            Me.入力フォーム_その他の設計者.SetValues(.その他の設計者)
            Me.入力フォーム_他の工事施工者.SetValues(.その他の工事施工者)
            Me.入力フォーム_複数台設置の機種概要.SetValues(.その他の昇降機の概要)
            ' The same process list feeds both the main process form and the other-process form.
            Me.入力フォーム_他の特定工程.SetValues(.特定工程工事終了予定年月日)
        End With

    End Sub

    Private Sub SetValues_設置する建築物または工作物(ByVal entity As Entity.確認申請書_昇降機_第二面_設置する建築物または工作物)
        With entity
            Me.TextBox_設置する建築物または工作物_郵便番号.Text = .郵便番号
            Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Text = .所在地_都道府県
            Me.TextBox_設置する建築物または工作物_所在地_市区郡.Text = .所在地_市区郡
            Me.TextBox_設置する建築物または工作物_所在地_区町村.Text = .所在地_区町村
            Me.TextBox_設置する建築物または工作物_所在地_番地.Text = .所在地_番地
            Me.TextBox_設置する建築物または工作物_名称フリガナ.Text = .名称のフリガナ
            Me.TextBox_設置する建築物または工作物_名称.Text = .名称
            Me.TextBox_設置する建築物または工作物_用途.Text = .用途
        End With
    End Sub

    ''' <summary>
    ''' The main tab is collected explicitly, so the preview reflects the current input even when
    ''' that tab's Leave event has not fired.
    ''' </summary>
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            'データを集める
            Me.GetValues_設置者等の概要()
            If Event_Preview IsNot Nothing Then
                ' 計画変更確認申請書 previews as 計画変更確認申請書; every other form type as 確認申請書.
                Event_Preview.Invoke(AddressOf GetReport, If(申請書_確認申請書_昇降機.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書, GlobalConst.申請書出力種別.確認申請書))
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the XML file at filePath with a separate XPath for each report and appends the pages
    ''' in order: page two, other elevators, other setters, other designers, other contractors, then
    ''' specific processes. The attachment conditions read the entity, not the file, so both must
    ''' hold the same data.
    ''' </summary>
    Private Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        Dim returnReport As New GrapeCity.ActiveReports.Document.SectionDocument

        '作成データのロードと出力
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource
        Dim report As GrapeCity.ActiveReports.Document.SectionDocument

        '第二面
        Dim report_第二面 As New Reports.確認申請書_昇降機_第2面
        ds = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第二面")
        report_第二面.DataSource = ds
        report_第二面.Run()
        report = report_第二面.Document
        returnReport.Pages.AddRange(report.Pages)

        '別紙1 その他の昇降機
        If Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の昇降機の概要.Count > 0 Then
            Dim report_昇降機の概要 As New Reports.確認申請書_昇降機_第2面_昇降機の概要
            ds = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第二面/その他の昇降機の概要/昇降機の概要")
            report_昇降機の概要.DataSource = ds
            report_昇降機の概要.Run()
            report = report_昇降機の概要.Document
            returnReport.Pages.AddRange(report.Pages)
        End If

        '別紙２ その他の設置者
        If Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の設置者.Count > 0 Then
            Dim report_その他の設置者 As New Reports.確認申請書_昇降機_別紙_その他の設置者
            ds = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第二面/その他の設置者/設置者")
            report_その他の設置者.DataSource = ds
            report_その他の設置者.Run()
            report = report_その他の設置者.Document
            returnReport.Pages.AddRange(report.Pages)
        End If

        '別紙３ その他の設計者
        If Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の設計者.Count > 3 Then
            Dim report_その他の設計者 As New Reports.確認申請書_昇降機_別紙_その他の設計者
            ds = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第二面/その他の設計者/設計者")
            report_その他の設計者.DataSource = ds
            report_その他の設計者.Run()
            report = report_その他の設計者.Document
            returnReport.Pages.AddRange(report.Pages)
        End If

        '別紙３ その他の工事施工者
        If Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の工事施工者.Count > 0 Then
            Dim report_その他の工事施工者 As New Reports.確認申請書_昇降機_別紙_他の工事施工者
            ds = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第二面/その他の工事施工者/工事施工者")
            report_その他の工事施工者.DataSource = ds
            report_その他の工事施工者.Run()
            report = report_その他の工事施工者.Document
            returnReport.Pages.AddRange(report.Pages)
        End If

        '別紙４ 特定工程
        If Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.特定工程工事終了予定年月日チェック = "1" Then
            If Me.申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.特定工程工事終了予定年月日.Count > 2 Then
                Dim report_その他の設計者 As New Reports.確認申請書_昇降機_別紙_特定工程工事終了予定日
                ds = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機/第二面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
                report_その他の設計者.DataSource = ds
                report_その他の設計者.Run()
                report = report_その他の設計者.Document
                returnReport.Pages.AddRange(report.Pages)
            End If
        End If

        Return returnReport

    End Function

    ''' <summary>
    ''' Shows a fixed notice in the popup dialog explaining that the issuer's representative name
    ''' depends on the certificate issue date.
    ''' </summary>
    Private Sub LinkLabel_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_交付者について.LinkClicked
        Try
            Dim message As String
            message = "下記の確認済証交付年月日で確認済証交付者が異なりますので代表者名の修正をお願いします。" & vbNewLine &
                "※2026年8月26日以前の場合、代表者名を「山田　太郎」" & vbNewLine &
                "※2021年8月26日以前の場合、代表者名を「鈴木　一郎」" & vbNewLine &
                "※2015年8月27日以前の場合、代表者名を「佐藤　次郎」"
            メッセージポップアップダイアログ.GetInstance.ShowMessage(message, Me)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
