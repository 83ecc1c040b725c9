' Copies values that the user checked or corrected in this dialog's grids back into the building
' confirmation application held in _申請書_確認申請書_建築物. The Apply handler first calls CheckInputValues
' and stops on over-length entries, or asks before going on with blank required fields. It then
' walks the first, second, third, fourth and sixth faces in a fixed order. Each section is written
' only when its panel is visible. Each grid row is matched to an entity by a number cell. Any
' exception goes to OnError, and DialogResult is set to OK only after every visible section has
' been written.
Imports CALMETRO.Util

Partial Public Class 申プロデータ読込ダイアログ
    Inherits MasterDialog

#Region "フォーム"

    ''' <summary>
    ''' Writes the document in place and makes no copy first, so any exception partway through
    ''' leaves the sections written before it already changed. Validation runs before any
    ''' assignment, so stopping at either prompt leaves the document untouched.
    ''' </summary>
    Private Sub Button_適用_Click(sender As System.Object, e As System.EventArgs) Handles Button_適用.Click
        Try

            ' Both counters start at zero and are read back after CheckInputValues. The blank
            ' count decides whether the confirmation prompt appears. The over-length count is not
            ' read here; only the method's return value blocks the apply.
            Dim null入力箇所数 As Integer = 0
            Dim over入力箇所数 As Integer = 0
            ' A False result always ends the handler with a warning, even when blank fields also
            ' exist, so the blank-field question is only ever asked once over-length entries are
            ' gone.
            If Not Me.CheckInputValues(null入力箇所数, over入力箇所数) Then
                MessageBox.Show("入力できる文字数をオーバーしている項目があります。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' With, for example, 3 blank required fields, the question shows "3か所…". Any answer
            ' other than Yes returns without writing anything, and the dialog stays open.
            If null入力箇所数 > 0 Then
                If Not MessageBox.Show(String.Format("{0}か所の必須項目が空欄のままです。申請書編集画面に進みますか？", null入力箇所数), Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            '-------------------------------------------------------------------------------------
            ' 第一面
            '-------------------------------------------------------------------------------------
            '申請者
            If Me.Panel_第一面_申請者.Visible Then
                ' The applicant and designer grids on the first face are read from row 0 only. An
                ' empty grid makes Rows(0) throw, which ends in the catch. Convert.ToString turns
                ' an empty or null cell into an empty string, so blank cells overwrite stored
                ' names with "".
                Dim row申請者 As DataGridViewRow = Me.DataGridView_第一面_申請者.Rows(0)
                _申請書_確認申請書_建築物.確認申請書_建築物.第一面.申請者.会社名 = Convert.ToString(row申請者.Cells(Me.Column_第一面_申請者_会社名.Name).Value)
                _申請書_確認申請書_建築物.確認申請書_建築物.第一面.申請者.氏名 = Convert.ToString(row申請者.Cells(Me.Column_第一面_申請者_氏名.Name).Value)
            End If
            '設計者
            If Me.Panel_第一面_設計者.Visible Then
                ' Same single-row pattern as the applicant above, targeting the first-face
                ' designer instead.
                Dim row設計者 As DataGridViewRow = Me.DataGridView_第一面_設計者.Rows(0)
                _申請書_確認申請書_建築物.確認申請書_建築物.第一面.設計者.会社名 = Convert.ToString(row設計者.Cells(Me.Column_第一面_設計者_会社名.Name).Value)
                _申請書_確認申請書_建築物.確認申請書_建築物.第一面.設計者.氏名 = Convert.ToString(row設計者.Cells(Me.Column_第一面_設計者_氏名.Name).Value)
            End If

            '-------------------------------------------------------------------------------------
            ' 第二面
            '-------------------------------------------------------------------------------------
            '建築主
            If Me.Panel_第二面_建築主_氏名フリガナ.Visible Then
                ' Each row carries a number that picks its target. Number 1 is the main 建築主 and
                ' any other number is looked up in その他の建築主 by 番号. An empty number cell converts to
                ' 0 and so is looked up in the list. First throws when no entry has that number,
                ' and the apply stops in the catch.
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_建築主_氏名フリガナ.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_建築主_氏名フリガナ_番号.Name).Value)
                    Dim 建築主_設置者_築造主 As Entity.建築主_設置者_築造主
                    Dim 会社名のフリガナ As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.Name).Value)
                    Dim 氏名のフリガナ As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.Name).Value)

                    ' Only the furigana fields are set here. The name and address grids below
                    ' reach the same entities through the same number rule, so one builder can be
                    ' updated by up to three grids in one pass.
                    If (number = 1) Then
                        建築主_設置者_築造主 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主
                    Else
                        建築主_設置者_築造主 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.First(Function(c) c.番号 = number)
                    End If

                    建築主_設置者_築造主.会社名のフリガナ = 会社名のフリガナ
                    建築主_設置者_築造主.氏名のフリガナ = 氏名のフリガナ
                Next dgvr
            End If
            ' Same number-to-entity rule as the furigana grid, writing company name and personal
            ' name. A builder present in only one of the three grids keeps its other fields
            ' unchanged.
            If Me.Panel_第二面_建築主_氏名.Visible Then
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_建築主_氏名.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_建築主_氏名_番号.Name).Value)
                    Dim 建築主_設置者_築造主 As Entity.建築主_設置者_築造主
                    Dim 会社名 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_氏名_会社名.Name).Value)
                    Dim 氏名 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_氏名_氏名.Name).Value)

                    If (number = 1) Then
                        建築主_設置者_築造主 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主
                    Else
                        建築主_設置者_築造主 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.First(Function(c) c.番号 = number)
                    End If

                    建築主_設置者_築造主.会社名 = 会社名
                    建築主_設置者_築造主.氏名 = 氏名
                Next dgvr
            End If
            ' Writes the postal code and the four address parts for each builder row. Each part is
            ' assigned separately, so a blank cell clears only its own part.
            If Me.Panel_第二面_建築主_住所.Visible Then
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_建築主_住所.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_建築主_住所_番号.Name).Value)
                    Dim 建築主_設置者_築造主 As Entity.建築主_設置者_築造主
                    Dim 郵便番号 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_住所_郵便番号.Name).Value)
                    Dim 住所_都道府県 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_住所_都道府県.Name).Value)
                    Dim 住所_市区郡 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_住所_市区郡.Name).Value)
                    Dim 住所_区町村 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_住所_区町村.Name).Value)
                    Dim 住所_番地 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築主_住所_番地.Name).Value)

                    If (number = 1) Then
                        建築主_設置者_築造主 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主
                    Else
                        建築主_設置者_築造主 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.First(Function(c) c.番号 = number)
                    End If

                    建築主_設置者_築造主.郵便番号 = 郵便番号
                    建築主_設置者_築造主.住所_都道府県 = 住所_都道府県
                    建築主_設置者_築造主.住所_市区郡 = 住所_市区郡
                    建築主_設置者_築造主.住所_区町村 = 住所_区町村
                    建築主_設置者_築造主.住所_番地 = 住所_番地
                Next dgvr
            End If
            '代理者
            If Me.Panel_第二面_代理者_所在地.Visible Then
                ' The agent is a single entity with no その他 list, so only row 0 is read. All five
                ' location cells are read before the With block assigns them.
                Dim rowの代理者 As DataGridViewRow = Me.DataGridView_第二面_代理者_所在地.Rows(0)
                Dim 郵便番号 As String = Convert.ToString(rowの代理者.Cells(Me.Column_第二面_代理者_所在地_郵便番号.Name).Value)
                Dim 所在地_都道府県 As String = Convert.ToString(rowの代理者.Cells(Me.Column_第二面_代理者_所在地_都道府県.Name).Value)
                Dim 所在地_市区郡 As String = Convert.ToString(rowの代理者.Cells(Me.Column_第二面_代理者_所在地_市区郡.Name).Value)
                Dim 所在地_区町村 As String = Convert.ToString(rowの代理者.Cells(Me.Column_第二面_代理者_所在地_区町村.Name).Value)
                Dim 所在地_番地 As String = Convert.ToString(rowの代理者.Cells(Me.Column_第二面_代理者_所在地_番地.Name).Value)

                ' The With block holds the agent reference for the five assignments, so the
                ' property path is evaluated once.
                With _申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者
                    .郵便番号 = 郵便番号
                    .所在地_都道府県 = 所在地_都道府県
                    .所在地_市区郡 = 所在地_市区郡
                    .所在地_区町村 = 所在地_区町村
                    .所在地_番地 = 所在地_番地
                End With
            End If
            '設計者
            If Me.Panel_第二面_設計者_所在地.Visible Then
                ' Designers use the same 代理者_設計者_工事監理者 entity type as supervisors below. Number 1
                ' is 第二面.設計者, and other numbers are found in その他の設計者.
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_設計者_所在地.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_設計者_所在地_番号.Name).Value)
                    Dim 代理者_設計者_工事監理者 As Entity.代理者_設計者_工事監理者
                    Dim 郵便番号 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_設計者_所在地_郵便番号.Name).Value)
                    Dim 所在地_都道府県 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_設計者_所在地_都道府県.Name).Value)
                    Dim 所在地_市区郡 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_設計者_所在地_市区郡.Name).Value)
                    Dim 所在地_区町村 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_設計者_所在地_区町村.Name).Value)
                    Dim 所在地_番地 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_設計者_所在地_番地.Name).Value)

                    ' A designer number that appears twice in the grid is written twice, and the
                    ' later row's values remain.
                    If (number = 1) Then
                        代理者_設計者_工事監理者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者
                    Else
                        代理者_設計者_工事監理者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の設計者.First(Function(c) c.番号 = number)
                    End If

                    代理者_設計者_工事監理者.郵便番号 = 郵便番号
                    代理者_設計者_工事監理者.所在地_都道府県 = 所在地_都道府県
                    代理者_設計者_工事監理者.所在地_市区郡 = 所在地_市区郡
                    代理者_設計者_工事監理者.所在地_区町村 = 所在地_区町村
                    代理者_設計者_工事監理者.所在地_番地 = 所在地_番地
                Next dgvr
            End If
            '建築設備の設計に関し意見を聴いた者
            If Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Visible Then
                ' Same location-copy pattern for the persons consulted on building equipment
                ' design. Number 1 is the main entry, and others come from its own その他 list
                ' matched by 番号.
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.Name).Value)
                    Dim 建築設備の設計に関し意見を聴いた者 As Entity.建築設備の設計に関し意見を聴いた者
                    Dim 郵便番号 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.Name).Value)
                    Dim 所在地_都道府県 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.Name).Value)
                    Dim 所在地_市区郡 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.Name).Value)
                    Dim 所在地_区町村 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.Name).Value)
                    Dim 所在地_番地 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.Name).Value)

                    If (number = 1) Then
                        建築設備の設計に関し意見を聴いた者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築設備の設計に関し意見を聴いた者
                    Else
                        建築設備の設計に関し意見を聴いた者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築設備の設計に関し意見を聴いた者.First(Function(c) c.番号 = number)
                    End If

                    建築設備の設計に関し意見を聴いた者.郵便番号 = 郵便番号
                    建築設備の設計に関し意見を聴いた者.所在地_都道府県 = 所在地_都道府県
                    建築設備の設計に関し意見を聴いた者.所在地_市区郡 = 所在地_市区郡
                    建築設備の設計に関し意見を聴いた者.所在地_区町村 = 所在地_区町村
                    建築設備の設計に関し意見を聴いた者.所在地_番地 = 所在地_番地
                Next dgvr
            End If
            '工事監理者
            If Me.Panel_第二面_工事監理者_所在地.Visible Then
                ' Supervisor rows reuse the designer's entity type but resolve into 工事監理者 and
                ' その他の工事監理者, so numbers are matched within the supervisor list only.
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_工事監理者_所在地.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_工事監理者_所在地_番号.Name).Value)
                    Dim 代理者_設計者_工事監理者 As Entity.代理者_設計者_工事監理者
                    Dim 郵便番号 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事監理者_所在地_郵便番号.Name).Value)
                    Dim 所在地_都道府県 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事監理者_所在地_都道府県.Name).Value)
                    Dim 所在地_市区郡 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事監理者_所在地_市区郡.Name).Value)
                    Dim 所在地_区町村 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事監理者_所在地_区町村.Name).Value)
                    Dim 所在地_番地 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事監理者_所在地_番地.Name).Value)

                    If (number = 1) Then
                        代理者_設計者_工事監理者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者
                    Else
                        代理者_設計者_工事監理者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事監理者.First(Function(c) c.番号 = number)
                    End If

                    代理者_設計者_工事監理者.郵便番号 = 郵便番号
                    代理者_設計者_工事監理者.所在地_都道府県 = 所在地_都道府県
                    代理者_設計者_工事監理者.所在地_市区郡 = 所在地_市区郡
                    代理者_設計者_工事監理者.所在地_区町村 = 所在地_区町村
                    代理者_設計者_工事監理者.所在地_番地 = 所在地_番地
                Next dgvr
            End If
            '工事施工者
            If Me.Panel_第二面_工事施工者_所在地.Visible Then
                ' Contractor rows follow the same rule, with 工事施工者 as number 1 and その他の工事施工者 for
                ' the rest.
                For Each dgvr As DataGridViewRow In Me.DataGridView_第二面_工事施工者_所在地.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第二面_工事施工者_所在地_番号.Name).Value)
                    Dim 工事施工者 As Entity.工事施工者
                    Dim 郵便番号 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事施工者_所在地_郵便番号.Name).Value)
                    Dim 所在地_都道府県 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事施工者_所在地_都道府県.Name).Value)
                    Dim 所在地_市区郡 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事施工者_所在地_市区郡.Name).Value)
                    Dim 所在地_区町村 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事施工者_所在地_区町村.Name).Value)
                    Dim 所在地_番地 As String = Convert.ToString(dgvr.Cells(Me.Column_第二面_工事施工者_所在地_番地.Name).Value)

                    If (number = 1) Then
                        工事施工者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者
                    Else
                        工事施工者 = _申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事施工者.First(Function(c) c.番号 = number)
                    End If

                    工事施工者.郵便番号 = 郵便番号
                    工事施工者.所在地_都道府県 = 所在地_都道府県
                    工事施工者.所在地_市区郡 = 所在地_市区郡
                    工事施工者.所在地_区町村 = 所在地_区町村
                    工事施工者.所在地_番地 = 所在地_番地
                Next dgvr
            End If

            '-------------------------------------------------------------------------------------
            ' 第三面
            '-------------------------------------------------------------------------------------
            '地名地番
            If Me.Panel_第三面_地名地番.Visible Then
                ' The lot address is a single entity filled from row 0. Unlike the second-face
                ' locations, its parts are named without the 所在地 prefix.
                Dim row地名地番 As DataGridViewRow = Me.DataGridView_第三面_地名地番.Rows(0)
                Dim 郵便番号 As String = Convert.ToString(row地名地番.Cells(Me.Column_第三面_地名地番_郵便番号.Name).Value)
                Dim 都道府県 As String = Convert.ToString(row地名地番.Cells(Me.Column_第三面_地名地番_都道府県.Name).Value)
                Dim 市区郡 As String = Convert.ToString(row地名地番.Cells(Me.Column_第三面_地名地番_市区郡.Name).Value)
                Dim 区町村 As String = Convert.ToString(row地名地番.Cells(Me.Column_第三面_地名地番_区町村.Name).Value)
                Dim 番地 As String = Convert.ToString(row地名地番.Cells(Me.Column_第三面_地名地番_番地.Name).Value)

                With _申請書_確認申請書_建築物.確認申請書_建築物.第三面.地名地番
                    .郵便番号 = 郵便番号
                    .都道府県 = 都道府県
                    .市区郡 = 市区郡
                    .区町村 = 区町村
                    .番地 = 番地
                End With
            End If
            '住居表示
            If Me.Panel_第三面_住居表示.Visible Then
                ' The residential address follows the same single-row copy as the lot address, but
                ' writes to 住居表示.
                Dim row住居表示 As DataGridViewRow = Me.DataGridView_第三面_住居表示.Rows(0)
                Dim 郵便番号 As String = Convert.ToString(row住居表示.Cells(Me.Column_第三面_住居表示_郵便番号.Name).Value)
                Dim 都道府県 As String = Convert.ToString(row住居表示.Cells(Me.Column_第三面_住居表示_都道府県.Name).Value)
                Dim 市区郡 As String = Convert.ToString(row住居表示.Cells(Me.Column_第三面_住居表示_市区郡.Name).Value)
                Dim 区町村 As String = Convert.ToString(row住居表示.Cells(Me.Column_第三面_住居表示_区町村.Name).Value)
                Dim 番地 As String = Convert.ToString(row住居表示.Cells(Me.Column_第三面_住居表示_番地.Name).Value)

                With _申請書_確認申請書_建築物.確認申請書_建築物.第三面.住居表示
                    .郵便番号 = 郵便番号
                    .都道府県 = 都道府県
                    .市区郡 = 市区郡
                    .区町村 = 区町村
                    .番地 = 番地
                End With
            End If
            '建築物の構造
            If Me.Panel_第三面_建築物の構造.Visible Then
                ' The third face keeps one main structure and one partial structure under 建築物の高さ等,
                ' read from row 0 of its grid.
                Dim row構造 As DataGridViewRow = Me.DataGridView_第三面_建築物の構造.Rows(0)
                _申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.構造_主要 = Convert.ToString(row構造.Cells(Me.Column_第三面_建築物の構造_主要構造.Name).Value)
                _申請書_確認申請書_建築物.確認申請書_建築物.第三面.建築物の高さ等.構造_一部 = Convert.ToString(row構造.Cells(Me.Column_第三面_建築物の構造_一部構造.Name).Value)
            End If

            '-------------------------------------------------------------------------------------
            ' 第四面
            '-------------------------------------------------------------------------------------
            '建築物の構造
            If Me.Panel_第四面_建築物の構造.Visible Then
                ' The fourth face is itself a collection, so every row, including number 1, is
                ' found by 番号 with First. There is no separate main entry here.
                For Each dgvr As DataGridViewRow In Me.DataGridView_第四面_建築物の構造.Rows
                    Dim number As Integer = Convert.ToInt32(dgvr.Cells(Me.Column_第四面_建築物の構造_番号.Name).Value)
                    ' The entity returned by First is held by the With block, and the nested 構造
                    ' object is written through it.
                    With _申請書_確認申請書_建築物.確認申請書_建築物.第四面.First(Function(c) c.番号 = number)
                        .構造.主要 = Convert.ToString(dgvr.Cells(Me.Column_第四面_建築物の構造_主要構造.Name).Value)
                        .構造.一部 = Convert.ToString(dgvr.Cells(Me.Column_第四面_建築物の構造_一部構造.Name).Value)
                    End With
                Next dgvr
            End If

            '-------------------------------------------------------------------------------------
            ' 第六面
            '-------------------------------------------------------------------------------------
            '【建設物の構造】
            If Me.Panel_第六面_建築物の構造.Visible Then
                For Each dgvr As DataGridViewRow In Me.DataGridView_第六面_建築物の構造.Rows
                    ' The number cell holds two parts joined by a hyphen, for example "2-1"
                    ' selects 棟番号 2 and 番号 1. Value.ToString() throws on an empty cell, and
                    ' a value without a hyphen leaves no second element, so either case ends in
                    ' the catch below.
                    Dim 番号array As String() = dgvr.Cells(Me.Column_第六面_建築物の構造_番号.Name).Value.ToString().Split("-"c)
                    ' Both parts must be whole numbers. "2-a" makes Convert.ToInt32 throw a
                    ' FormatException. Text with more than one hyphen ignores everything after the
                    ' second part.
                    Dim number1 As Integer = Convert.ToInt32(番号array(0))
                    Dim number2 As Integer = Convert.ToInt32(番号array(1))

                    ' Matching on both numbers is needed because 番号 alone can repeat across
                    ' buildings on the sixth face. "2-1" and "3-1" reach different entries.
                    With _申請書_確認申請書_建築物.確認申請書_建築物.第六面.First(Function(c) c.棟番号 = number1 AndAlso c.番号 = number2)
                        .建築物の高さ等.構造_主要 = Convert.ToString(dgvr.Cells(Me.Column_第六面_建築物の構造_主要構造.Name).Value)
                        .建築物の高さ等.構造_一部 = Convert.ToString(dgvr.Cells(Me.Column_第六面_建築物の構造_一部構造.Name).Value)
                    End With
                Next dgvr
            End If

            '-------------------------------------------------------------------------------------
            Me.DialogResult = DialogResult.OK
            ' Reached only when no section threw. OK lets the opener tell an apply from the cancel
            ' button, which closes without setting a result.
            Me.Close()
        Catch ex As Exception
            ' Every failure in the copy, such as a missing row, a number with no match, or an
            ' unparsable sixth-face number, ends here after any earlier sections have already been
            ' written.
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without reading the grids or touching the document. A modal form closed this way
    ''' reports Cancel.
    ''' </summary>
    Private Sub Button_取消_Click(sender As System.Object, e As System.EventArgs) Handles Button_取消.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
#End Region

End Class
