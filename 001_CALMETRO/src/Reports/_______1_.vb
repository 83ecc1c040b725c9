' Fills the first page of a building works notification report each time the detail section is
' formatted, reading most values from the report's XMLDataSource by slash-separated field paths. A
' new 検査機関 instance supplies the form title and the certificate prefix. Postal codes and phone
' numbers go through ModTools.SpaceTrim, and names and address parts are joined before
' ModTools.NewWordWrap rewraps them at the end.
Imports CALMETRO.Entity

Namespace Reports
Public Class 建築工事届_第1面

#Region " Detail Events "



    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim X検査機関 As 検査機関 = New 検査機関
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Text = X検査機関.確認申請書_建築物_建築工事届様式
        Dim db As GrapeCity.ActiveReports.Data.XMLDataSource
        ' Assigning Me.DataSource here requires the report's data source to be an XMLDataSource.
        db = Me.DataSource


        ModTools.SpaceTrim(TextBox_建築主_郵便番号)
        ModTools.SpaceTrim(TextBox_建築主_電話番号)

        ModTools.SpaceTrim(TextBox_工事施工者_設計者又は代理者_郵便番号)
        ModTools.SpaceTrim(TextBox_工事施工者_設計者又は代理者_電話番号)
        ModTools.SpaceTrim(TextBox_工事監理者_郵便番号)
        ModTools.SpaceTrim(TextBox_工事監理者_電話番号)
        ModTools.SpaceTrim(TextBox_除却工事施工者_郵便番号)
        ModTools.SpaceTrim(TextBox_除却工事施工者_電話番号)

        ' Only a non-empty addressee gets the honorific, so a blank addressee never prints " 様" on
        ' its own.
        If Not String.IsNullOrEmpty(Me.TextBox_宛先_氏名.Text) Then
            Me.TextBox_宛先_氏名.Text += " 様"
        End If

        If ModTools.NothingToEmpty(db.Field("建築主/会社名", False)) <> String.Empty Then
            Me.TextBox_建築主_氏名.Text = ModTools.NothingToEmpty(db.Field("建築主/会社名", False)) & "　"
        End If

        If ModTools.NothingToEmpty(db.Field("建築主/氏名", False)) <> String.Empty Then
            Me.TextBox_建築主_氏名.Text &= ModTools.NothingToEmpty(db.Field("建築主/氏名", False))
        End If

        '住所
        Me.TextBox_建築主_住所.Text = (ModTools.OverseasToEmpty(ModTools.NothingToEmpty(db.Field("建築主/所在地_都道府県", False))) & _
             (ModTools.NothingToEmpty(db.Field("建築主/所在地_市区郡", False))) & _
             (ModTools.NothingToEmpty(db.Field("建築主/所在地_区町村", False))) & _
             (ModTools.NothingToEmpty(db.Field("建築主/所在地_番地", False))))

        ' Unlike the owner's address, the prefecture here skips ModTools.OverseasToEmpty, and the
        ' parts are joined with no separator.
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Text = (ModTools.NothingToEmpty(db.Field("工事施工者_設計者又は代理者/所在地_都道府県", False))) + _
            (ModTools.NothingToEmpty(db.Field("工事施工者_設計者又は代理者/所在地_市区郡", False))) + _
            (ModTools.NothingToEmpty(db.Field("工事施工者_設計者又は代理者/所在地_区町村", False))) + _
            (ModTools.NothingToEmpty(db.Field("工事施工者_設計者又は代理者/所在地_番地", False)))

        Me.TextBox_工事監理者_所在地.Text = (ModTools.NothingToEmpty(db.Field("工事監理者/所在地_都道府県", False))) + _
            (ModTools.NothingToEmpty(db.Field("工事監理者/所在地_市区郡", False))) + _
            (ModTools.NothingToEmpty(db.Field("工事監理者/所在地_区町村", False))) + _
            (ModTools.NothingToEmpty(db.Field("工事監理者/所在地_番地", False)))

        Me.TextBox_除却工事施工者_所在地.Text = (ModTools.NothingToEmpty(db.Field("除却工事施工者/所在地_都道府県", False))) + _
           (ModTools.NothingToEmpty(db.Field("除却工事施工者/所在地_市区郡", False))) + _
           (ModTools.NothingToEmpty(db.Field("除却工事施工者/所在地_区町村", False))) + _
           (ModTools.NothingToEmpty(db.Field("除却工事施工者/所在地_番地", False)))

        Me.TextBox_日付.Text = ModTools.ConvertJapanCalendar(db.Field("日付", False))

        Me.Label_建築確認_確認済証番号接頭語.Text &= " " & X検査機関.確認済証接頭語

        ' Wrapping runs last so that it acts on the joined strings, with width 88 for the owner's
        ' name and 90 for each address.
        Me.TextBox_建築主_氏名.Text = ModTools.NewWordWrap(Me.TextBox_建築主_氏名.Text, 88)
        Me.TextBox_建築主_住所.Text = ModTools.NewWordWrap(Me.TextBox_建築主_住所.Text, 90)
        Me.TextBox_工事監理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事監理者_所在地.Text, 90)
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事施工者_設計者又は代理者_所在地.Text, 90)
        Me.TextBox_除却工事施工者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_除却工事施工者_所在地.Text, 90)
    End Sub

#End Region

End Class
End Namespace
