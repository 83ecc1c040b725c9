' Fills the report's detail section from an XML data source: each Format event reads the current
' record's date, law, clause, permit number and remarks, and writes them as three lines into one
' text box.
Imports GrapeCity.ActiveReports

Namespace Reports
Public Class 確認申請書_建築物_別紙_許可_認定等

    '**********************************************************************
    '処 理 名：Detail_Format
    '関 数 名：Detail_Format
    '引    数：sender　：　(入力)レポートオブジェクト 
    '　　　　：e　　　：　(入力)イベントパラメータ 
    '戻 り 値：なし
    '処理説明：
    '**********************************************************************
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Dim XMLDataSource1 As GrapeCity.ActiveReports.Data.XMLDataSource
        Dim value As String
        ' The cast assumes the report's DataSource is an XMLDataSource; any other type throws an
        ' InvalidCastException.
        XMLDataSource1 = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)


        ' LayoutAction is set to MoveLayout only while layoutActionCount is below 4.
        If Me.layoutActionCount < 4 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.MoveLayout
            Me.layoutActionCount += 1
        End If

        value = ModTools.NothingToEmpty(XMLDataSource1.Field("日付", False))
        ' The date is converted with ConvertJapanCalendar only when non-empty, so a missing date
        ' leaves its slot blank.
        If Not String.IsNullOrEmpty(value) Then
            value = ModTools.ConvertJapanCalendar(value)
        End If

        '法令・その条項
        Me.TextBox_許可_認定等_許可_認定等_1.Text = ModTools.RemoveNewLine(XMLDataSource1.Field("法令", False)) & "　　" & ModTools.RemoveNewLine(XMLDataSource1.Field("その条項", False)) & System.Environment.NewLine & _
                                                   ModTools.RemoveNewLine(XMLDataSource1.Field("許可番号", False)) & "　　" & value & System.Environment.NewLine & _
                                                   ModTools.RemoveNewLine(XMLDataSource1.Field("備考内容", False))


    End Sub

End Class
End Namespace
