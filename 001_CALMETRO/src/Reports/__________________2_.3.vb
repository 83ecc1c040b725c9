' Fills the text boxes of one page of a ProductName application form each time its Detail section
' is formatted, reading values by path from the report's XML data source. Postal and phone boxes
' are passed to ModTools.SpaceTrim first. Name and address parts are then joined into single
' strings, the remarks block and schedule dates are built, and the specific-process rows are
' filled according to a check flag. A final pass rewraps the long boxes, and it must stay last so
' it works on the fully composed text.
Namespace Reports
Partial Public Class 確認申請書_昇降機以外の建築設備_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format

        ' Me.DataSource is converted implicitly here, so the report must be bound to an
        ' XMLDataSource. Each ds.Field call below is a path such as "設置者/氏名" evaluated against
        ' that source's current record.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        ' These boxes are never assigned in this method, so SpaceTrim acts on whatever text they
        ' already hold when Format fires.
        ModTools.SpaceTrim(Me.TextBox_設置者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_設置者_電話番号)
        ModTools.SpaceTrim(Me.TextBox_代理者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_代理者_電話番号)
        ModTools.SpaceTrim(Me.TextBox_設計者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_設計者_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_1_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_1_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_2_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_2_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_3_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_3_電話番号)
        ModTools.SpaceTrim(Me.TextBox_工事施工者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_工事施工者_電話番号)

        ' The company part and the person part are always joined by two spaces, so this box still
        ' gets the separator when both parts are blank.
        Me.TextBox_設置者_フリガナ.Text = ModTools.NothingToEmpty(ds.Field("設置者/会社名のフリガナ")) + "  " + ModTools.NothingToEmpty(ds.Field("設置者/氏名のフリガナ"))
        Me.TextBox_設置者_氏名.Text = ModTools.NothingToEmpty(ds.Field("設置者/会社名")) + "  " + ModTools.NothingToEmpty(ds.Field("設置者/氏名"))
        ' Only the owner's prefecture goes through OverseasToEmpty. The agent, designer,
        ' contractor and building addresses below join their four parts unchanged.
        Me.TextBox_設置者_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(ds.Field("設置者/住所_都道府県"))) + ModTools.NothingToEmpty(ds.Field("設置者/住所_市区郡")) + ModTools.NothingToEmpty(ds.Field("設置者/住所_区町村")) + ModTools.NothingToEmpty(ds.Field("設置者/住所_番地"))

        Me.TextBox_代理者_所在地.Text = ModTools.NothingToEmpty(ds.Field("代理者/所在地_都道府県")) + ModTools.NothingToEmpty(ds.Field("代理者/所在地_市区郡")) + ModTools.NothingToEmpty(ds.Field("代理者/所在地_区町村")) + ModTools.NothingToEmpty(ds.Field("代理者/所在地_番地"))

        Me.TextBox_設計者_所在地.Text = ModTools.NothingToEmpty(ds.Field("設計者/所在地_都道府県")) + _
            ModTools.NothingToEmpty(ds.Field("設計者/所在地_市区郡")) + _
            ModTools.NothingToEmpty(ds.Field("設計者/所在地_区町村")) + _
            ModTools.NothingToEmpty(ds.Field("設計者/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_都道府県")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_市区郡")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_区町村")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_都道府県")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_市区郡")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_区町村")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_都道府県")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_市区郡")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_区町村")) + _
            ModTools.NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_番地"))

        Me.TextBox_工事施工者_所在地.Text = ModTools.NothingToEmpty(ds.Field("工事施工者/所在地_都道府県")) + _
            ModTools.NothingToEmpty(ds.Field("工事施工者/所在地_市区郡")) + _
            ModTools.NothingToEmpty(ds.Field("工事施工者/所在地_区町村")) + _
            ModTools.NothingToEmpty(ds.Field("工事施工者/所在地_番地"))
        Me.TextBox_設置する建築物_所在地.Text = ModTools.NothingToEmpty(ds.Field("設置する建築物/所在地_都道府県")) + _
            ModTools.NothingToEmpty(ds.Field("設置する建築物/所在地_市区郡")) + _
            ModTools.NothingToEmpty(ds.Field("設置する建築物/所在地_区町村")) + _
            ModTools.NothingToEmpty(ds.Field("設置する建築物/所在地_番地"))
        ' A newline always separates the equipment summary from the certification number, so a
        ' blank number still leaves a trailing line break.
        Me.TextBox_建築設備の概要.Text = ModTools.NothingToEmpty(ds.Field("建築設備の概要/建築設備の概要")) + Environment.NewLine + _
                                    ModTools.NothingToEmpty(ds.Field("建築設備の概要/認証番号"))

        ' The remarks box combines plain remarks with an optional change summary. For example,
        ' remarks "A" and change "B" give "A", a blank line, "【計画変更の概要】", then "B". With no change
        ' text the box shows only "A". With no remarks it starts at the heading.
        Dim bikou As String = ModTools.NothingToEmpty(ds.Field("備考/備考"))
        Dim bikou_henkou As String = ModTools.NothingToEmpty(ds.Field("備考/変更概要"))
        If String.IsNullOrEmpty(bikou_henkou) = False Then
            bikou_henkou = "【計画変更の概要】" + Environment.NewLine + bikou_henkou

            ' The blank-line separator is added only when both parts have text, so the box never
            ' starts or ends with stray blank lines.
            If String.IsNullOrEmpty(bikou) = False Then
                bikou = bikou + Environment.NewLine + Environment.NewLine
            End If
        End If
        Me.TextBox_備考.Text = bikou + bikou_henkou

        ' The raw field value goes to ConvertJapanCalendar without the NothingToEmpty step used
        ' for text fields.
        Me.TextBox_工事着手予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("工事着手予定年月日"))
        Me.TextBox_工事完了予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("工事完了予定年月日"))

        ' The flag "1" fills up to two process rows. The flag "0" writes "なし" into the first
        ' process box. Any other value, including a missing one, leaves all these boxes as they
        ' were.
        If ModTools.NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック")) = "1" Then

            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = ModTools.NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = ModTools.NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日"))

            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = ModTools.NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = ModTools.NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日"))

        ElseIf ModTools.NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック")) = "0" Then
            ' Right alignment is set only on this branch, and nothing in this method sets it back.
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Right
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If

        ' Widths passed to NewWordWrap depend on the box type: 100 for names and addresses, 93 for
        ' design-document lists, and 80 for specific-process names.
        Me.TextBox_設置者_氏名.Text = ModTools.NewWordWrap(Me.TextBox_設置者_氏名.Text, 100)
        Me.TextBox_設置者_フリガナ.Text = ModTools.NewWordWrap(Me.TextBox_設置者_フリガナ.Text, 100)
        Me.TextBox_設置者_住所.Text = ModTools.NewWordWrap(Me.TextBox_設置者_住所.Text, 100)
        Me.TextBox_代理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_代理者_所在地.Text, 100)
        Me.TextBox_設計者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_設計者_所在地.Text, 100)
        ' The design-document boxes are not filled in this method, so they are wrapped from the
        ' text they already hold.
        Me.TextBox_設計者_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_設計者_作成又は確認した設計図書.Text, 93)
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_1_所在地.Text, 100)
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 93)
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_2_所在地.Text, 100)
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 93)
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_3_所在地.Text, 100)
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 93)
        Me.TextBox_工事施工者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事施工者_所在地.Text, 100)
        Me.TextBox_設置する建築物_所在地.Text = ModTools.NewWordWrap(Me.TextBox_設置する建築物_所在地.Text, 100)
        ' This also rewraps the "なし" text written on the flag "0" branch.
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = ModTools.NewWordWrap(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = ModTools.NewWordWrap(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text, 80)
    End Sub

End Class
End Namespace
