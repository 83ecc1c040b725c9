' Lets the user view and edit the second page of a temporary-use approval application, binding its
' controls to the `_仮使用認定申请書.第二面` model. On load, flags from the first page decide which address
' block is usable: the site-location fields or the installed building/structure fields. The other
' block is disabled and emptied in both the controls and the model. `SetValues` copies an entity
' into the controls and `GetValues` copies the controls back into the model; `GetValues` runs when
' the applicant tab is left. Date-change handlers keep the period label and the confirmation
' issuer name in step with the calendar controls.
Option Explicit On
Imports System.Windows.Forms
Imports System

Partial Public Class 申請書作成画面_仮使用認定申請書_第二面
    Inherits MasterControl

#Region " Private Members "

#End Region

#Region " Form Events "
	''' <summary>
	''' Runs once when the form loads, before any of the tab-leave handlers can save data, so the
	''' enable and clear state set here is what `GetValues` later reads.
	''' </summary>
	Private Sub 申請書作成画面_仮使用認定申請書_第二面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			' `GetValueOrDefault` treats an unset flag as False. The building-equipment check
			' comes first, so it wins when both kinds of flag are set. When no flag is set at all,
			' neither branch runs and every control keeps its designer state.
			Me.ActiveControl = 入力フォーム_建築主.TextBox_会社名フリガナ

			'【③type-002】
			'検査対象の工作物等で「建築設備のうち昇降機のみ」または「建築設備のうち昇降機以外のみ」の場合
			'第２面の「法以外に準ずるもの」と「建築基準法第88条第１項・２項」を不活性かする
			'それ以外で「建築物」または「法以外に準ずるもの(i),(ii),(v)」の場合、第２面の「建物」と「建築基準法第88条第１項・２項」を不活性にする
			'対象: 建物
			If _仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機.GetValueOrDefault OrElse _
			   _仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外.GetValueOrDefault Then

				'不活性化÷初期化
				Me.TextBox_敷地の位置_住居表示_区町村.Enabled = False
				Me.TextBox_敷地の位置_住居表示_市区郡.Enabled = False
				Me.TextBox_敷地の位置_住居表示_番地.Enabled = False
				Me.TextBox_敷地の位置_住居表示_郵便番号.Enabled = False
				Me.ComboBox_敷地の位置_住居表示_都道府県.Enabled = False
				Me.TextBox_敷地の位置_地名地番_区町村.Enabled = False
				Me.TextBox_敷地の位置_地名地番_市区郡.Enabled = False
				Me.TextBox_敷地の位置_地名地番_番地.Enabled = False
				Me.TextBox_敷地の位置_地名地番_郵便番号.Enabled = False
				Me.ComboBox_敷地の位置_地名地番_都道府県.Enabled = False
				Me.Button_敷地の位置_住居表示_住所検索.Enabled = False
				Me.Button_敷地の位置_地名地番_住所検索.Enabled = False
				Me.Button_地名地番の内容を住居表示にコピー.Enabled = False

				' Clearing the text as well as disabling matters because `GetValues` reads `.Text`
				' even from disabled controls; leftover text would otherwise be written back into
				' the model.
				Me.TextBox_敷地の位置_住居表示_区町村.Text = String.Empty
				Me.TextBox_敷地の位置_住居表示_市区郡.Text = String.Empty
				Me.TextBox_敷地の位置_住居表示_番地.Text = String.Empty
				Me.TextBox_敷地の位置_住居表示_郵便番号.Text = String.Empty
				Me.ComboBox_敷地の位置_住居表示_都道府県.Text = String.Empty
				Me.TextBox_敷地の位置_地名地番_区町村.Text = String.Empty
				Me.TextBox_敷地の位置_地名地番_市区郡.Text = String.Empty
				Me.TextBox_敷地の位置_地名地番_番地.Text = String.Empty
				Me.TextBox_敷地の位置_地名地番_郵便番号.Text = String.Empty
				Me.ComboBox_敷地の位置_地名地番_都道府県.Text = String.Empty
				'インスタンス初期化
				_仮使用認定申請書.第二面.敷地の位置.住居表示.区町村 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.住居表示.市区郡 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.住居表示.都道府県 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.住居表示.番地 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.住居表示.郵便番号 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.地名地番.区町村 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.地名地番.市区郡 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.地名地番.都道府県 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.地名地番.番地 = String.Empty
				_仮使用認定申請書.第二面.敷地の位置.地名地番.郵便番号 = String.Empty

				'活性化
				Me.TextBox_設置する建築物又は工作物_所在地_区町村.Enabled = True
				' Re-enabling is needed because the controls may have been disabled by an earlier
				' state of the form.
				Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Enabled = True
				Me.TextBox_設置する建築物又は工作物_所在地_番地.Enabled = True
				Me.TextBox_設置する建築物又は工作物_名称.Enabled = True
				Me.TextBox_設置する建築物又は工作物_名称フリガナ.Enabled = True
				Me.TextBox_設置する建築物又は工作物_郵便番号.Enabled = True
				Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Enabled = True
				Me.Button_設置する建築物又は工作物_住所検索.Enabled = True
			Else
				'【③type-004】
				'建築物
				'工作物_昇降機
				'法第88条第１項に規定する工作物
				'法第88条第２項に規定する工作物

				If _仮使用認定申請書.第一面.検査を申請する建築物等.建築物.GetValueOrDefault OrElse _
				   _仮使用認定申請書.第一面.検査を申請する建築物等.工作物_昇降機.GetValueOrDefault OrElse _
				   _仮使用認定申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項.GetValueOrDefault OrElse _
				   _仮使用認定申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項.GetValueOrDefault Then
					'不活性化÷初期化
					Me.TextBox_設置する建築物又は工作物_所在地_区町村.Enabled = False
					' Mirror of the first branch: the installed-structure block is disabled and
					' emptied, and the site-location block becomes editable.
					Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Enabled = False
					Me.TextBox_設置する建築物又は工作物_所在地_番地.Enabled = False
					Me.TextBox_設置する建築物又は工作物_名称.Enabled = False
					Me.TextBox_設置する建築物又は工作物_名称フリガナ.Enabled = False
					Me.TextBox_設置する建築物又は工作物_郵便番号.Enabled = False
					Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Enabled = False
					Me.Button_設置する建築物又は工作物_住所検索.Enabled = False
					Me.TextBox_設置する建築物又は工作物_所在地_区町村.Text = String.Empty
					Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Text = String.Empty
					Me.TextBox_設置する建築物又は工作物_所在地_番地.Text = String.Empty
					Me.TextBox_設置する建築物又は工作物_名称.Text = String.Empty
					Me.TextBox_設置する建築物又は工作物_名称フリガナ.Text = String.Empty
					Me.TextBox_設置する建築物又は工作物_郵便番号.Text = String.Empty
					Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Text = String.Empty
					'インスタンス初期化
					_仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_区町村 = String.Empty
					_仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_市区郡 = String.Empty
					_仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_都道府県 = String.Empty
					_仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_番地 = String.Empty
					_仮使用認定申請書.第二面.設置する建築物又は工作物.名称 = String.Empty
					_仮使用認定申請書.第二面.設置する建築物又は工作物.名称のフリガナ = String.Empty
					_仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_郵便番号 = String.Empty

					'活性化
					Me.TextBox_敷地の位置_住居表示_区町村.Enabled = True
					Me.TextBox_敷地の位置_住居表示_市区郡.Enabled = True
					Me.TextBox_敷地の位置_住居表示_番地.Enabled = True
					Me.TextBox_敷地の位置_住居表示_郵便番号.Enabled = True
					Me.ComboBox_敷地の位置_住居表示_都道府県.Enabled = True
					Me.TextBox_敷地の位置_地名地番_区町村.Enabled = True
					Me.TextBox_敷地の位置_地名地番_市区郡.Enabled = True
					Me.TextBox_敷地の位置_地名地番_番地.Enabled = True
					Me.TextBox_敷地の位置_地名地番_郵便番号.Enabled = True
					Me.ComboBox_敷地の位置_地名地番_都道府県.Enabled = True
					Me.Button_敷地の位置_住居表示_住所検索.Enabled = True
					Me.Button_敷地の位置_地名地番_住所検索.Enabled = True
					Me.Button_地名地番の内容を住居表示にコピー.Enabled = True
				End If
			End If
		Catch ex As Exception
			' Any exception here is routed to the shared error handler, so a partly applied
			' enable/clear state can remain on screen.
			OnError(ex, True)
		End Try
	End Sub

