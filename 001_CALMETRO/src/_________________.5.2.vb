' A Windows Forms screen for editing the second page of a construction-work notification, which is
' stored inside a building confirmation-application entity. The constructor copies the entity's
' values into the controls, and GetValues writes them back. GetValues runs when the main tab loses
' focus and before a preview. The other-buildings tab writes its whole list back separately when
' it loses focus. Copy buttons pull values from the application's third page, and building-summary
' lookups read its fourth page. Preview hands GetReport to whatever delegate the owner stored in
' Event_Preview, and GetReport builds the printed pages from an XML file path.
Imports CALMETRO.Reports
Imports CALMETRO.Entity

Public Class 申請書作成画面_建築工事届_第二面

    ''' <summary>
    ''' The constructor loads the controls from this object only once, and GetValues writes into
    ''' whatever object the property holds when it runs.
    ''' </summary>
    Public Property 申請書_確認申請書_建築物 As 申請書_確認申請書_建築物

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Callers without existing data get a fresh empty entity, so every later read goes through
        ' a non-null object.
        Me.New(New 申請書_確認申請書_建築物)
    End Sub


    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Public Sub New(ByVal entity As 申請書_確認申請書_建築物)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.申請書_確認申請書_建築物 = entity

        'コントロールの初期化処理
        Me.入力フォーム_一の建築物ごとの内容1.Button_他の一の建築物ごとの内容を入力.Visible = False
        Me.入力フォーム_一の建築物ごとの内容2.Button_他の一の建築物ごとの内容を入力.Visible = False
        Me.入力フォーム_一の建築物ごとの内容3.Event_他の一の建築物ごとの内容を入力 = AddressOf Event_他の一の建築物ごとの内容を入力
        ' All four input forms share one lookup callback that returns a building summary by its
        ' number.
        Me.入力フォーム_一の建築物ごとの内容1.Event_棟概要の内容をコピー = AddressOf Event_棟概要の内容をコピー
        Me.入力フォーム_一の建築物ごとの内容2.Event_棟概要の内容をコピー = AddressOf Event_棟概要の内容をコピー
        Me.入力フォーム_一の建築物ごとの内容3.Event_棟概要の内容をコピー = AddressOf Event_棟概要の内容をコピー
        Me.入力フォーム_他の一の建築物ごとの内容.Event_棟概要の内容をコピー = AddressOf Event_棟概要の内容をコピー

        '値の設定処理
        With Me.申請書_確認申請書_建築物.確認申請書_建築物.第四面
            ' The query is deferred, and each ToList call below builds a separate list, so the
            ' combo boxes do not share one list instance.
            Dim BuildingName = .OrderBy(Function(db As 確認申請書_建築物_建築物別概要) db.番号).Select(Function(db As 確認申請書_建築物_建築物別概要) db.棟名)
            Me.入力フォーム_一の建築物ごとの内容1.SetItemToSelectComboBox(BuildingName.ToList)
            Me.入力フォーム_一の建築物ごとの内容2.SetItemToSelectComboBox(BuildingName.ToList)
            Me.入力フォーム_一の建築物ごとの内容3.SetItemToSelectComboBox(BuildingName.ToList)

            ' The overflow form receives the names through its ItemList property rather than
            ' through SetItemToSelectComboBox.
            Me.入力フォーム_他の一の建築物ごとの内容.ItemList = BuildingName.ToList
        End With


        '申請書_確認申請書_建築物.建築工事届.第二面
        Me.JapaneseCalendarControl_着工予定期日.SetValue(Me.申請書_確認申請書_建築物.建築工事届.第二面.工事予定期間.工事着手予定年月日)
        Me.JapaneseCalendarControl_工事完了予定期日.SetValue(Me.申請書_確認申請書_建築物.建築工事届.第二面.工事予定期間.工事完了予定年月日)

        ' If(x, False) turns an unset nullable flag into an unchecked button, and the same pattern
        ' is used for every radio button and check box below.
        Me.RadioButton_種別_国.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.国, False)
        Me.RadioButton_種別_都道府県.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.都道府県, False)
        Me.RadioButton_種別_市区町村.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.市区町村, False)
        Me.RadioButton_種別_会社.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.会社, False)
        Me.RadioButton_種別_会社でない団体.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.会社でない団体, False)
        Me.RadioButton_種別_個人.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.個人, False)

        Me.RadioButton_資本の額又は出資の総額_0_1000.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_0_1000, False)
        Me.RadioButton_資本の額又は出資の総額_1000_3000.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_1000_3000, False)
        Me.RadioButton_資本の額又は出資の総額_3000_10000.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_3000_10000, False)
        Me.RadioButton_資本の額又は出資の総額_10000_100000.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_10000_100000, False)
        Me.RadioButton_資本の額又は出資の総額_100000_x.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_100000_x, False)

        Me.TextBox_地名地番.Text = Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.地名地番
        ' These are check boxes, not a radio group, so any combination of zone flags can be stored
        ' and shown.
        Me.CheckBox_工事部分の構造_市街化区域.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.市街化区域, False)
        Me.CheckBox_工事部分の構造_市街化調整区域.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.市街化調整区域, False)
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.区域区分非設定都市計画区域, False)
        Me.CheckBox_工事部分の構造_準都市計画区域.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.準都市計画区域, False)
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.都市計画区域及び準都市計画区域外, False)

        Me.RadioButton_工事種別_新築.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.新築, False)
        Me.RadioButton_工事種別_増築.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.増築, False)
        Me.RadioButton_工事種別_改築.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.改築, False)
        Me.RadioButton_工事種別_移転.Checked = If(Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.移転, False)

        ' All three buttons are cleared first, so a code other than "1", "2" or "3", including an
        ' empty string, leaves no main use selected.
        Me.RadioButton_主要用途_居住専用建築物.Checked = False
        Me.RadioButton_主要用途_居住産業併用建築物.Checked = False
        Me.RadioButton_主要用途_産業専用建築物.Checked = False
        Select Case Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.主要用途
            Case "1"
                Me.RadioButton_主要用途_居住専用建築物.Checked = True
            Case "2"
                Me.RadioButton_主要用途_居住産業併用建築物.Checked = True
            Case "3"
                Me.RadioButton_主要用途_産業専用建築物.Checked = True
        End Select

        ' The labels must be set after the Select Case. Checking a use button fires
        ' RadioButton_主要用途_CheckedChanged, which empties all three labels and would wipe values
        ' written earlier.
        Me.Label_主要用途_居住専用建築物.Text = Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.居住専用建築物
        Me.Label_主要用途_居住産業併用建築物.Text = Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.居住産業併用建築物
        Me.Label_主要用途_産業専用建築物.Text = Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.産業専用建築物

        '基本情報の場合
        If Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容.Count > 0 Then Me.入力フォーム_一の建築物ごとの内容1.SetValues(申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容(0))
        If Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容.Count > 1 Then Me.入力フォーム_一の建築物ごとの内容2.SetValues(申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容(1))
        If Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容.Count > 2 Then Me.入力フォーム_一の建築物ごとの内容3.SetValues(申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容(2))

        Me.TextBox_新築工事の場合における敷地面積.DecimalValue = Me.申請書_確認申請書_建築物.建築工事届.第二面.新築工事の場合における敷地面積

        ' The overflow form receives the entire list, including the three entries already shown in
        ' the fixed forms.
        Me.入力フォーム_他の一の建築物ごとの内容.SetValues(Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容)

    End Sub

    ''' <summary>
    ''' 画面ロード時
    ''' </summary>
    Private Sub 申請書作成画面_建築工事届_第二面_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The Try block only sets the initial focus, and any failure is passed to OnError.
            Me.ActiveControl = Me.JapaneseCalendarControl_着工予定期日
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 他の同一敷地内の建築物に係る情報の入力へ移動
    ''' </summary>
    Private Sub Event_他の一の建築物ごとの内容を入力()
        ' The tab is found by its Name string, so that string must stay in step with the tab
        ' page's Name.
        Me.TabControl.SelectTab("TabPage_他の一の建築物ごとの内容")
    End Sub

    ''' <summary>
    ''' 棟概要の内容をコピー
    ''' </summary>
    Private Function Event_棟概要の内容をコピー(ByVal 棟番号 As Integer?) As 確認申請書_建築物_建築物別概要
        ' FirstOrDefault returns Nothing when no summary has that number, and the Select is an
        ' identity projection. The backing field _申請書_確認申請書_建築物 refers to the same object as the
        ' property.
        Return Me._申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(db) db.番号 = 棟番号).Select(Function(db) db).FirstOrDefault
    End Function

    ''' <summary>
    ''' 値の取得
    ''' </summary>
    Private Sub GetValues()
        ' Every field on the page is overwritten from the controls, so values in the entity that
        ' were never loaded into a control are replaced.
        Me.申請書_確認申請書_建築物.建築工事届.第二面.工事予定期間.工事着手予定年月日 = Me.JapaneseCalendarControl_着工予定期日.GetValue
        Me.申請書_確認申請書_建築物.建築工事届.第二面.工事予定期間.工事完了予定年月日 = Me.JapaneseCalendarControl_工事完了予定期日.GetValue

        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.国 = Me.RadioButton_種別_国.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.都道府県 = Me.RadioButton_種別_都道府県.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.市区町村 = Me.RadioButton_種別_市区町村.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.会社 = Me.RadioButton_種別_会社.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.会社でない団体 = Me.RadioButton_種別_会社でない団体.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.種別.個人 = Me.RadioButton_種別_個人.Checked

        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_0_1000 = Me.RadioButton_資本の額又は出資の総額_0_1000.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_1000_3000 = Me.RadioButton_資本の額又は出資の総額_1000_3000.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_3000_10000 = Me.RadioButton_資本の額又は出資の総額_3000_10000.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_10000_100000 = Me.RadioButton_資本の額又は出資の総額_10000_100000.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.建築主.資本の額又は出資の総額.M_100000_x = Me.RadioButton_資本の額又は出資の総額_100000_x.Checked

        Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.地名地番 = Me.TextBox_地名地番.Text
        Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.市街化区域 = Me.CheckBox_工事部分の構造_市街化区域.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.市街化調整区域 = Me.CheckBox_工事部分の構造_市街化調整区域.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.区域区分非設定都市計画区域 = Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.準都市計画区域 = Me.CheckBox_工事部分の構造_準都市計画区域.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.敷地の位置.都市計画.都市計画区域及び準都市計画区域外 = Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Checked

        Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.新築 = Me.RadioButton_工事種別_新築.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.増築 = Me.RadioButton_工事種別_増築.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.改築 = Me.RadioButton_工事種別_改築.Checked
        Me.申請書_確認申請書_建築物.建築工事届.第二面.工事種別.移転 = Me.RadioButton_工事種別_移転.Checked

        ' The code is reset first, so saving with no use selected stores an empty string. If
        ' several buttons were checked, the last matching If wins, for example "3" over "2".
        Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.主要用途 = String.Empty
        If Me.RadioButton_主要用途_居住専用建築物.Checked Then Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.主要用途 = "1"
        If Me.RadioButton_主要用途_居住産業併用建築物.Checked Then Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.主要用途 = "2"
        If Me.RadioButton_主要用途_産業専用建築物.Checked Then Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.主要用途 = "3"

        Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.居住専用建築物 = Me.Label_主要用途_居住専用建築物.Text
        Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.居住産業併用建築物 = Me.Label_主要用途_居住産業併用建築物.Text
        Me.申請書_確認申請書_建築物.建築工事届.第二面.主要用途.産業専用建築物 = Me.Label_主要用途_産業専用建築物.Text
        ' The list is padded to at least three entries so indexes 0 to 2 exist. For example, a
        ' count of 1 runs 1 To 2 and adds two empty entries, while a count of 3 or more gives an
        ' empty range and adds nothing.
        For i As Integer = 1 To 3 - Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容.Count
            Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容.Add(New 建築工事届_一の建築物ごとの内容)
        Next

        ' Only positions 0 to 2 are replaced, and entries beyond index 2 are kept as they are.
        Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容(0) = Me.入力フォーム_一の建築物ごとの内容1.GetValues
        Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容(1) = Me.入力フォーム_一の建築物ごとの内容2.GetValues
        Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容(2) = Me.入力フォーム_一の建築物ごとの内容3.GetValues

        Me.申請書_確認申請書_建築物.建築工事届.第二面.新築工事の場合における敷地面積 = Me.TextBox_新築工事の場合における敷地面積.DecimalValue
    End Sub

    ''' <summary>
    ''' 第二面 フォーカスが外れた時に実行
    ''' </summary>
    Private Sub TabPage_第二面_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_第二面.Leave
        Try
            ' Leaving the main tab is the point where its edits reach the entity, and errors go to
            ' OnError instead of blocking the tab change.
            Me.GetValues()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 他の一の建築物ごとの内容 フォーカスが外れた時に実行
    ''' </summary>
    Private Sub TabPage_他の一の建築物ごとの内容_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_他の一の建築物ごとの内容.Leave
        Try
            ' The whole list is replaced. The first three entries appear both here and in the
            ' fixed forms, so whichever tab lost focus last decides their values.
            Me.申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容 = Me.入力フォーム_他の一の建築物ごとの内容.GetValues()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#Region "値のコピーボタン"
    ''' <summary>
    ''' 工事着手予定年月日・工事完了予定年月日の内容をコピー
    ''' </summary>
    Private Sub Button_工事着手予定年月日_工事完了予定年月日の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.Click
        Try
            ' Both dates are taken from the application's third page, and any date typed on this
            ' screen is overwritten.
            Me.JapaneseCalendarControl_着工予定期日.SetValue(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事着手予定年月日)
            Me.JapaneseCalendarControl_工事完了予定期日.SetValue(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事完了予定年月日)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 敷地の位置 地名地番の内容をコピー
    ''' </summary>
    Private Sub Button_敷地の位置_地名地番の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_敷地の位置_地名地番の内容をコピー.Click
        Try
            ' The four address parts are joined with no separator. The & operator treats a Nothing
            ' part as an empty string.
            Me.TextBox_地名地番.Text = Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.都道府県 & Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.市区郡 & Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.区町村 & Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番.番地
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 敷地の位置 都市計画区域及び準都市計画区域の内外の別の内容をコピー
    ''' </summary>
    Private Sub Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.Click
        Try
            ' The source flags sit in differently named fields on the third page, and the pairing
            ' here maps them one to one onto the five zone check boxes.
            Me.CheckBox_工事部分の構造_市街化区域.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.都市計画区域の内外の別等.都市計画区域区分.市街化区域, False)
            Me.CheckBox_工事部分の構造_市街化調整区域.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.都市計画区域の内外の別等.都市計画区域区分.市街化調整区域, False)
            Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.都市計画区域の内外の別等.都市計画区域区分.区域区分非設定, False)
            Me.CheckBox_工事部分の構造_準都市計画区域.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.都市計画区域の内外の別等.準都市計画区域内, False)
            Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.都市計画区域の内外の別等.都市計画区域及び準都市計画区域外, False)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 工事種別の内容をコピー
    ''' </summary>
    Private Sub Button_工事種別の内容をコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_工事種別の内容をコピー.Click
        Try
            ' New build is set last. If its checked state changes, its handler refills or clears
            ' the site-area box from the third page.
            Me.RadioButton_工事種別_移転.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.移転, False)
            Me.RadioButton_工事種別_改築.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.改築, False)
            Me.RadioButton_工事種別_増築.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.増築, False)
            Me.RadioButton_工事種別_新築.Checked = If(Me.申請書_確認申請書_建築物.確認申請書_建築物.第三面.工事種別.新築, False)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 主要用途 ラジオボタンの選択が変わったときに実行
    ''' </summary>
    Private Sub RadioButton_主要用途_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
      RadioButton_主要用途_居住産業併用建築物.CheckedChanged, _
      RadioButton_主要用途_居住専用建築物.CheckedChanged, _
      RadioButton_主要用途_産業専用建築物.CheckedChanged
        Try
            ' The handler fires for both the button being unchecked and the one being checked.
            ' Each change clears all three classification labels and enables the selection button,
            ' so a classification chosen for the old use is not kept.
            Me.Button_区分選択.Enabled = True
            Label_主要用途_居住産業併用建築物.Text = String.Empty
            Label_主要用途_居住専用建築物.Text = String.Empty
            Label_主要用途_産業専用建築物.Text = String.Empty
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    '新築工事の場合における敷地面積
    ''' <summary>
    ''' 工事種別 新築が変わった時に実行
    ''' </summary>
    Private Sub RadioButton_工事種別_新築_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_工事種別_新築.CheckedChanged
        Try
            ' sender is cast to NormalRadioButton, so this handler expects to be attached only to
            ' a control of that type.
            With DirectCast(sender, NormalRadioButton)
                If .Checked Then
                    Me.TextBox_新築工事の場合における敷地面積.Enabled = True
                    ' Selecting new build fills the box with the third page's total site area,
                    ' replacing anything already typed there.
                    Me.TextBox_新築工事の場合における敷地面積.Text = Me._申請書_確認申請書_建築物.確認申請書_建築物.第三面.敷地面積.敷地面積の合計1.ToString
                Else
                    ' Moving away from new build empties and disables the box, so GetValues then
                    ' saves whatever DecimalValue the empty box yields.
                    Me.TextBox_新築工事の場合における敷地面積.Text = String.Empty
                    Me.TextBox_新築工事の場合における敷地面積.Enabled = False
                End If
            End With
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#End Region

    Private Sub Button_区分選択_Click(sender As System.Object, e As System.EventArgs) Handles Button_区分選択.Click
        Try
            ' The label that will receive the result is chosen together with the dialog's
            ' category, according to the checked main-use button.
            Dim targetLabel As NormalLabel = Nothing

            Dim genre As 用途区分選択ダイアログ.UseGenre
            If Me.RadioButton_主要用途_居住専用建築物.Checked Then
                genre = 用途区分選択ダイアログ.UseGenre.建築工事届_居住専用建築物
                targetLabel = Me.Label_主要用途_居住専用建築物
            ElseIf Me.RadioButton_主要用途_居住産業併用建築物.Checked Then
                genre = 用途区分選択ダイアログ.UseGenre.建築工事届_居住産業併用建築物
                targetLabel = Me.Label_主要用途_居住産業併用建築物
            ElseIf Me.RadioButton_主要用途_産業専用建築物.Checked Then
                genre = 用途区分選択ダイアログ.UseGenre.建築工事届_産業専用建築物
                targetLabel = Me.Label_主要用途_産業専用建築物
            Else
                ' When no main use is selected there is no category to offer, so the dialog is not
                ' opened.
                Return
            End If

            Using dialog As New 用途区分選択ダイアログ(genre)
                dialog.ShowDialog(Me)

                ' The label changes only when the dialog is not cancelled. It takes the Key of the
                ' selected item, and GetValues later saves the label text into the entity.
                If dialog.IsCancel = False Then
                    targetLabel.Text = dialog.Selected.Key
                End If
            End Using
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            ' GetValues runs before the delegate is called, so the delegate sees the current
            ' control values in the entity. If no owner has set Event_Preview, nothing happens.
            Me.GetValues()
            If Me.Event_Preview IsNot Nothing Then
                Me.Event_Preview(AddressOf GetReport, GlobalConst.申請書出力種別.建築工事届)
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' レポートの取得
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        ' The second page and the optional extra sheet are each run as separate reports, and their
        ' pages are appended into this one document in that order.
        Dim document As New GrapeCity.ActiveReports.Document.SectionDocument

        ''建築工事届第2面
        Dim r1 As New Reports.建築工事届_第2面
        ' The XPath selects the second-page node inside the file at filePath, so the file must
        ' contain that structure.
        r1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//建築工事届/第二面")
        r1.Run()
        document.Pages.AddRange(r1.Document.Pages)

        ''''別紙
        If Me._申請書_確認申請書_建築物.建築工事届.第二面.一の建築物ごとの内容.Count > 3 Then
            Dim r2 As New Reports.建築工事届_別紙
            ' Each nested entry node becomes one record of the extra sheet.
            r2.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//建築工事届/第二面/一の建築物ごとの内容/一の建築物ごとの内容")
            r2.Run()
            document.Pages.AddRange(r2.Document.Pages)
        End If

        Return document
    End Function

    ''' <summary>
    ''' レポートのイベント
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), CALMETRO.GlobalConst.申請書出力種別)

End Class
