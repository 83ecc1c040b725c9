Namespace Reports
Public Class 中間検査申請書_別紙_その他の工事監理者

    ''' <summary>
    ''' Counts the Format passes that have asked for the same record again; nothing here resets it,
    ''' so the repeating happens only on the first three passes of the whole report.
    ''' </summary>
    Private layoutActionCount As Integer = 0
    ''' <summary>
    ''' Cleared on the fourth pass; from the fifth pass on, Line1 is made visible.
    ''' </summary>
    Private line1InvisibleFlag As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ' レイアウト調整のため詳細セクションを複製する
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim xmlDs As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        ' Passes 1–3 set only PrintSection, which does not advance the record, so Format runs
        ' again for it; pass 4 leaves Line1 as it is.
        If layoutActionCount < 3 Then
            ' 同じレコードで詳細セクションを繰り返し出力する
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        ElseIf line1InvisibleFlag Then
            ' １回目だけは非表示にする
            line1InvisibleFlag = False
        Else
            ' それ以降は表示する
            Me.Line1.Visible = True
        End If

        ' 空白のみの内容を除去する
        ModTools.SpaceTrim(Me.TextBox_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_電話番号)

        ' フィールドの値を元に内容を設定する

        ' 所在地
        Me.TextBox_所在地.Text _
            = ModTools.NothingToEmpty(xmlDs.Field("所在地_都道府県", False)) _
            & ModTools.NothingToEmpty(xmlDs.Field("所在地_市区郡", False)) _
            & ModTools.NothingToEmpty(xmlDs.Field("所在地_区町村", False)) _
            & ModTools.NothingToEmpty(xmlDs.Field("所在地_番地", False))
        ' Missing address parts count as empty before the parts are joined, and the result is
        ' wrapped at 99.
        Me.TextBox_所在地.Text = ModTools.NewWordWrap(Me.TextBox_所在地.Text, 99)

        ' 工事と照合した設計図書
        Me.TextBox_工事と照合する設計図書.Text _
            = ModTools.NewWordWrap(Me.TextBox_工事と照合する設計図書.Text, 91)

    End Sub
End Class
End Namespace