#End Region

#Region " Set Form Values "

	''' <summary>
	''' Copies each second-page value from `entity` into its control. The inspection-body choice is
	''' stored as the numeric text of the `GlobalConst.検査機関` enum value, formatted with "D".
	''' </summary>
	Private Sub SetValues(ByVal entity As Entity.申請書_仮使用認定申請書)
		'/* ==================================================
		'/* 第2面のデータを更新
		'/* ==================================================
		'/* 敷地の位置
		Me.TextBox_敷地の位置_地名地番_郵便番号.Text = entity.仮使用認定申請書.第二面.敷地の位置.地名地番.郵便番号
		Me.ComboBox_敷地の位置_地名地番_都道府県.Text = entity.仮使用認定申請書.第二面.敷地の位置.地名地番.都道府県
		Me.TextBox_敷地の位置_地名地番_市区郡.Text = entity.仮使用認定申請書.第二面.敷地の位置.地名地番.市区郡
		Me.TextBox_敷地の位置_地名地番_区町村.Text = entity.仮使用認定申請書.第二面.敷地の位置.地名地番.区町村
		Me.TextBox_敷地の位置_地名地番_番地.Text = entity.仮使用認定申請書.第二面.敷地の位置.地名地番.番地

		Me.TextBox_敷地の位置_住居表示_郵便番号.Text = entity.仮使用認定申請書.第二面.敷地の位置.住居表示.郵便番号
		Me.ComboBox_敷地の位置_住居表示_都道府県.Text = entity.仮使用認定申請書.第二面.敷地の位置.住居表示.都道府県
		Me.TextBox_敷地の位置_住居表示_市区郡.Text = entity.仮使用認定申請書.第二面.敷地の位置.住居表示.市区郡
		Me.TextBox_敷地の位置_住居表示_区町村.Text = entity.仮使用認定申請書.第二面.敷地の位置.住居表示.区町村
		Me.TextBox_敷地の位置_住居表示_番地.Text = entity.仮使用認定申請書.第二面.敷地の位置.住居表示.番地


		Me.TextBox_設置する建築物又は工作物_郵便番号.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_郵便番号
		Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_都道府県
		Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_市区郡
		Me.TextBox_設置する建築物又は工作物_所在地_区町村.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_区町村
		Me.TextBox_設置する建築物又は工作物_所在地_番地.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.所在地_番地
		Me.TextBox_設置する建築物又は工作物_名称フリガナ.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.名称のフリガナ
		Me.TextBox_設置する建築物又は工作物_名称.Text = entity.仮使用認定申請書.第二面.設置する建築物又は工作物.名称

		Me.TextBox_仮使用の用途.Text = entity.仮使用認定申請書.第二面.仮使用の用途
		Me.JapaneseCalendarControl_仮使用期間_From.SetValue(entity.仮使用認定申請書.第二面.仮使用期間.仮使用開始日)
		Me.JapaneseCalendarControl_仮使用期間_To.SetValue(entity.仮使用認定申請書.第二面.仮使用期間.仮使用終了日)
		Me.JapaneseCalendarControl_工事完了予定年月日.SetValue(entity.仮使用認定申請書.第二面.工事完了予定年月日)

		Me.TextBox_申請の理由.Text = entity.仮使用認定申請書.第二面.申請の理由
		Me.TextBox_備考.Text = entity.仮使用認定申請書.第二面.備考
		'/* 建築確認
		If entity.仮使用認定申請書.第二面.建築確認.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
			' When the stored value matches neither enum value, neither radio button is set here,
			' so whatever check state the buttons already had stays.
			Me.RadioButton_建築確認_検査機関_当機関.Checked = True
		ElseIf entity.仮使用認定申請書.第二面.建築確認.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
			Me.RadioButton_建築確認更_検査機関_他機関.Checked = True
		End If
		Me.TextBox_建築確認_確認済証番号.Text = entity.仮使用認定申請書.第二面.建築確認.確認済証番号
		Me.TextBox_建築確認_確認済証交付者_機関名.Text = entity.仮使用認定申請書.第二面.建築確認.確認済証交付者
		Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.SetValue(entity.仮使用認定申請書.第二面.建築確認.確認済証交付年月日)

	End Sub

