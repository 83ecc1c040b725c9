' Fills in a delegation form (委任状) from an XML data source each time the detail section is
' formatted. It first sets the agent text, taken from the user setting or from a default. It then
' reads the 申請区分 value to decide which group of check boxes gets marked for the delegated tasks.
' Three tasks are marked whatever the category. Finally it counts the extra delegators and fills
' one, two or three delegator blocks, setting blocks 1 and 3 visible only in the cases that use
' them.
Imports System.Xml
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Data
Imports CALMETRO.ModTools

Namespace Reports
Public Class 委任状


    ''' <summary>
    ''' Runs on each Detail format, so every value here is read from the data source's current
    ''' record when the section is laid out.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format


        '代理人の設定

        If String.IsNullOrEmpty(AppSettings.UserConfig.ProxyText) Then
            'デフォルト

            '検索クラス
            Dim db As New Entity.検査機関
            ' The default text comes from a new 検査機関 instance and is used only when ProxyText is
            ' Nothing or an empty string.
            Me.TextBox_検査機関名_委任状_記載内容.Text = db.委任状_記載内容
        Else
            'ユーザー定義
            Me.TextBox_検査機関名_委任状_記載内容.Text = AppSettings.UserConfig.ProxyText
        End If

        'データセット
        Dim ds As XMLDataSource = CType(Me.DataSource, XMLDataSource)

        '申請区分の設定
        Dim XMLKey_申請区分 As Integer = GlobalConst.Get申請区分(ds.Field("/申請書/基本情報/申請区分", False))

        '委任する業務
        Dim XMLKey_委任業務_確認申請業務 = ds.Field("委任する業務/確認申請業務", False)
        ' These task paths have no leading slash, so they are read relative to the current record,
        ' while the 申請区分 path above is absolute from the document root.
        Dim XMLKey_委任業務_計画変更確認申請業務 = ds.Field("委任する業務/計画変更確認申請業務", False)
        Dim XMLKey_委任業務_中間検査申請業務 = ds.Field("委任する業務/中間検査申請業務", False)
        Dim XMLKey_委任業務_完了検査申請業務 = ds.Field( _
                                                   "委任する業務/完了検査申請業務", False)
        Dim XMLKey_委任業務_仮使用認定申請業務 = ds.Field( _
                                                    "委任する業務/仮使用認定申請業務", False)
        Dim XMLKey_委任業務_工事施工者届 = ds.Field("委任する業務/工事施工者届", False)
        Dim XMLKey_委任業務_工事監理者届 = ds.Field("委任する業務/工事監理者届", False)
        Dim XMLKey_委任業務_軽微な変更説明書 = _
             ds.Field("委任する業務/軽微な変更説明書", False)

        '委任する業務の各所へチェックマークをいれる

        Select Case XMLKey_申請区分
            ' Category 1 marks the application-style boxes. Category 2 sends the same four XML
            ' values to notification-style boxes. Any other value marks none of the four and
            ' applies no strikeout.
            Case 1 '建築

                '確認申請
                ModTools.decisionDyeBlack_square(XMLKey_委任業務_確認申請業務, _
                                                 TextBox_委任する業務_確認申請)

                '中間検査申請
                ModTools.decisionDyeBlack_square( _
                           XMLKey_委任業務_中間検査申請業務, TextBox_委任する業務_中間検査申請)

                '完了検査申請
                ModTools.decisionDyeBlack_square( _
                           XMLKey_委任業務_完了検査申請業務, TextBox_委任する業務_完了検査申請)

                '仮使用認定申請
                ModTools.decisionDyeBlack_square( _
                              XMLKey_委任業務_仮使用認定申請業務, _
                              TextBox_委任する業務_仮使用認定申請)

                '計画変更を含まなければ取り消し線を引く
                If CommonTools.ValInt(XMLKey_委任業務_確認申請業務) = 1 AndAlso _
                    CommonTools.ValInt(XMLKey_委任業務_計画変更確認申請業務) <> 1 Then

                    ' The strikeout applies only when confirmation is delegated and plan change is
                    ' not. For example, 確認申請業務=1 with 計画変更確認申請業務=0 strikes the label, while
                    ' 確認申請業務=0 leaves it unchanged. The new Font is built from the label's current
                    ' font with only the style changed.
                    Label_委任する業務_計画変更確認申請.Font = _
                         New Font(Label_委任する業務_計画変更確認申請.Font, _
                         FontStyle.Strikeout)

                End If

            ' Plan-notice forms reuse the application keys. For example, the confirmation key
            ' drives the 計画通知 box and the interim-inspection key drives the 特定工程工事終了通知 box.
            Case 2 '計画

                '計画通知
                ModTools.decisionDyeBlack_square( _
                                XMLKey_委任業務_確認申請業務, TextBox_委任する業務_計画通知)

                '特定工程工事終了通知
                ModTools.decisionDyeBlack_square( _
                                XMLKey_委任業務_中間検査申請業務, _
                                TextBox_委任する業務_特定工程工事終了通知)

                '工事完了通知
                ModTools.decisionDyeBlack_square( _
                                XMLKey_委任業務_完了検査申請業務, TextBox_委任する業務_工事完了通知)

                '仮使用認定申請（計画通知）
                ModTools.decisionDyeBlack_square( _
                                XMLKey_委任業務_仮使用認定申請業務, _
                                TextBox_委任する業務_仮使用認定申請_計画通知)

                '計画変更を含まなければ取り消し線を引く
                If CommonTools.ValInt(XMLKey_委任業務_確認申請業務) = 1 AndAlso _
                    CommonTools.ValInt(XMLKey_委任業務_計画変更確認申請業務) <> 1 Then

                    ' Same rule as category 1, applied to the plan-notice version of the label.
                    Label_委任する業務_計画変更通知.Font = _
                         New Font(Label_委任する業務_計画変更通知.Font, _
                         FontStyle.Strikeout)

                End If

        End Select

        '工事施工者届
        ModTools.decisionDyeBlack_square( _
           XMLKey_委任業務_工事施工者届, TextBox_委任する業務_工事施工者届)

        '工事監理者届
        ModTools.decisionDyeBlack_square(XMLKey_委任業務_工事監理者届, _
                                         TextBox_委任する業務_工事監理者届)

        '軽微な変更説明書
        ModTools.decisionDyeBlack_square( _
            XMLKey_委任業務_軽微な変更説明書, TextBox_委任する業務_軽微な変更説明書)


        '委任者
        Dim XMLCnt_委任者 As Integer = CType(ds.Field("その他の委任者/委任者", True), XmlNodeList).Count

        ' The count covers only the その他の委任者 entries, not the main delegator. A count of 0 places
        ' the main delegator in block 2, so a lone delegator prints in the middle slot.
        If XMLCnt_委任者 = 0 Then
            '委任者が１者
            Me.TextBox_委任者_委任者_2_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("委任者/日付", False))
            ' Text fields go through NothingToEmpty, while dates go through ConvertJapanCalendar
            ' to be shown in the Japanese calendar.
            Me.TextBox_委任者_委任者_2_氏名.Text = ModTools.NothingToEmpty(ds.Field("委任者/氏名", False))
            Me.TextBox_委任者_委任者_2_住所.Text = ModTools.NothingToEmpty(ds.Field("委任者/住所", False))

        ElseIf XMLCnt_委任者 = 1 Then
            '委任者が２者
            Me.TextBox_委任者_委任者_1_氏名.Visible = True
            Me.TextBox_委任者_委任者_1_住所.Visible = True
            Me.TextBox_委任者_委任者_1_日付.Visible = True
            Me.Label_委任者_1_氏名.Visible = True
            Me.Label_委任者_1_住所.Visible = True

            ' With one extra delegator, the main delegator moves to block 1 and the extra one
            ' takes block 2.
            Me.TextBox_委任者_委任者_1_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("委任者/日付", False))
            Me.TextBox_委任者_委任者_1_氏名.Text = ModTools.NothingToEmpty(ds.Field("委任者/氏名", False))
            Me.TextBox_委任者_委任者_1_住所.Text = ModTools.NothingToEmpty(ds.Field("委任者/住所", False))

            ' XPath indices start at 1, so [1] is the first entry under その他の委任者.
            Me.TextBox_委任者_委任者_2_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("その他の委任者/委任者[1]/日付", False))
            Me.TextBox_委任者_委任者_2_氏名.Text = ModTools.NothingToEmpty(ds.Field("その他の委任者/委任者[1]/氏名", False))
            Me.TextBox_委任者_委任者_2_住所.Text = ModTools.NothingToEmpty(ds.Field("その他の委任者/委任者[1]/住所", False))

        ElseIf XMLCnt_委任者 >= 2 Then
            '委任者が３者
            Me.TextBox_委任者_委任者_1_氏名.Visible = True
            ' Any count of 2 or more is treated as three delegators.
            Me.TextBox_委任者_委任者_1_住所.Visible = True
            Me.TextBox_委任者_委任者_1_日付.Visible = True
            Me.Label_委任者_1_氏名.Visible = True
            Me.Label_委任者_1_住所.Visible = True

            Me.TextBox_委任者_委任者_3_氏名.Visible = True
            Me.TextBox_委任者_委任者_3_住所.Visible = True
            Me.TextBox_委任者_委任者_3_日付.Visible = True
            Me.Label_委任者_3_氏名.Visible = True
            Me.Label_委任者_3_住所.Visible = True

            Me.TextBox_委任者_委任者_1_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("委任者/日付", False))
            Me.TextBox_委任者_委任者_1_氏名.Text = ModTools.NothingToEmpty(ds.Field("委任者/氏名", False))
            Me.TextBox_委任者_委任者_1_住所.Text = ModTools.NothingToEmpty(ds.Field("委任者/住所", False))

            Me.TextBox_委任者_委任者_2_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("その他の委任者/委任者[1]/日付", False))
            Me.TextBox_委任者_委任者_2_氏名.Text = ModTools.NothingToEmpty(ds.Field("その他の委任者/委任者[1]/氏名", False))
            Me.TextBox_委任者_委任者_2_住所.Text = ModTools.NothingToEmpty(ds.Field("その他の委任者/委任者[1]/住所", False))

            ' Only entry [2] is placed in block 3, so with a count of 3 or more the third and
            ' later extra entries are not printed.
            Me.TextBox_委任者_委任者_3_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("その他の委任者/委任者[2]/日付", False))
            Me.TextBox_委任者_委任者_3_氏名.Text = ModTools.NothingToEmpty(ds.Field("その他の委任者/委任者[2]/氏名", False))
            Me.TextBox_委任者_委任者_3_住所.Text = ModTools.NothingToEmpty(ds.Field("その他の委任者/委任者[2]/住所", False))

        End If

    End Sub

End Class
End Namespace
