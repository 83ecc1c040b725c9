' Edits the housing-summary data on the third face of a building-construction notice and hands a
' report builder to a preview handler. The constructor gives the input form the second face's
' per-building contents and loads the third-face values into it. Leaving the tab or clicking
' preview writes the form's values back into the shared entity. Preview stops on empty data;
' otherwise it passes GetReport to Event_Preview, which later calls it with an XML file path.
Imports CALMETRO.Util
Imports CALMETRO.Entity


Public Class 申請書作成画面_建築工事届_第三面

    Inherits MasterControl
    ''' <summary>申請書_確認申請書_建築物</summary>
    Public Property 申請書_確認申請書_建築物 As 申請書_確認申請書_建築物
    'コンストラクタ ==========================================================
    Public Sub New()
        ' Without an entity, a new one is created.
        Me.New(New 申請書_確認申請書_建築物())
    End Sub
    Public Sub New(ByVal entity As 申請書_確認申請書_建築物)
        ' この呼び出しは、Windows フォーム デザイナで必要です。

        InitializeComponent()

        申請書_確認申請書_建築物 = entity

        入力フォーム_住宅部分の概要.一の建築物ごとの内容リスト = 申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容
        入力フォーム_住宅部分の概要.SetValues(申請書_確認申請書_建築物.建築工事届.第三面)
    End Sub

    ''' <summary>プレビューイベント</summary>
    Public Event_Preview As Action(Of Func(Of [String], GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)

    ''' <summary>
    ''' Saving on leave keeps the entity current even when preview is never clicked.
    ''' </summary>
    Private Sub TabPage_第三面_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TabPage_第三面.Leave
        Try
            申請書_確認申請書_建築物.建築工事届.第三面 = 入力フォーム_住宅部分の概要.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            申請書_確認申請書_建築物.建築工事届.第三面 = 入力フォーム_住宅部分の概要.GetValues()

            ' An empty third-face collection ends the preview with an information message.
            If 申請書_確認申請書_建築物.建築工事届.第三面.Any = False Then
                System.Windows.Forms.MessageBox.Show("住宅部分の概要に入力がされていません。",
                                                     "プレビュー",
                                                     Windows.Forms.MessageBoxButtons.OK,
                                                     Windows.Forms.MessageBoxIcon.Information)
                Exit Sub
            End If

            ' With no delegate assigned, nothing is previewed.
            If Me.Event_Preview IsNot Nothing Then
                Me.Event_Preview(AddressOf GetReport, GlobalConst.申請書出力種別.建築工事届)
            End If
        Catch ex As System.Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        '指定したレポートからSectionDocumentを生成
        Dim renderDocument As New GrapeCity.ActiveReports.Document.SectionDocument
        Dim report As New CALMETRO.Reports.建築工事届_第3面


        ' Each housing-summary node under the third face becomes a record of the report.
        Dim ds As New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//建築工事届/第三面/住宅部分の概要")
        report.DataSource = ds

        report.Run()

        ' The run report's pages are added to a new SectionDocument, which is returned.
        renderDocument.Pages.AddRange(report.Document.Pages)
        Return renderDocument
    End Function

    Private Sub 入力フォーム_住宅部分の概要_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入力フォーム_住宅部分の概要.Load

    End Sub

End Class