#End Region

#Region " Get Form Values "

	''' <summary>
	''' Reverse of `SetValues`: writes every control of the page into `_仮使用認定申请書.第二面`, including
	''' controls disabled at load, which by then hold empty text.
	''' </summary>
	Private Sub GetValues()
		'/* ==================================================
		'/* 第2面の作成
		'/* ==================================================
		'/* 敷地の位置
		With _仮使用認定申請書.第二面
			.敷地の位置.地名地番.郵便番号 = Me.TextBox_敷地の位置_地名地番_郵便番号.Text
			.敷地の位置.地名地番.都道府県 = Me.ComboBox_敷地の位置_地名地番_都道府県.Text
			.敷地の位置.地名地番.市区郡 = Me.TextBox_敷地の位置_地名地番_市区郡.Text
			.敷地の位置.地名地番.区町村 = Me.TextBox_敷地の位置_地名地番_区町村.Text
			.敷地の位置.地名地番.番地 = Me.TextBox_敷地の位置_地名地番_番地.Text

			.敷地の位置.住居表示.郵便番号 = Me.TextBox_敷地の位置_住居表示_郵便番号.Text
			.敷地の位置.住居表示.都道府県 = Me.ComboBox_敷地の位置_住居表示_都道府県.Text
			.敷地の位置.住居表示.市区郡 = Me.TextBox_敷地の位置_住居表示_市区郡.Text
			.敷地の位置.住居表示.区町村 = Me.TextBox_敷地の位置_住居表示_区町村.Text
			.敷地の位置.住居表示.番地 = Me.TextBox_敷地の位置_住居表示_番地.Text

			.設置する建築物又は工作物.所在地_郵便番号 = Me.TextBox_設置する建築物又は工作物_郵便番号.Text
			.設置する建築物又は工作物.所在地_都道府県 = Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Text
			.設置する建築物又は工作物.所在地_市区郡 = Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Text
			.設置する建築物又は工作物.所在地_区町村 = Me.TextBox_設置する建築物又は工作物_所在地_区町村.Text
			.設置する建築物又は工作物.所在地_番地 = Me.TextBox_設置する建築物又は工作物_所在地_番地.Text
			.設置する建築物又は工作物.名称のフリガナ = Me.TextBox_設置する建築物又は工作物_名称フリガナ.Text
			.設置する建築物又は工作物.名称 = Me.TextBox_設置する建築物又は工作物_名称.Text

			.仮使用の用途 = Me.TextBox_仮使用の用途.Text
			.仮使用期間.仮使用開始日 = Me.JapaneseCalendarControl_仮使用期間_From.GetValue
			.仮使用期間.仮使用終了日 = Me.JapaneseCalendarControl_仮使用期間_To.GetValue
			.工事完了予定年月日 = Me.JapaneseCalendarControl_工事完了予定年月日.GetValue

			.申請の理由 = Me.TextBox_申請の理由.Text
			.備考 = Me.TextBox_備考.Text


			If Me.RadioButton_建築確認_検査機関_当機関.Checked = True Then
				.建築確認.検査機関 = GlobalConst.検査機関.当機関.ToString("D")
			ElseIf Me.RadioButton_建築確認更_検査機関_他機関.Checked = True Then
				.建築確認.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
			Else
				' With no radio button checked, the inspection body is stored as Nothing rather
				' than an empty string.
				.建築確認.検査機関 = Nothing
			End If
			.建築確認.確認済証番号 = Me.TextBox_建築確認_確認済証番号.Text
			.建築確認.確認済証交付者 = Me.TextBox_建築確認_確認済証交付者_機関名.Text
			.建築確認.確認済証交付年月日 = Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.GetValue
		End With

	End Sub

