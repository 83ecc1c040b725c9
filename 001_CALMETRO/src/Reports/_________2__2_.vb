' Declares the controls of one page of a section report as fields of a partial ActiveReports
' class. Captions are Label controls. Value slots are TextBox controls whose names give a form
' section, then an item. Two Line controls and a PageBreak complete the set. Every field is
' WithEvents, so a method in the class can attach to a control's events through a Handles clause.
Namespace Reports
Partial Public Class 確認申請書_工作物2_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The numbered Label fields carry no section or item in their names, so the only way to tell
    ''' them apart is by their number.
    ''' </summary>
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The TextBox names are compared character for character, Japanese included, so code that
    ''' refers to a control must spell its name exactly as declared here.
    ''' </summary>
    Private WithEvents TextBox_工作物の概要_用途区分コード As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工作物の概要_高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The construction kinds 新築, 増築, 改築 and その他 are four separate text boxes, one slot each on the
    ''' page, rather than one box that holds a chosen value.
    ''' </summary>
    Private WithEvents TextBox_工作物の概要_工事種別_新築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の概要_工事種別_増築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工作物の概要_工事種別_改築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工作物の概要_工事種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This name repeats the 工事種別 segment, and it is a different control from 工作物の概要_工事種別_その他
    ''' above, so any code that refers to either one must keep the two names apart.
    ''' </summary>
    Private WithEvents TextBox_工作物の概要_工事種別_工事種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工作物の概要_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事着手予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事完了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' In a SectionReport, a PageBreak control starts a new page at its position within its
    ''' section, so controls laid out below it print on the next page.
    ''' </summary>
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    ''' <summary>
    ''' Line13 and Line14 are drawn rules; they hold no text.
    ''' </summary>
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_許可等_許可等_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 申請部分, 申請以外の部分 and 合計 boxes are three independent controls, and nothing shown here adds
    ''' the first two into the third, so the total shows only what is assigned to it.
    ''' </summary>
    Private WithEvents TextBox_工作物の概要_築造面積_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の概要_築造面積_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の概要_築造面積_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 工作物の数 boxes repeat the same three-way split as the 築造面積 boxes above, and again no sum is
    ''' computed between them.
    ''' </summary>
    Private WithEvents TextBox_工作物の概要_工作物の数_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の概要_工作物の数_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の概要_工作物の数_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 特定工程 entries come as exactly two numbered rows, 1 and 2, and each row has three boxes:
    ''' 回数, 予定年月日 and 特定工程. A third row would need three more fields placed the same way.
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
    ''' <summary>
    ''' The 設計者 boxes split 資格 and 建築士事務所名 each into a 建設業許可 box and a 登録番号 box, while 資格_種別 and 氏名
    ''' stand alone, so each value goes to its own control.
    ''' </summary>
    Private WithEvents TextBox_設計者_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label46 is the last control declared in this part of the class.
    ''' </summary>
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
