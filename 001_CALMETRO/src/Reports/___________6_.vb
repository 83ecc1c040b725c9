' Fills one detail band of the report page from the current XML record each time the band is
' formatted. The constructor's flag, stored once, decides whether the top-left serial number also
' carries the record's own number. Each check item passes its XML field and its matching text box
' to ModTools.decisionDyeBlack_square. The remarks box joins two fields.
Imports GrapeCity.ActiveReports.Document
Namespace Reports
Public Class 確認申請書_建築物_第6面

    'このレポートが複数表示分に対応しているかを示す
    Private _isMultiIndependentPotion As Boolean

    ''' <summary>
    ''' Pass True when the report prints several numbered entries, so serials must tell them apart.
    ''' </summary>
    Public Sub New(ByVal isMultiIndependentPotion As Boolean)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _isMultiIndependentPotion = isMultiIndependentPotion

    End Sub

    ''' <summary>
    ''' 表示時に行うフォーマット処理を定義します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' DirectCast throws if the data source is another type, so the report must be bound to an
        ' XMLDataSource before formatting.
        Dim xmlDS = DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        '左上連番をセット
        If _isMultiIndependentPotion = True Then
            ' For example, 棟番号 "2" and 番号 "3" print as "2-3".
            TextBox_番号.Text = String.Format("{0}-{1}", xmlDS.Field("棟番号", False).ToString, xmlDS.Field("番号", False).ToString)
        Else
            TextBox_番号.Text = xmlDS.Field("棟番号", False).ToString
        End If

        '主要・一部とも空の場合は、両方の"造"を表示
        If String.IsNullOrEmpty(ModTools.NothingToEmpty(xmlDS.Field("建築物の高さ等/構造_主要", False))) AndAlso _
           String.IsNullOrEmpty(ModTools.NothingToEmpty(xmlDS.Field("建築物の高さ等/構造_一部", False))) Then
            ' Both "造" labels are shown only when both structure fields are empty.
            Label_建築物の高さ等_構造_造.Visible = True
            Label_建築物の高さ等_構造_一部_造.Visible = True
        Else
            ' If either structure field has a value, both labels are hidden together.
            Label_建築物の高さ等_構造_造.Visible = False
            Label_建築物の高さ等_構造_一部_造.Visible = False
        End If

        '4.特定構造計算基準又は特定増改築構造計算基準の別
        ModTools.decisionDyeBlack_square(xmlDS.Field("特定構造計算基準又は特定増改築構造計算基準の別/特定構造計算基準", False), TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準)
        ModTools.decisionDyeBlack_square(xmlDS.Field("特定構造計算基準又は特定増改築構造計算基準の別/特定増改築構造計算基準", False), TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準)

        '5.構造計算の区分
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算の区分/建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算", False), TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算の区分/建築基準法施行令第81条第2項第1号イに掲げる構造計算", False), TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算の区分/建築基準法施行令第81条第2項第1号ロに掲げる構造計算", False), TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算の区分/建築基準法施行令第81条第2項第2号イに掲げる構造計算", False), TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算の区分/建築基準法施行令第81条第3項に掲げる構造計算", False), TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算)

        '6.構造計算に用いたプログラム/区分
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算に用いたプログラム/区分/認定を受けたプログラム", False), TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造計算に用いたプログラム/区分/その他のプログラム", False), TextBox_構造計算に用いたプログラム_区分_その他のプログラム)

        '8.備考
        TextBox_備考.Text = ModTools.NothingToEmpty(xmlDS.Field("備考/備考", False)) & Environment.NewLine & ModTools.NothingToEmpty(xmlDS.Field("備考/変更概要", False))
    End Sub

End Class
End Namespace