#End Region

#Region " Action Methods "

	''' <summary>
	''' Switches the tab control to the other-applicants page by its page name.
	''' </summary>
	Private Sub Event_他の建築主を入力()
		Try
			TabControl_仮使用認定申請書_第二面.SelectTab(TabPage_他の建築主_設置者又は築造主.Name)
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' The three agent-copy functions all return the same snapshot of `入力フォーム_代理者`; only the caller
	''' decides where the copy goes.
	''' </summary>
	Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
		Return 入力フォーム_代理者.GetValues
	End Function

	Private Function Event_代理者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
		Return 入力フォーム_代理者.GetValues
	End Function

	Private Function Event_代表となる建築主の内容をコピー() As Entity.建築主_設置者_築造主
		Return 入力フォーム_建築主.GetValues
	End Function

	Private Function Event_代理者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
		Return 入力フォーム_代理者.GetValues
	End Function

	''' <summary>
	''' Saving on tab leave means the applicant and agent sub-forms are captured whenever the user
	''' moves to another tab. They are stored in `仮使用認定申請書`, a member distinct by name from the
	''' `_仮使用認定申请書` that `GetValues` fills.
	''' </summary>
	Private Sub TabPage_建築主等の概要_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_建築主_設置者又は築造主等の概要.Leave
		Try
			仮使用認定申請書.第二面.建築主_設置者又は築造主 = 入力フォーム_建築主.GetValues
			仮使用認定申請書.第二面.代理者 = 入力フォーム_代理者.GetValues
			仮使用認定申請書.第二面.備考 = Me.TextBox_備考.Text

			' Saves the rest of the page's controls at the same moment as the applicant data.
			GetValues()

		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Captures the other-applicants sub-form each time its tab loses focus.
	''' </summary>
	Private Sub TabPage_他の建築主_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_他の建築主_設置者又は築造主.Leave
		Try
			仮使用認定申請書.第二面.その他の建築主_設置者又は築造主 = 入力フォーム_他の建築主.GetValues
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Both ends of the period feed the same recalculation, so the span label updates whichever
	''' date changes.
	''' </summary>
	Private Sub JapaneseCalendarControl_仮使用期間_From_CalendarTextChange() Handles JapaneseCalendarControl_仮使用期間_From.CalendarTextChange
		Try
			Calc_仮使用期間()
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	Private Sub JapaneseCalendarControl_仮使用期間_To_CalendarTextChange() Handles JapaneseCalendarControl_仮使用期間_To.CalendarTextChange
		Try
			Calc_仮使用期間()
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Shows the temporary-use period as years and months using fixed 365-day years and 30-day
	''' months, so leap days are not counted.
	''' </summary>
	Private Sub Calc_仮使用期間()

		Dim dtmFrom As Date? = Me.JapaneseCalendarControl_仮使用期間_From.GetValue
		Dim dtmTo As Date? = Me.JapaneseCalendarControl_仮使用期間_To.GetValue

		If dtmFrom.HasValue AndAlso dtmTo.HasValue Then
			' Whole-day difference from start to end. It is negative when the end date is earlier
			' than the start date, which carries negative figures into both parts below.
			Dim lngSpan As Decimal = DateDiff(DateInterval.Day, dtmFrom.Value, dtmTo.Value)
			' Years are the day count divided by 365 and truncated toward zero. For example, 400
			' days gives 1.
			Dim decY As Decimal = Math.Truncate(lngSpan / 365)
			' The days left after whole years are divided by 30 and passed to `ToHalfAdjust` with
			' 0 digits. For example, 400 days leaves 35, and 35 / 30 ≈ 1.17 becomes 1 month. A
			' remainder of 364 gives about 12.13, so a label such as "1年 12月" is possible.
			Dim decM As Double = CommonTools.ToHalfAdjust(Decimal.Remainder(lngSpan, 365) / 30, 0)

			' The full-width spaces keep the label aligned with the blank layout shown below.
			Me.Label_仮使用期間_Span.Text = String.Format("　{0}年　{1}月間", decY, decM)
		Else
			' When either date is empty, the label falls back to a blank template instead of
			' showing a partial span.
			Me.Label_仮使用期間_Span.Text = "　　年　　月間"
		End If

	End Sub

	''' <summary>
	''' Handles only the `当機関` button's CheckedChanged event. When both buttons share a container,
	''' choosing `他機関` unchecks `当機関` and so also raises this handler.
	''' </summary>
	Private Sub RadioButton_建築確認_検査機関_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_建築確認_検査機関_当機関.CheckedChanged
		Try
			Dim objInfoOfAssociation As New Entity.検査機関

			If Me.RadioButton_建築確認_検査機関_当機関.Checked Then
				Me.Label_建築確認_確認済証番号1.Visible = True
				Me.Label_建築確認_確認済証番号2.Visible = True
				Me.Label_建築確認_確認済証番号1.Text = "第　" & objInfoOfAssociation.確認済証接頭語
				' The issuer text combines the configured organization with a name that `Get発行者名`
				' picks from the confirmation issue date. This is why the date handler below
				' recomputes it.
				Me.TextBox_建築確認_確認済証交付者_機関名.Text = AppSettings.UserConfig.Organization & "　" & objInfoOfAssociation.Get発行者名(Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.GetValue())
			ElseIf Me.RadioButton_建築確認更_検査機関_他機関.Checked Then
				Me.Label_建築確認_確認済証番号1.Visible = False
				Me.Label_建築確認_確認済証番号2.Visible = False
				' For another body the issuer is left for the user to type, so any auto-filled
				' text is cleared.
				Me.TextBox_建築確認_確認済証交付者_機関名.Text = String.Empty
			Else
				Me.Label_建築確認_確認済証番号1.Visible = False
				Me.Label_建築確認_確認済証番号2.Visible = False
				Me.TextBox_建築確認_確認済証交付者_機関名.Text = String.Empty
			End If
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Recomputes the auto-filled issuer only while `当機関` is checked; otherwise the user's typed
	''' issuer is left alone.
	''' </summary>
	Private Sub JapaneseCalendarControl_建築確認_確認済証交付年月日_CalendarTextChange() Handles JapaneseCalendarControl_建築確認_確認済証交付年月日.CalendarTextChange
		Try
			If Me.RadioButton_建築確認_検査機関_当機関.Checked Then
				Dim objInfoOfAssociation As New Entity.検査機関
				Me.TextBox_建築確認_確認済証交付者_機関名.Text = AppSettings.UserConfig.Organization & "　" & objInfoOfAssociation.Get発行者名(Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.GetValue())
			End If
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	'敷地の位置（地名地番）の内容を住居表示にコピー
	Private Sub Button_地名地番の内容を住居表示にコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_地名地番の内容を住居表示にコピー.Click
		Try
			' Copies the prefecture by `SelectedIndex`, which gives the same prefecture only while
			' both combo boxes hold the same item list. The postal code and lot number are not
			' copied.
			Me.ComboBox_敷地の位置_住居表示_都道府県.SelectedIndex = Me.ComboBox_敷地の位置_地名地番_都道府県.SelectedIndex
			Me.TextBox_敷地の位置_住居表示_市区郡.Text = Me.TextBox_敷地の位置_地名地番_市区郡.Text
			Me.TextBox_敷地の位置_住居表示_区町村.Text = Me.TextBox_敷地の位置_地名地番_区町村.Text
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Opens the use-category dialog modally and, unless it was cancelled, puts the chosen value
	''' into the use textbox, cut to at most 100 characters.
	''' </summary>
	Private Sub Button_仮使用の用途選択_Click(sender As Object, e As EventArgs) Handles Button_仮使用の用途選択.Click
		Try
			Dim libSelectBox As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.仮使用認定申請書_仮使用の用途)
			libSelectBox.ShowDialog(Me)
			If Not libSelectBox.IsCancel Then
				Me.TextBox_仮使用の用途.Text = strCut(libSelectBox.Selected.Value, 100)
			End If
			' The dialog is disposed on both the cancel and the accept path, but only when no
			' exception occurs before this line.
			libSelectBox.Dispose()
			libSelectBox = Nothing

		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Returns at most `cnt` leading characters of `str`, or an empty string when `str` is Nothing
	''' or empty. If an error is reported, the empty string is returned.
	''' </summary>
	Private Function strCut(str As String, cnt As Integer) As String
		Dim ret As String = String.Empty

		Try
			'文字列Nullの場合は処理終了
			If String.IsNullOrEmpty(str) Then
				ret = String.Empty
			'文字数オーバーなら切る
			ElseIf str.Length > cnt Then
				' For example, with `cnt` = 100 a 130-character value keeps characters 0 to 99.
				ret = str.Substring(0, cnt)
			Else
				ret = str
			End If
		Catch ex As Exception
			OnError(ex, True)
		End Try
		Return ret
	End Function

	''' <summary>
	''' Shows a fixed notice explaining that the confirmation issuer's representative name depends
	''' on the issue date, and asks the user to correct it.
	''' </summary>
	Private Sub LinkLabel_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_交付者について.LinkClicked
		Try
			メッセージポップアップダイアログ.GetInstance.ShowMessage("下記の確認済証交付年月日で確認済証交付者が異なりますので代表者名の修正をお願いします。" & vbCrLf &
																			"※2026年8月26日以前の場合、代表者名を「山田　太郎」" & vbCrLf &
																			"※2021年8月26日以前の場合、代表者名を「佐藤　一郎」" & vbCrLf &
																			"※2015年8月27日以前の場合、代表者名を「鈴木　次郎」", Me)
		Catch ex As Exception
			OnError(ex, True)
		End Try
	End Sub
#End Region

End Class
