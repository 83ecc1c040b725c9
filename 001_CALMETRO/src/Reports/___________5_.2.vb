' Lays out one page of a building confirmation application from an XML data source. At report
' start it searches every 用途別床面積 node for a non-empty value in the rows numbered 7 to 10. If none
' is found, it hides those four rows, moves the sections below them up, and sets the detail
' section to a fixed height. For each record, Detail_Format then updates buildingNumber, marks the
' specific-ceiling check boxes, joins the two remark fields and rewraps the ten use-name boxes.
' The layout change runs once, before any record is formatted.
Imports GrapeCity.ActiveReports
Imports CALMETRO.Reports
Namespace Reports
Partial Public Class 確認申請書_建築物_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label_用途別床面積_括弧9_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧7_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧10_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧8_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub 確認申請書_建築物_第5面_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart


        ' The cast requires DataSource to be an XMLDataSource. The search covers the whole XML
        ' document, not only the current record.
        Dim xml As System.Xml.XmlDocument = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource).Document

        ' The flag becomes True as soon as any node has any tag from tagList with non-empty text.
        ' Once True, it never returns to False.
        Dim findNode As Boolean = False
        Const SEARCH_NODE_NAME = "DataSource/建築物の階別概要/用途別床面積"
        Dim tagList As String() = {
            "用途の区分7",
            "用途の区分8",
            "用途の区分9",
            "用途の区分10",
            "具体的な用途の名称7",
            "具体的な用途の名称8",
            "具体的な用途の名称9",
            "具体的な用途の名称10",
            "床面積7",
            "床面積8",
            "床面積9",
            "床面積10"
        }
        For Each xmlNodeList As System.Xml.XmlNode In xml.SelectNodes(SEARCH_NODE_NAME)
            For Each nodeTag As String In tagList
                Dim xmlNode As System.Xml.XmlNode = xmlNodeList.SelectSingleNode(nodeTag)
                If xmlNode IsNot Nothing AndAlso (Not String.IsNullOrEmpty(xmlNode.InnerText)) Then
                    findNode = True
                    ' Exit For leaves only the tag loop, so the outer loop goes on to the next
                    ' node with the flag already set.
                    Exit For
                End If
            Next nodeTag
        Next xmlNodeList

        ' Rows 7 to 10 are hidden together, all or none. Even one filled value in any of them
        ' keeps all four rows shown.
        If findNode = False Then
            Label_用途別床面積_括弧7_1.Visible = False
            Label_用途別床面積_括弧7_2.Visible = False
            Label_用途別床面積_括弧7_3.Visible = False
            Label_用途別床面積_括弧7_4.Visible = False
            Label_用途別床面積_括弧7_5.Visible = False
            Label_用途別床面積_括弧7_6.Visible = False
            TextBox_用途別床面積_用途の区分7.Visible = False
            TextBox_用途別床面積_具体的な用途の名称7.Visible = False
            TextBox_用途別床面積_床面積7.Visible = False

            Label_用途別床面積_括弧8_1.Visible = False
            Label_用途別床面積_括弧8_2.Visible = False
            Label_用途別床面積_括弧8_3.Visible = False
            Label_用途別床面積_括弧8_4.Visible = False
            Label_用途別床面積_括弧8_5.Visible = False
            Label_用途別床面積_括弧8_6.Visible = False
            TextBox_用途別床面積_用途の区分8.Visible = False
            TextBox_用途別床面積_具体的な用途の名称8.Visible = False
            TextBox_用途別床面積_床面積8.Visible = False

            Label_用途別床面積_括弧9_1.Visible = False
            Label_用途別床面積_括弧9_2.Visible = False
            Label_用途別床面積_括弧9_3.Visible = False
            Label_用途別床面積_括弧9_4.Visible = False
            Label_用途別床面積_括弧9_5.Visible = False
            Label_用途別床面積_括弧9_6.Visible = False
            TextBox_用途別床面積_用途の区分9.Visible = False
            TextBox_用途別床面積_具体的な用途の名称9.Visible = False
            TextBox_用途別床面積_床面積9.Visible = False

            Label_用途別床面積_括弧10_1.Visible = False
            Label_用途別床面積_括弧10_2.Visible = False
            Label_用途別床面積_括弧10_3.Visible = False
            Label_用途別床面積_括弧10_4.Visible = False
            Label_用途別床面積_括弧10_5.Visible = False
            Label_用途別床面積_括弧10_6.Visible = False
            TextBox_用途別床面積_用途の区分10.Visible = False
            TextBox_用途別床面積_具体的な用途の名称10.Visible = False
            TextBox_用途別床面積_床面積10.Visible = False

            ' Each control below the hidden rows is moved up by this amount. For example, a Y of
            ' 6.00 becomes 5.07. X is kept, so only vertical spacing changes.
            Const MoveUpSize As Single = 0.93F
            Line_用途別床面積.Location = New PointF(Line_用途別床面積.Location.X, Line_用途別床面積.Location.Y - MoveUpSize)
            Label_その他必要な事項.Location = New PointF(Label_その他必要な事項.Location.X, Label_その他必要な事項.Location.Y - MoveUpSize)
            TextBox_その他必要な事項.Location = New PointF(TextBox_その他必要な事項.Location.X, TextBox_その他必要な事項.Location.Y - MoveUpSize)
            Line_その他必要な事項.Location = New PointF(Line_その他必要な事項.Location.X, Line_その他必要な事項.Location.Y - MoveUpSize)
            Label_備考.Location = New PointF(Label_備考.Location.X, Label_備考.Location.Y - MoveUpSize)
            TextBox_備考.Location = New PointF(TextBox_備考.Location.X, TextBox_備考.Location.Y - MoveUpSize)
            Line_備考.Location = New PointF(Line_備考.Location.X, Line_備考.Location.Y - MoveUpSize)

            ' The height is set to a fixed value rather than reduced by MoveUpSize.
            Detail.Height = 5.37F
        End If

    End Sub

    ''' <summary>
    ''' Runs for each record of the detail section, after the layout has been settled in
    ''' ReportStart.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim ds = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ' buildingNumber follows the 棟番号 of the current record. It is written only when the value
        ' differs.
        If CommonTools.ValInt(NothingToEmpty(ds.Field("棟番号", False))) <> buildingNumber Then
            buildingNumber = CommonTools.ValInt(NothingToEmpty(ds.Field("棟番号", False)))
        End If

        ' Both boxes are reset to empty on every record. This stops a mark from an earlier record
        ' carrying over to the next one.
        TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Text = "□"
        TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Text = "□"
        ' "1" fills the 有 box and "0" fills the 無 box. Any other value, including an empty one,
        ' leaves both boxes empty.
        Select Case NothingToEmpty(ds.Field("建築基準法施行令第39条第3項に規定する特定天井", False))
            Case "1"
                TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Text = "■"
            Case "0"
                TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Text = "■"
        End Select


        ' The newline is always added, so the second line begins on its own line even when 備考/備考
        ' is empty.
        TextBox_備考.Text = NothingToEmpty(ds.Field("備考/備考", False)) & System.Environment.NewLine & NothingToEmpty(ds.Field("備考/変更概要", False))

        ' Each box's current text is passed to NewWordWrap with a width of 84. Rows 7 to 10 below
        ' are wrapped the same way even when ReportStart has hidden them.
        TextBox_用途別床面積_具体的な用途の名称1.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称1.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称2.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称2.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称3.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称3.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称4.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称4.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称5.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称5.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称6.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称6.Text, 84)

        TextBox_用途別床面積_具体的な用途の名称7.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称7.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称8.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称8.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称9.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称9.Text, 84)
        TextBox_用途別床面積_具体的な用途の名称10.Text = NewWordWrap(TextBox_用途別床面積_具体的な用途の名称10.Text, 84)

    End Sub

End Class
End Namespace
