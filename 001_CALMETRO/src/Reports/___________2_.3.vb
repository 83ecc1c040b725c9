' Fills the text boxes on the second page of an elevator building-confirmation application report
' from an XML data source, in the Detail section's Format event. The method first strips spaces
' from postal code and phone fields. It then builds names and addresses by joining XML fields,
' picks a rated-speed format, assembles a multi-line remarks block and writes dates through
' ConvertJapanCalendar. Word wrapping runs last, so it acts on the finished text, including boxes
' this method never assigns.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' 各フィールドに値をセットします。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' The report's DataSource must be an XMLDataSource, or this cast throws
        ' InvalidCastException before any field is filled. Every lookup below goes through
        ' ds.Field with an XPath-like path, wrapped by NothingToEmpty so missing nodes join as
        ' empty text.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        '郵便番号、電話番号は連結前にスペースを取り除く必要がある
        Call SpaceTrim(TextBox_設置者_郵便番号)
        Call SpaceTrim(TextBox_設置者_電話番号)
        Call SpaceTrim(TextBox_代理者_郵便番号)
        Call SpaceTrim(TextBox_代理者_電話番号)
        Call SpaceTrim(TextBox_設計者_郵便番号)
        Call SpaceTrim(TextBox_設計者_電話番号)
        Call SpaceTrim(TextBox_その他の設計者_設計者_1_郵便番号)
        Call SpaceTrim(TextBox_その他の設計者_設計者_1_電話番号)
        Call SpaceTrim(TextBox_その他の設計者_設計者_2_郵便番号)
        Call SpaceTrim(TextBox_その他の設計者_設計者_2_電話番号)
        Call SpaceTrim(TextBox_その他の設計者_設計者_3_郵便番号)
        Call SpaceTrim(TextBox_その他の設計者_設計者_3_電話番号)
        Call SpaceTrim(TextBox_工事施工者_郵便番号)
        Call SpaceTrim(TextBox_工事施工者_電話番号)

        '設置者
        TextBox_設置者_フリガナ.Text = NothingToEmpty(ds.Field("設置者/会社名のフリガナ", False)) + _
                                       "  " + _
                                       NothingToEmpty(ds.Field("設置者/氏名のフリガナ", False))

        ' Company and personal name are joined by two half-width spaces even when either part is
        ' empty, so a record with neither still yields a two-space string.
        TextBox_設置者_氏名.Text = NothingToEmpty(ds.Field("設置者/会社名", False)) + _
                                   "  " + _
                                   NothingToEmpty(ds.Field("設置者/氏名", False))
        ' Only the installer's prefecture passes through OverseasToEmpty; the other parties'
        ' addresses join all four parts unchanged.
        TextBox_設置者_住所.Text = OverseasToEmpty(NothingToEmpty(ds.Field("設置者/住所_都道府県", False))) + _
                                   NothingToEmpty(ds.Field("設置者/住所_市区郡", False)) + _
                                   NothingToEmpty(ds.Field("設置者/住所_区町村", False)) + _
                                   NothingToEmpty(ds.Field("設置者/住所_番地", False))
        '代理者
        TextBox_代理者_所在地.Text = NothingToEmpty(ds.Field("代理者/所在地_都道府県", False)) + _
                                     NothingToEmpty(ds.Field("代理者/所在地_市区郡", False)) + _
                                     NothingToEmpty(ds.Field("代理者/所在地_区町村", False)) + _
                                     NothingToEmpty(ds.Field("代理者/所在地_番地", False))

        '設計者
        TextBox_設計者_所在地.Text = NothingToEmpty(ds.Field("設計者/所在地_都道府県", False)) + _
                                     NothingToEmpty(ds.Field("設計者/所在地_市区郡", False)) + _
                                     NothingToEmpty(ds.Field("設計者/所在地_区町村", False)) + _
                                     NothingToEmpty(ds.Field("設計者/所在地_番地", False))

        'その他の設計者
        TextBox_その他の設計者_設計者_1_所在地.Text = _
            NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_都道府県", False)) + _
            NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_市区郡", False)) + _
            NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_区町村", False)) + _
            NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_番地", False))

        ' Same four-part join as designer 1, with the XPath index changed to [2]; designer 3 below
        ' uses [3].
        TextBox_その他の設計者_設計者_2_所在地.Text = _
           NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_都道府県", False)) + _
           NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_市区郡", False)) + _
           NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_区町村", False)) + _
           NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_番地", False))

        TextBox_その他の設計者_設計者_3_所在地.Text = _
           NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_都道府県", False)) + _
           NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_市区郡", False)) + _
           NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_区町村", False)) + _
           NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_番地", False))

        '工事施工者
        TextBox_工事施工者_所在地.Text = NothingToEmpty(ds.Field("工事施工者/所在地_都道府県", False)) + _
                                         NothingToEmpty(ds.Field("工事施工者/所在地_市区郡", False)) + _
                                         NothingToEmpty(ds.Field("工事施工者/所在地_区町村", False)) + _
                                         NothingToEmpty(ds.Field("工事施工者/所在地_番地", False))

        '設置する建築物または工作物
        TextBox_設置する建築物または工作物_所在地.Text = NothingToEmpty(ds.Field("設置する建築物または工作物/所在地_都道府県", False)) + _
                                                         NothingToEmpty(ds.Field("設置する建築物または工作物/所在地_市区郡", False)) + _
                                                         NothingToEmpty(ds.Field("設置する建築物または工作物/所在地_区町村", False)) + _
                                                         NothingToEmpty(ds.Field("設置する建築物または工作物/所在地_番地", False))

        'その他必要な事項・認証番号
        TextBox_昇降機の概要_その他必要な事項_認証番号.Text = NothingToEmpty(ds.Field("昇降機の概要/その他必要な事項", False)) + Environment.NewLine + NothingToEmpty(ds.Field("昇降機の概要/認証番号", False))

        '定格速度
        Dim 定格速度_UP As String = NothingToEmpty(ds.Field("昇降機の概要/定格速度_UP", False))
        ' The rated speed is chosen in this order: UP alone, UP with DN, otherwise the free-text
        ' entry. If all three are empty, the box keeps whatever text it already had.
        Dim 定格速度_DN As String = NothingToEmpty(ds.Field("昇降機の概要/定格速度_DN", False))
        Dim 定格速度_自由記載 As String = NothingToEmpty(ds.Field("昇降機の概要/定格速度_自由記載", False))

        If Not String.IsNullOrEmpty(定格速度_UP) Then
            If String.IsNullOrEmpty(定格速度_DN) Then
                ' Convert.ToDecimal throws on non-numeric input, so UP and DN must hold numbers.
                ' For example, UP "1234.5" with no DN gives "1,234.5  m/min".
                TextBox_昇降機の概要_定格速度.Text = String.Format("{0:#,0.##}  m/min", Convert.ToDecimal(定格速度_UP))
            Else
                ' For example, UP "60" and DN "45.50" give "UP 60m/min、DN 45.5m/min", because the
                ' ## digits drop trailing zeros.
                TextBox_昇降機の概要_定格速度.Text = String.Format("UP {0:#,0.##}m/min、DN {1:#,0.##}m/min", Convert.ToDecimal(定格速度_UP), Convert.ToDecimal(定格速度_DN))
            End If
        Else
            If Not String.IsNullOrEmpty(定格速度_自由記載) Then
                TextBox_昇降機の概要_定格速度.Text = 定格速度_自由記載
            End If
        End If

        '備考
        Dim s_確認済証番号 As String = NothingToEmpty(ds.Field("備考/確認済証番号", False))
        ' Each remarks item below is appended to biko only when non-empty, in a fixed order:
        ' number, issue date, issuer, free remarks, then the change summary. Each item ends with a
        ' newline.
        Dim s_確認済証交付年月日 As String = NothingToEmpty(ds.Field("備考/確認済証交付年月日", False))
        Dim s_確認済証交付者 As String = NothingToEmpty(ds.Field("備考/確認済証交付者", False))
        Dim s_備考 As String = NothingToEmpty(ds.Field("備考/備考", False))
        Dim s_計画変更の概要 As String = NothingToEmpty(ds.Field("備考/変更概要", False))

        ' biko starts empty so the blank separator before the change summary is added only when
        ' something precedes it.
        Dim biko As String = String.Empty

        '確認済証番号
        If Not String.IsNullOrEmpty(s_確認済証番号) Then
            ' The stored inspection-body value is compared with the enum's decimal string from
            ' ToString("D"), so the XML must hold the numeric code rather than the member name.
            If NothingToEmpty(ds.Field("備考/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
                '検査機関：当機関の場合 先頭に機関毎に決められた接頭語を付与する
                Dim db As New Entity.検査機関
                ' The prefix is read from a newly created Entity.検査機関, and the number is wrapped
                ' in 第 … 号 with separating spaces. Other bodies' numbers are printed as stored.
                s_確認済証番号 = "第" + ChrW(&H3000) + db.確認済証接頭語 + s_確認済証番号 + ChrW(&H3000) + "号"
            End If
            biko += "【確認済証番号】　　　　" + s_確認済証番号 + Environment.NewLine
        End If
        '確認済証交付年月日
        If Not String.IsNullOrEmpty(s_確認済証交付年月日) Then
            ' The issue date is converted by ConvertJapanCalendar before it is appended to the
            ' label.
            biko += "【確認済証交付年月日】　" + ConvertJapanCalendar(s_確認済証交付年月日) + Environment.NewLine
        End If
        '確認済証交付者
        If Not String.IsNullOrEmpty(s_確認済証交付者) Then
            biko += "【確認済証交付者】　　　" + s_確認済証交付者 + Environment.NewLine
        End If
        If Not String.IsNullOrEmpty(s_備考) Then
            ' Free remarks carry no label and are appended as entered.
            biko += s_備考 + Environment.NewLine
        End If
        If Not String.IsNullOrEmpty(s_計画変更の概要) Then
            ' The change summary gets its own heading line. If biko already has items, an extra
            ' newline leaves a blank line between them. For example, a number plus a summary gives
            ' the number line, an empty line, the heading and then the summary text.
            s_計画変更の概要 = "【計画変更の概要】" + Environment.NewLine + s_計画変更の概要
            If Not String.IsNullOrEmpty(biko) Then
                biko += Environment.NewLine
            End If
            biko += s_計画変更の概要
        End If
        TextBox_備考.Text = biko

        '工事着手予定年月日
        TextBox_工事着手予定年月日.Text = ConvertJapanCalendar(ds.Field("工事着手予定年月日", False))
        '工事完了予定年月日
        TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(ds.Field("工事完了予定年月日", False))

        '特定工程工事終了予定年月日
        If NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック", False)) = "1" Then
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日", False))

            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日", False))
        ElseIf NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック", False)) = "0" Then
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = TextAlignment.Center
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If

        '項目内で改行させるため、文字列を分割する。
        TextBox_設置者_氏名.Text = NewWordWrap(TextBox_設置者_氏名.Text, 100)
        TextBox_設置者_フリガナ.Text = NewWordWrap(TextBox_設置者_フリガナ.Text, 100)
        TextBox_設置者_住所.Text = NewWordWrap(TextBox_設置者_住所.Text, 100)
        TextBox_代理者_所在地.Text = NewWordWrap(TextBox_代理者_所在地.Text, 100)
        TextBox_設計者_所在地.Text = NewWordWrap(TextBox_設計者_所在地.Text, 100)
        ' The design-document boxes are wrapped but never assigned here, so this works on whatever
        ' text the report already bound to them.
        TextBox_設計者_作成又は確認した設計図書.Text = NewWordWrap(TextBox_設計者_作成又は確認した設計図書.Text, 91)
        TextBox_その他の設計者_設計者_1_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_所在地.Text, 100)
        TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 91)
        TextBox_その他の設計者_設計者_2_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_所在地.Text, 100)
        TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 91)
        TextBox_その他の設計者_設計者_3_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_所在地.Text, 100)
        TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 91)
        TextBox_工事施工者_所在地.Text = NewWordWrap(TextBox_工事施工者_所在地.Text, 100)
        TextBox_設置する建築物または工作物_所在地.Text = NewWordWrap(TextBox_設置する建築物または工作物_所在地.Text, 100)
        ' The note and certification number are joined by Environment.NewLine before wrapping, so
        ' the wrap width applies to already split text.
        TextBox_昇降機の概要_その他必要な事項_認証番号.Text = NewWordWrap(TextBox_昇降機の概要_その他必要な事項_認証番号.Text, 100)
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Text, 80)

    End Sub

End Class
End Namespace
