''' <summary>
''' A WinForms user control edits the cover page of an application and round-trips it with an
''' Entity.申請書_表紙. SetValues keeps the parent application and uses its basic information (申請区分, 区分,
''' 申請書種別) to decide which panels to show. It then fills the shown controls from the cover entity
''' and passes the application and applicant data to the nested applicant form. GetValues builds a
''' new cover entity from every control, visible or not. Event handlers keep the issuer fields of
''' the plan-change section in step with the selected inspection body and the issue date.
''' </summary>
Public Class 入力フォーム_表紙
    Inherits MasterControl

    ''' <summary>
    ''' Set only by SetValues and handed to the nested applicant form, so it stays Nothing until
    ''' SetValues has run with a non-null application.
    ''' </summary>
    Private _申請書 As Entity.申請書

    ''' <summary>
    ''' Reads every control, including those in panels SetValues left hidden, so hidden fields come
    ''' back with whatever text or default they hold.
    ''' </summary>
    Public Function GetValues() As Entity.申請書_表紙
        Dim 表紙 = New Entity.申請書_表紙
        With 表紙
            .申請日 = JapaneseCalendarControl_申請日.GetValue
            .計画通知番号 = TextBox_計画通知番号.Text
            .申請者 = Me.入力フォーム_申請者.GetValues
            .設計者.建築士事務所名_事務所名 = TextBox_設計者_会社名.Text
            .設計者.氏名 = TextBox_設計者_氏名.Text
            .工事監理者.建築士事務所名_事務所名 = TextBox_工事監理者_会社名.Text
            .工事監理者.氏名 = TextBox_工事監理者_氏名.Text
            .検査を申請する建築物等.建築物 = RadioButton_検査を申請する建築物等_建築物.Checked
            .検査を申請する建築物等.建築設備_昇降機 = RadioButton_検査を申請する建築物等_建築設備_昇降機.Checked
            .検査を申請する建築物等.建築設備_昇降機以外 = RadioButton_検査を申請する建築物等_建築設備_昇降機以外.Checked
            .検査を申請する建築物等.工作物_昇降機 = RadioButton_検査を申請する建築物等_工作物_昇降機.Checked
            .検査を申請する建築物等.工作物_法第88条第1項 = RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.Checked
            .検査を申請する建築物等.工作物_法第88条第2項 = RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Checked
            ' The inspection body is stored as the decimal string of the enum value from
            ' ToString("D"). SetValues compares against the same string form, and Nothing means
            ' neither radio button is checked.
            If RadioButton_計画変更_検査機関_当機関.Checked Then
                .計画変更.検査機関 = GlobalConst.検査機関.当機関.ToString("D")
            ElseIf RadioButton_計画変更_検査機関_他機関.Checked Then
                .計画変更.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
            Else
                .計画変更.検査機関 = Nothing
            End If
            .計画変更.確認済証番号 = TextBox_計画変更_確認済証番号.Text
            .計画変更.確認済証交付年月日 = JapaneseCalendarControl_計画変更_確認済証交付年月日.GetValue
            .計画変更.確認済証交付者_代表者名 = TextBox_計画変更_確認済証交付者_代表者名.Text
            .計画変更.確認済証交付者_機関名 = TextBox_計画変更_確認済証交付者_機関名.Text
            .計画変更.計画変更の概要 = TextBox_計画変更_計画変更の概要.Text
        End With
        Return 表紙
    End Function

    Public Sub SetValues(ByVal 申請書 As Entity.申請書, ByVal 表紙 As Entity.申請書_表紙)
        ' With a null application the method returns before touching any control. The cover entity
        ' itself is not null-checked and is dereferenced below.
        If 申請書 Is Nothing Then
            Exit Sub
        End If

        Me._申請書 = 申請書

        Dim 申請区分 = Me._申請書.基本情報.申請区分
        Dim 区分 = Me._申請書.基本情報.区分
        Dim 申請書種別 = Me._申請書.基本情報.申請書種別

        With 表紙
            Me.JapaneseCalendarControl_申請日.SetValue(.申請日)
            ' The 計画通知番号 row appears only for the 計画通知 category. For that category the date label
            ' reads 申請日 for a temporary-use application and 通知日 for every other type.
            If 申請区分 = GlobalConst.申請区分.計画通知 Then
                If 申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
                    Label_申請日.Text = "　申請日"
                Else
                    Label_申請日.Text = "　通知日"
                End If
                TableLayoutPanel_計画通知番号.Visible = True
                TextBox_計画通知番号.Text = .計画通知番号

            End If

            ' The application is assigned before the nested SetValues call so it is already set
            ' when that call runs.
            Me.入力フォーム_申請者.申請書 = Me._申請書
            Me.入力フォーム_申請者.SetValues(.申請者)

            ' Only one of these branches runs. Confirmation types show the designer (建築物 only)
            ' and, for plan changes, the plan-change section. Completion and interim types show
            ' the supervisor and inspection target. Temporary use shows only the inspection
            ' target, under a different heading.
            If 申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse 申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                If 区分 = GlobalConst.区分.建築物 Then
                    Panel_設計者.Visible = True
                    TextBox_設計者_会社名.Text = .設計者.建築士事務所名_事務所名
                    TextBox_設計者_氏名.Text = .設計者.氏名
                End If

                If 申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                    FlowLayoutPanel_計画変更.Visible = True
                    '項目の表示
                    If .計画変更.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        RadioButton_計画変更_検査機関_当機関.Checked = True
                    ElseIf .計画変更.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        RadioButton_計画変更_検査機関_他機関.Checked = True
                    End If
                    TextBox_計画変更_確認済証番号.Text = .計画変更.確認済証番号
                    JapaneseCalendarControl_計画変更_確認済証交付年月日.SetValue(.計画変更.確認済証交付年月日)
                    TextBox_計画変更_確認済証交付者_代表者名.Text = .計画変更.確認済証交付者_代表者名
                    TextBox_計画変更_確認済証交付者_機関名.Text = .計画変更.確認済証交付者_機関名
                    TextBox_計画変更_計画変更の概要.Text = .計画変更.計画変更の概要
                    ' When the CapsNet setting is on, the inspection-body choice and the issuer
                    ' help link are hidden, while the issuer text fields stay visible.
                    If AppSettings.GetCapsNetEnabled = True Then
                        Panel_計画変更_検査機関.Visible = False
                        LinkLabel_交付者について.Visible = False
                    End If
                End If
            ElseIf 申請書種別 = GlobalConst.申請書種別.完了検査申請書 OrElse 申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                Panel_工事監理者.Visible = True
                TextBox_工事監理者_会社名.Text = .工事監理者.建築士事務所名_事務所名
                TextBox_工事監理者_氏名.Text = .工事監理者.氏名

                Panel_検査を申請する建築物等.Visible = True
                ' The 法第88条第2項 option is visible only for interim inspection applications. For
                ' completion it is hidden but still filled by Set検査を申請する建築物等.
                Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Visible = If(申請書種別 = GlobalConst.申請書種別.中間検査申請書, True, False)
                Set検査を申請する建築物等(表紙)
            ElseIf 申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
                Panel_検査を申請する建築物等.Visible = True
                Me.Label_検査を申請する建築物等.Text = " 仮使用の認定を申請する建築物等"
                Set検査を申請する建築物等(表紙)
            End If
        End With
    End Sub

    Private Sub Set検査を申請する建築物等(表紙 As Entity.申請書_表紙)
        With 表紙
            ' Each If yields the stored flag when it is True and False otherwise, so an unset flag
            ' leaves its radio button unchecked.
            Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Checked = If(.検査を申請する建築物等.工作物_法第88条第2項, .検査を申請する建築物等.工作物_法第88条第2項, False)
            Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.Checked = If(.検査を申請する建築物等.工作物_法第88条第1項, .検査を申請する建築物等.工作物_法第88条第1項, False)
            Me.RadioButton_検査を申請する建築物等_工作物_昇降機.Checked = If(.検査を申請する建築物等.工作物_昇降機, .検査を申請する建築物等.工作物_昇降機, False)
            Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.Checked = If(.検査を申請する建築物等.建築設備_昇降機以外, .検査を申請する建築物等.建築設備_昇降機以外, False)
            Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.Checked = If(.検査を申請する建築物等.建築設備_昇降機, .検査を申請する建築物等.建築設備_昇降機, False)
            Me.RadioButton_検査を申請する建築物等_建築物.Checked = If(.検査を申請する建築物等.建築物, .検査を申請する建築物等.建築物, False)
        End With

    End Sub

    '#計画変更

    Private Sub RadioButton_計画変更_検査機関_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_計画変更_検査機関_当機関.CheckedChanged, RadioButton_計画変更_検査機関_他機関.CheckedChanged
        ' Both radio buttons route here and CheckedChanged fires on uncheck as well, so one switch
        ' runs this twice. The final state follows whichever button is checked. 当機関 fills the
        ' organisation from the user configuration and the representative from Get発行者名 for the
        ' current issue date. Otherwise both fields are cleared.
        Try
            Dim 能力処理 = New Entity.検査機関
            If RadioButton_計画変更_検査機関_当機関.Checked Then
                Label_計画変更_確認済証番号1.Visible = True
                Label_計画変更_確認済証番号2.Visible = True
                Label_計画変更_確認済証番号1.Text = "第　" & 能力処理.確認済証接頭語
                TextBox_計画変更_確認済証交付者_機関名.Text = AppSettings.UserConfig.Organization
                TextBox_計画変更_確認済証交付者_代表者名.Text = 能力処理.Get発行者名(JapaneseCalendarControl_計画変更_確認済証交付年月日.GetValue)
            ElseIf RadioButton_計画変更_検査機関_他機関.Checked Then
                Label_計画変更_確認済証番号1.Visible = False
                Label_計画変更_確認済証番号2.Visible = False
                TextBox_計画変更_確認済証交付者_機関名.Text = String.Empty
                TextBox_計画変更_確認済証交付者_代表者名.Text = String.Empty
            Else
                Label_計画変更_確認済証番号1.Visible = False
                Label_計画変更_確認済証番号2.Visible = False
                TextBox_計画変更_確認済証交付者_機関名.Text = String.Empty
                TextBox_計画変更_確認済証交付者_代表者名.Text = String.Empty
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Re-derives the representative name whenever the issue date text changes, but only while 当機関
    ''' is selected, so a name typed for another body is left untouched.
    ''' </summary>
    Private Sub JapaneseCalendarControl_計画変更_確認済証交付年月日_CalendarTextChange() Handles JapaneseCalendarControl_計画変更_確認済証交付年月日.CalendarTextChange
        Try
            If RadioButton_計画変更_検査機関_当機関.Checked Then
                Dim 能力処理 = New Entity.検査機関
                TextBox_計画変更_確認済証交付者_代表者名.Text = 能力処理.Get発行者名(JapaneseCalendarControl_計画変更_確認済証交付年月日.GetValue)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub 入力フォーム_表紙_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Shows a fixed message telling the user to correct the representative name according to the
    ''' issue date. Display errors go to OnError.
    ''' </summary>
    Private Sub LinkLabel_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_交付者について.LinkClicked
        Try
            メッセージポップアップダイアログ.GetInstance.ShowMessage(
            "下記の確認済証交付年月日で確認済証交付者が異なりますので代表者名の修正をお願いします。" & vbCrLf &
            "※2026年8月26日以前の場合、代表者名を「山田　太郎」" & vbCrLf &
            "※2021年8月26日以前の場合、代表者名を「佐藤　次郎」" & vbCrLf &
            "※2015年8月27日以前の場合、代表者名を「鈴木　一郎」", Me)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
