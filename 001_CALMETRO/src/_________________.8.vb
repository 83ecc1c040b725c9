''' <summary>
''' A Windows form for entering an elevator confirmation application and its power-of-attorney page,
''' all editing one application entity created in the constructor. On load it builds a side menu
''' whose buttons carry event codes, and GridMenuButton_Click maps each code to an action. Codes 11,
''' 12 and 41 build a new input control on the shared entity and swap it into the input panel, and
''' code 13 opens a PDF of notes. The power-of-attorney page receives callbacks that read names,
''' addresses and people from the second face. 追加整合性チェック appends warnings and format errors to the
''' caller's message builders.
''' </summary>
Public Class 申請書作成画面_確認申請書_昇降機

  Private _申請書_確認申請書_昇降機 As Entity.申請書_確認申請書_昇降機

  Sub New()
    ' Passes a fresh basic-information entity so the form never starts without one.
    Me.New(New Entity.申請書_基本情報)
  End Sub

  Public Sub New(ByVal entity As Entity.申請書_基本情報)

    InitializeComponent()

    _申請書_確認申請書_昇降機 = New Entity.申請書_確認申請書_昇降機
    _申請書_確認申請書_昇降機.基本情報 = entity
    ' The basic information is attached before this call, so InitializeEntity receives a populated
    ' entity.
    Me.InitializeEntity(_申請書_確認申請書_昇降機)

  End Sub

  ''' <summary>
  ''' ロード時の処理
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub 申請書作成画面_確認申請書_昇降機_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    Try

      ' Builds a two-line title with a leading space, for example " <type name>" and then
      ' "（<category name>）". Each .Value throws if its nullable field is empty, and the Catch
      ' below routes that to OnError.
      Dim categoryName = String.Format(" {0}{1}（{2}）", GlobalConst.Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value), Environment.NewLine, GlobalConst.Get区分名(申請書.基本情報.区分.Value))

      '申請書種別に応じたタイトルの表示
      Me.AddMenuTitleLabel(categoryName)

      'メニュー項目の処理を追加
      Me.AddMenuInputButton("第一面", 11)
      ' Each number is an event code that GridMenuButton_Click matches in its Select Case, so a
      ' new button needs a matching Case or it falls into Case Else.
      Me.AddMenuInputButton("第二面", 12)
      Me.AddMenuInputButton("注意事項", 13)

      Me.AddMenuTitleLabel(" 委任状")
      Me.AddMenuInputButton("委任状", 41)

      '初期画面を設定
      MenuActiveControl(2)
      ' The first page shown is the same second-face control that code 12 opens, built on the
      ' shared entity.
      Dim firstpage = New 申請書作成画面_確認申請書_昇降機_第二面(Me._申請書_確認申請書_昇降機)
      ' Routes the page's preview request to this form's PreviewPage.
      firstpage.Event_Preview = AddressOf Me.PreviewPage
      InputPanelChange(firstpage)

    Catch ex As Exception

      OnError(ex, True)

    End Try

  End Sub

  ''' <summary>
  ''' メニューボタンクリック時
  ''' </summary>
  ''' <param name="eventCode"></param>
  ''' <remarks></remarks>
  Public Overrides Sub GridMenuButton_Click(ByVal eventCode As Integer)

    Try

      ' The base handler runs first, before any control is built or swapped in.
      MyBase.GridMenuButton_Click(eventCode)

      Select Case eventCode

        Case 11
          ' Each click builds a new control on the same entity, so input survives page switches
          ' through the entity and not through the control.
          Dim control = New 申請書作成画面_確認申請書_昇降機_第一面(Me._申請書_確認申請書_昇降機)
          control.Event_Preview = AddressOf Me.PreviewPage
          InputPanelChange(control)

        Case 12
          Dim control = New 申請書作成画面_確認申請書_昇降機_第二面(Me._申請書_確認申請書_昇降機)
          control.Event_Preview = AddressOf Me.PreviewPage
          InputPanelChange(control)

        Case 13

          Dim file As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), "確認申請書_昇降機_注意事項.pdf")
          Try
            ' Opens the file with the application the system associates with it. A missing file or
            ' a missing viewer is shown as a warning here instead of reaching OnError.
            System.Diagnostics.Process.Start(file)
          Catch ex As Exception
            MessageBox.Show("PDFファイルを開くことができません。", "注意事項", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
          End Try

          ' Set whether or not the PDF opened, because this code swaps no input panel.
          Me._MoveCancel = True

        Case 41
          Dim control = New 申請書作成画面_委任状(Me._申請書_確認申請書_昇降機)
          control.Event_Preview = AddressOf Me.PreviewPage                             '申請書の出力イベントを追加
          ' These callbacks let the power-of-attorney page pull names, location and people from
          ' the second face instead of asking for them again.
          control.Event_申請書の建築主等の内容を一括反映 = AddressOf Me.Event_申請書の建築主等の内容を一括反映   'その他の建築主等の取得処理を追加
          With control.入力フォーム_委任状
            .Event_申請書の建築物等の名称の内容をコピー = AddressOf Me.Event_申請書の建築物等の名称の内容をコピー '建築物名取得イベント追加
            .Event_申請書の地名地番の内容をコピー = AddressOf Me.Event_申請書の地名地番の内容をコピー '建築物等の所在する地域、地番 取得処理を追加
            .Event_申請書の代理者の内容をコピー = AddressOf Me.Event_申請書の代理者の内容をコピー
            .Event_申請書の建築主等の内容をコピー = AddressOf Me.Event_申請書の建築主等の内容をコピー
          End With
          InputPanelChange(control)

        Case Else
          ' Unknown codes only show their number and return without changing the panel.
          MessageBox.Show(String.Format("{0}のキー設定Buttonが押下されました。", eventCode.ToString()))
          Return
      End Select

    Catch ex As Exception

      OnError(ex, True)

    End Try

  End Sub
  Private Function Event_申請書の建築物等の名称の内容をコピー() As String
    Return Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置する建築物または工作物.名称
  End Function
  Private Function Event_申請書の地名地番の内容をコピー() As String
    ' Joins the four address parts with no separator, so "A", "B", "C" and "1-2" give "ABC1-2".
    Return Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_都道府県 + Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_市区郡 + Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_区町村 + Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_番地
  End Function
  Private Function Event_申請書の代理者の内容をコピー() As Entity.代理者_設計者_工事監理者
    Return Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.代理者
  End Function
  Private Function Event_申請書の建築主等の内容をコピー() As Entity.建築主_設置者_築造主
    Return Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.設置者
  End Function
  Private Function Event_申請書の建築主等の内容を一括反映() As List(Of Entity.建築主_設置者_築造主)
    '一括取得設定
    Return Me._申請書_確認申請書_昇降機.確認申請書_昇降機.第二面.その他の設置者
  End Function

  Protected Overrides Function 追加整合性チェック(errorMessages As System.Text.StringBuilder, warningMessages As System.Text.StringBuilder, createFlag As Boolean) As Boolean

    Dim shp = Me._申請書_確認申請書_昇降機.確認申請書_昇降機

    ' Used to check whether a representative name matches the one on record at a given issue date.
    Dim kikan = New Entity.検査機関

    'アラートチェック
    With shp.第一面
      If Not .申請日.HasValue Then warningMessages.AppendLine(String.Format("{0}が入力されていません。", "第一面/申請日"))

      With .計画変更
        ' The enum is formatted with "D", so the field is compared against the numeric code as a
        ' string. The check runs only for this institution.
        If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
          If kikan.IsAlternated(.確認済証交付年月日, .確認済証交付者_代表者名) Then
            warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", _
                    "第一面/計画変更/確認済証交付者_代表者名", _
                    kikan.Get発行者名(.確認済証交付年月日)))
          End If
        End If
      End With

    End With

    '入力書式チェック
    With shp.第二面.設置者
      ' An overseas number may begin with "+" and 1–3 digits and a hyphen, then up to 15 digits or
      ' hyphens. "+81-3-1234-5678" passes because its rest, "3-1234-5678", is 11 characters. A
      ' domestic number allows only digits and hyphens, up to 20, so any "+" fails. An empty
      ' number is never checked.
      If .住所_都道府県 = "海外" _
      AndAlso Not String.IsNullOrEmpty(.電話番号) _
      AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", _
                                                   "確認申請書_昇降機/第二面/設置者/電話番号"))
      ElseIf Not .住所_都道府県 = "海外" _
      AndAlso Not String.IsNullOrEmpty(.電話番号) _
      AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(.電話番号, "^[0-9-]{0,20}$") Then
        errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", _
                                                   "確認申請書_昇降機/第二面/設置者/電話番号"))
      End If
    End With

    With shp.第二面.その他の設置者
      ' Only rows that are not empty and have a number are checked, and that number labels the row
      ' in the message.
      For Each obj In .Where(Function(p) Not p.IsEmpty AndAlso p.番号.HasValue)
        If obj.住所_都道府県 = "海外" _
          AndAlso Not String.IsNullOrEmpty(obj.電話番号) _
          AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(obj.電話番号, "^(\+[0-9]{1,3}-)?[0-9-]{0,15}$") Then
          errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。", _
                                                     "確認申請書_昇降機/第二面/その他の設置者/設置者(" + obj.番号.Value.ToString() + ")/電話番号"))
        ElseIf Not obj.住所_都道府県 = "海外" _
          AndAlso Not String.IsNullOrEmpty(obj.電話番号) _
          AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(obj.電話番号, "^[0-9-]{0,20}$") Then
          errorMessages.AppendLine(String.Format("{0}はXX-XXXX-XXXXのように入力してください。", _
                                                     "確認申請書_昇降機/第二面/その他の設置者/設置者(" + obj.番号.Value.ToString() + ")/電話番号"))
        End If
      Next
    End With

    ''備考
    With shp.第二面.備考
      If .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
        If kikan.IsAlternated(.確認済証交付年月日, .確認済証交付者) Then
          warningMessages.AppendLine(String.Format("{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。", _
                  "第二面/備考/確認済証交付者", _
                  kikan.Get発行者名(.確認済証交付年月日)))
        End If
      End If
    End With
    ' Returns True when the builder holds any error text, including text appended before this
    ' call. Warnings never affect the result.
    Return errorMessages.ToString().Length() <> 0
  End Function

End Class
