' Declares the controls of a GrapeCity ActiveReports SectionReport as fields of a partial class,
' so the rest of the class can reach each label, text box, line and page break by name. The fields
' only hold references. Nothing here creates, sizes or places a control, so each field stays
' Nothing until other code in the class assigns it. Text box names are built from a group prefix,
' an optional entry index such as _1_ or _2_, and an item suffix, which ties related boxes
' together by name alone. Labels and lines have no such pattern and differ only by their number.
Imports GrapeCity.ActiveReports

Namespace Reports
Partial Public Class 確認申請書_昇降機以外の建築設備_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each field is declared WithEvents. Any method of this class with a Handles clause on one of
    ''' them is attached when the field is assigned, and reassigning the field moves that handler to
    ''' the new control.
    ''' </summary>
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事完了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A PageBreak ends the printed page at the point where it sits in its section. Moving it
    ''' changes which of the controls below land on the next page.
    ''' </summary>
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 特定工程工事終了予定年月日 boxes belong together by index. The _1_ boxes for 回数, 予定年月日 and 特定工程 form
    ''' one entry, and the _2_ boxes form another. Renaming or adding an entry means keeping all
    ''' three suffixes in step for that index.
    ''' </summary>
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The 設計者 boxes split both 資格 and 建築士事務所名 into 種別, 建設業許可 and 登録番号. With 氏名, that gives seven
    ''' boxes for the one unindexed designer.
    ''' </summary>
    Private WithEvents TextBox_設計者_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The その他の設計者 boxes reuse the 設計者 suffixes under an added 設計者_n_ segment. Index 1 here can
    ''' only be told apart from index 2 by that segment, so a typo in the index would silently swap
    ''' entries.
    ''' </summary>
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The index-2 boxes repeat the index-1 naming. Their declaration is spread across these lines,
    ''' with the 氏名 and 資格_種別 boxes coming last.
    ''' </summary>
    Private WithEvents TextBox_その他の設計者_設計者_2_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
