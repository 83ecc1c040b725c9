' Lays out the elevator overview section of a report. The constructor stores a division value,
' defaulting to 2, which the page header handler reads to choose between a first-page layout and a
' continuation-page title. Each detail record reads the XML data source to fill the remarks box
' and a rated speed string.
Namespace Reports
Public Class 確認申請書_昇降機_第2面_昇降機の概要
    ''' <summary>
    ''' 1ページ目　2ページ目以降？
    ''' </summary>
    ''' <remarks></remarks>
    Private _区分 As Integer

    Public Sub New()
        ' Omitting the division gives 2, the continuation-page header.
        Me.New(2)
    End Sub

    Public Sub New(ByVal 区分 As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() を呼び出しは初期化の後に追加してください。
        _区分 = 区分
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        If _区分 = 1 Then
            Me.Label_PageHeaderTitle.Text = String.Empty
            Me.Label_GroupHeaderTitle.Text = String.Empty
            ' Detailは次ページ以降も印字（無条件）
            Me.Label_RecordTitle.Text = "【昇降機の概要】"
        Else
            Me.Label_PageHeaderTitle.Text = "（第二面　追加　その-" & PageNumber & "）"
            ' Detailは次ページ以降も印字（無条件）
        End If
    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        ' The header height and the line's Y are both 0.05, so the line sits on the header's
        ' bottom edge.
        Me.GroupHeader1.Height = 0.05F
        Me.Line_GroupHeader.Location = New PointF(Me.Line_GroupHeader.Location.X, 0.05F)
    End Sub


    ''' <summary>
    '''定格速度  組み合わせ　印字順　定格（自由）　上 下 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim XmlDs As GrapeCity.ActiveReports.Data.XMLDataSource
        XmlDs = DataSource
        'その他必要な事項
        Me.TextBox_その他必要な事項.Text = NothingToEmpty(XmlDs.Field("その他必要な事項", False)) & Environment.NewLine & NothingToEmpty(XmlDs.Field("認証番号", False))

        '定格速度
        Dim 定格速度_UP As String = NothingToEmpty(XmlDs.Field("定格速度_UP", False))
        Dim 定格速度_DN As String = NothingToEmpty(XmlDs.Field("定格速度_DN", False))
        Dim 定格速度_自由 As String = NothingToEmpty(XmlDs.Field("定格速度_自由記載", False))
        ' A DN speed without an UP speed is ignored. The free text is used only when UP is empty.
        If Not String.IsNullOrEmpty(定格速度_UP) Then
            If String.IsNullOrEmpty(定格速度_DN) Then
                ' UP "1050.5" prints as "1,050.5  m/min".
                Me.TextBox_定格速度.Text = String.Format("{0:#,0.##}  m/min", Convert.ToDecimal(定格速度_UP))
            Else
                Me.TextBox_定格速度.Text = String.Format("UP {0:#,0.##} m/min、DN {1:#,0.##} m/min", Convert.ToDecimal(定格速度_UP), Convert.ToDecimal(定格速度_DN))
            End If
        ElseIf Not String.IsNullOrEmpty(定格速度_自由) Then
            Me.TextBox_定格速度.Text = 定格速度_自由
        Else
            Me.TextBox_定格速度.Text = String.Empty
        End If
    End Sub
End Class
End Namespace
