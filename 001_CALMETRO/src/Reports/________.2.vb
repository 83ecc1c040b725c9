' Fills the ticked boxes on a building-work notice supplement from XML report data each time the
' Detail section formats. Every checkbox text box is first passed to InitializeSquareBox, then
' decisionDyeBlack_square decides each one, so boxes must be initialized before any decision.
' Usage type is one integer choosing a single box, while multi-use and each structure field decide
' their own box independently.
Namespace Reports
Public Class 建築工事届_別紙

    ''' <summary>
    ''' Counts how many times Detail_Format has set LayoutAction, so that setting stops after three.
    ''' </summary>
    Private layoutActionCount As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        ' Only the first three Format events force PrintSection; from the fourth on, LayoutAction
        ' is left unchanged.
        If layoutActionCount < 3 Then
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        '用途
        ModTools.InitializeSquareBox(TextBox_用途_多用途_Check)
        ModTools.InitializeSquareBox(TextBox_用途_事務所等_Check)
        ModTools.InitializeSquareBox(TextBox_用途_物品販売業_Check)
        ModTools.InitializeSquareBox(TextBox_用途_工場_作業場_Check)
        ModTools.InitializeSquareBox(TextBox_用途_倉庫_Check)
        ModTools.InitializeSquareBox(TextBox_用途_学校_Check)
        ModTools.InitializeSquareBox(TextBox_用途_病院_診療所_Check)
        ModTools.InitializeSquareBox(TextBox_用途_その他_Check)
        ModTools.InitializeSquareBox(TextBox_工事部分の構造_木造_Check)
        ModTools.InitializeSquareBox(TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check)
        ModTools.InitializeSquareBox(TextBox_工事部分の構造_鉄筋コンクリート造_Check)
        ModTools.InitializeSquareBox(TextBox_工事部分の構造_鉄骨造_Check)
        ModTools.InitializeSquareBox(TextBox_工事部分の構造_コンクリートブロック造_Check)
        ModTools.InitializeSquareBox(TextBox_工事部分の構造_その他_Check)
        ModTools.decisionDyeBlack_square(ds.Field("用途/多用途", False), TextBox_用途_多用途_Check)

        ' A missing field goes through NothingToEmpty before ValInt. Values 1 to 6 and 9 each tick
        ' exactly one box; any other result, such as 7, ticks none of these seven boxes.
        Select Case CommonTools.ValInt(ModTools.NothingToEmpty(ds.Field("用途/用途種別", False)))
            Case 1
                ModTools.decisionDyeBlack_square(1, TextBox_用途_事務所等_Check)
            Case 2
                ModTools.decisionDyeBlack_square(1, TextBox_用途_物品販売業_Check)
            Case 3
                ModTools.decisionDyeBlack_square(1, TextBox_用途_工場_作業場_Check)
            Case 4
                ModTools.decisionDyeBlack_square(1, TextBox_用途_倉庫_Check)
            Case 5
                ModTools.decisionDyeBlack_square(1, TextBox_用途_学校_Check)
            Case 6
                ModTools.decisionDyeBlack_square(1, TextBox_用途_病院_診療所_Check)
            Case 9
                ModTools.decisionDyeBlack_square(1, TextBox_用途_その他_Check)
        End Select
        ' Each structure field is passed as read, so more than one structure box can be decided
        ' for the same record.
        ModTools.decisionDyeBlack_square(ds.Field("工事部分の構造/木造", False), TextBox_工事部分の構造_木造_Check)
        ModTools.decisionDyeBlack_square(ds.Field("工事部分の構造/鉄骨鉄筋コンクリート造", False), TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(ds.Field("工事部分の構造/鉄筋コンクリート造", False), TextBox_工事部分の構造_鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(ds.Field("工事部分の構造/鉄骨造", False), TextBox_工事部分の構造_鉄骨造_Check)
        ModTools.decisionDyeBlack_square(ds.Field("工事部分の構造/コンクリートブロック造", False), TextBox_工事部分の構造_コンクリートブロック造_Check)
        ModTools.decisionDyeBlack_square(ds.Field("工事部分の構造/その他", False), TextBox_工事部分の構造_その他_Check)
    End Sub

End Class
End Namespace
