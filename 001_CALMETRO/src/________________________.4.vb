' Hosts the input screen for one application entity, shared by every page it opens. On load it
' builds a side menu whose button codes are routed through GridMenuButton_Click, and it starts on
' the second page. Each page panel gets the same entity and the PreviewPage callback. The
' power-of-attorney panel also gets callbacks that read data from the second page. 追加整合性チェック
' collects dated-issuer warnings and telephone-format errors for the base class.
Imports System.Text
Imports GrapeCity.ActiveReports.Document
Imports CALMETRO.Entity

Public Class 申請書作成画面_確認申請書_昇降機以外の建築設備
    Inherits RequestInputControl
    ''' <summary>
    ''' Every page panel is built on this one object, so edits made on one page are seen by the
    ''' others and by the validation below.
    ''' </summary>
    Private _申請書_確認申請書_昇降機以外の建築設備 As 申請書_確認申請書_昇降機以外の建築設備 = New 申請書_確認申請書_昇降機以外の建築設備
    Sub New()
        ' The parameterless constructor passes a fresh, empty basic-info object to the main
        ' constructor.
        MyClass.New(New 申請書_基本情報)
    End Sub
    Public Sub New(entity As CALMETRO.Entity.申請書_基本情報)

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書_確認申請書_昇降機以外の建築設備 = New 申請書_確認申請書_昇降機以外の建築設備
        ' The basic info must be attached before InitializeEntity, so that the base class receives
        ' a complete entity.
        _申請書_確認申請書_昇降機以外の建築設備.基本情報 = entity


        InitializeEntity(_申請書_確認申請書_昇降機以外の建築設備)

    End Sub
    Private Sub 申請書作成画面_確認申請書_昇降機以外の建築設備_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The .Value calls require the application type, category and classification to be
            ' set; if any is empty, the exception goes to OnError and the menu is not built.
            Dim caption As String = " " & GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value) & Environment.NewLine & String.Format("（{0}）", GlobalConst.Get区分名(申請書.基本情報.区分.Value))
            Me.AddMenuTitleLabel(caption)
            ' The numbers 11, 12, 13 and 41 are the event codes that GridMenuButton_Click matches.
            Me.AddMenuInputButton("第一面", 11)
            Me.AddMenuInputButton("第二面", 12)
            Me.AddMenuInputButton("注意事項", 13)
            Me.AddMenuTitleLabel(" 委任状")
            Me.AddMenuInputButton("委任状", 41)
            MyBase.MenuActiveControl(2)

            ' The screen opens on the second page rather than the first.
            Dim 申請書作成画面_確認申請書_昇降機以外の建築設備_第二面 As New 申請書作成画面_確認申請書_昇降機以外の建築設備_第二面(_申請書_確認申請書_昇降機以外の建築設備)
            申請書作成画面_確認申請書_昇降機以外の建築設備_第二面.Event_Preview = AddressOf PreviewPage
            Me.InputPanelChange(申請書作成画面_確認申請書_昇降機以外の建築設備_第二面)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Overrides Sub GridMenuButton_Click(eventCode As Integer)
        Try
            ' The base handler runs before this class handles the code.
            MyBase.GridMenuButton_Click(eventCode)
            Select Case eventCode
                'メニューボタン
                Case 11
                    Dim l As New 申請書作成画面_確認申請書_昇降機以外の建築設備_第一面(_申請書_確認申請書_昇降機以外の建築設備)
                    l.Event_Preview = AddressOf PreviewPage
                    Me.InputPanelChange(l)
                Case 12
                    Dim l As New 申請書作成画面_確認申請書_昇降機以外の建築設備_第二面(_申請書_確認申請書_昇降機以外の建築設備)
                    l.Event_Preview = AddressOf PreviewPage
                    Me.InputPanelChange(l)
                Case 13
                    ' The notes PDF is read from the attachment folder, not from the entity.
                    Dim pdfPath As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), "確認申請書_昇降機以外の建築設備_注意事項.pdf")
                    Try
                        ' Starting a file path opens it in the program the system associates with
                        ' it; any failure only shows a warning box.
                        Diagnostics.Process.Start(pdfPath)
                    Catch ex As Exception
                        MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    ' This case opens no input panel; it only sets the base flag _MoveCancel.
                    MyBase._MoveCancel = True
                Case 41
                    Dim l As New 申請書作成画面_委任状(_申請書_確認申請書_昇降機以外の建築設備)
                    l.Event_Preview = AddressOf PreviewPage
                    ' These callbacks let the power-of-attorney panel copy the name, address,
                    ' agent and installers from the second page of the shared entity.
                    l.Event_申請書の建築主等の内容を一括反映 = AddressOf Event_申請書の建築主等の内容を一括反映
                    With l.入力フォーム_委任状
                        .Event_申請書の建築物等の名称の内容をコピー = AddressOf Event_申請書の建築物等の名称の内容をコピー
                        .Event_申請書の地名地番の内容をコピー = AddressOf Event_申請書の地名地番の内容をコピー
                        .Event_申請書の代理者の内容をコピー = AddressOf Event_申請書の代理者の内容をコピー
                        .Event_申請書の建築主等の内容をコピー = AddressOf Event_申請書の建築主等の内容をコピー
                    End With
                    Me.InputPanelChange(l)
                Case Else
                    ' Any code without a case only shows a message naming the code.
                    MessageBox.Show(String.Format("{0}のキー設定Buttonが押下されました。", eventCode.ToString))
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Function Event_申請書の建築物等の名称の内容をコピー() As String
        Return _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.名称
    End Function
    Private Function Event_申請書の地名地番の内容をコピー() As String
        ' The four address parts are joined with no separator. A part that is Nothing adds
        ' nothing, because & treats it as an empty string.
        Return _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_都道府県 & _
             _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_市区郡 & _
             _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_区町村 & _
             _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_番地
    End Function
    Private Function Event_申請書の代理者の内容をコピー() As 代理者_設計者_工事監理者
        Return _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.代理者
    End Function
    Private Function Event_申請書の建築主等の内容をコピー() As 建築主_設置者_築造主
        Return _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.設置者
    End Function
    Private Function Event_申請書の建築主等の内容を一括反映() As List(Of 建築主_設置者_築造主)
        Return _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の設置者
    End Function

    ''' <summary>
    ''' Returns True only when errorMessages has text. Warnings are appended but never change the
    ''' result.
    ''' </summary>
    Protected Overrides Function 追加整合性チェック(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, createFlag As Boolean) As Boolean
        With _申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備
            With .第一面
                ' A missing application date is only a warning.
                If .申請日 Is Nothing Then
                    warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))
                End If

                With .計画変更
                    ' The enum value is formatted with "D", so the comparison is against its
                    ' decimal number as a string.
                    If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Dim kikan As New Entity.検査機関
                        If kikan.IsAlternated(.確認済証交付年月日, .確認済証交付者_代表者名) Then
                            warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", "第一面/計画変更/確認済証交付者_代表者名", kikan.Get発行者名(.確認済証交付年月日)))
                        End If
                    End If
                End With
            End With

            With .第二面.設置者
                ' For an overseas address, an optional prefix of "+", one to three digits and a
                ' hyphen is allowed, then up to 15 digits or hyphens. For example,
                ' "+81-3-1234-5678" passes because "3-1234-5678" is 11 characters. A domestic
                ' address allows up to 20 digits or hyphens. An empty number is never checked.
                If .住所_都道府県 = "海外" AndAlso
                    Not String.IsNullOrEmpty(.電話番号) AndAlso
                    Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                    errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "確認申請書_昇降機以外の建築設備/第二面/設置者/電話番号"))
                ElseIf .住所_都道府県 <> "海外" AndAlso
                    Not String.IsNullOrEmpty(.電話番号) AndAlso
                    Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
                    errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "確認申請書_昇降機以外の建築設備/第二面/設置者/電話番号"))
                End If
            End With

            With .第二面.その他の設置者
                ' Rows that are empty or have no 番号 are skipped, which keeps r.番号.Value below from
                ' failing on a null.
                Dim l = .Where(Function(p) Not p.IsEmpty AndAlso p.番号 IsNot Nothing)
                For Each r In l
                    If r.住所_都道府県 = "海外" AndAlso
                         Not String.IsNullOrEmpty(r.電話番号) AndAlso
                         Not System.Text.RegularExpressions.Regex.IsMatch(r.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
                        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", "確認申請書_昇降機以外の建築設備/第二面/その他の設置者/設置者(" + r.番号.Value.ToString + ")/電話番号"))
                    ElseIf r.住所_都道府県 <> "海外" AndAlso
                             Not String.IsNullOrEmpty(r.電話番号) AndAlso
                             Not System.Text.RegularExpressions.Regex.IsMatch(r.電話番号, "^[0-9-]{0,20}$") Then
                        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", "確認申請書_昇降機以外の建築設備/第二面/その他の設置者/設置者(" + r.番号.Value.ToString + ")/電話番号"))
                    End If
                Next
            End With

            ' The result depends only on whether any error text was appended above.
            If String.IsNullOrEmpty(errorMessages.ToString) Then
                Return False
            End If
            Return True
        End With
    End Function
End Class
