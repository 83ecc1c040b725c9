' Each time the detail section formats, the code reads the removal-reason, structure-type and
' housing-use fields from the report's XML data and passes each value, with its matching text box,
' to ModTools.decisionDyeBlack_square.
Namespace Reports
Partial Public Class 建築工事届_第4面

    ''' <summary>
    ''' The text boxes used in Detail_Format are fields of this class, so they must be set up here
    ''' first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' CType throws if DataSource holds another source type, and a Nothing source fails at the
        ' first ds.Field call.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        '除却要因
        ModTools.decisionDyeBlack_square(ds.Field("除却要因/老朽して危険があるため", False), TextBox_除却要因_老朽して危険があるため_Check)
        ModTools.decisionDyeBlack_square(ds.Field("除却要因/その他", False), TextBox_除却要因_その他_Check)

        '構造種別
        ModTools.decisionDyeBlack_square(ds.Field("構造種別/木造", False), TextBox_構造種別_木造_Check)
        ModTools.decisionDyeBlack_square(ds.Field("構造種別/その他", False), TextBox_構造種別_その他_Check)

        '住宅の利用関係
        ModTools.decisionDyeBlack_square(ds.Field("住宅の利用関係/持家", False), TextBox_住宅の利用関係_持家_Check)
        ModTools.decisionDyeBlack_square(ds.Field("住宅の利用関係/貸家", False), TextBox_住宅の利用関係_貸家_Check)
        ModTools.decisionDyeBlack_square(ds.Field("住宅の利用関係/給与住宅", False), TextBox_住宅の利用関係_給与住宅_Check)

    End Sub

End Class
End Namespace
