' Event handlers for the third page of the building confirmation application screen. The first
' handler copies the highest height and the floor counts from the fourth-page records into this
' page. Another pair switches tabs or turns the specified-process grids on and off, and the
' preview handler builds the report pages. The rest keep the site, building and floor area total
' labels in step with their input boxes. All handlers share the 申請書_確認申請書_建築物 model. Every handler
' catches its own exceptions and sends them to OnError(ex, True). Preview saves first and then
' calls back into GetReport with a file path.
Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

#Region "第四面の内容を反映ボタン"

    ''' <summary>
    ''' The three target boxes are cleared first, so a field stays blank when no fourth-page record
    ''' has a value for it. Each field takes its maximum on its own across all records. For example,
    ''' heights 12.5, none and 9.0 give 12.5. The confirmation message appears even when nothing was
    ''' copied.
    ''' </summary>
    Private Sub Button_建築物の高さ等_第四面の内容を反映_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_建築物の高さ等_第四面の内容を反映.Click
        Try
            '最高の高さ
            Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Text = String.Empty

            '階数/地上
            Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Text = String.Empty

            '階数/地下
            Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Text = String.Empty

            If 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count > 0 Then
                ' ToList materialises the values so that .Count and .Max inside the With block
                ' read the same list. Max on an empty list throws, which is why the Count check
                ' comes first.
                With 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) p.高さ.最高の高さ.HasValue).Select(Function(p) p.高さ.最高の高さ.Value).ToList
                    If .Count > 0 Then
                        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.DecimalValue = .Max
                    End If
                End With

                ' The above-ground floor count is the largest value over the records that have
                ' one. It is chosen separately from the height and basement results.
                With 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) p.階数.地階を除く階数.HasValue).Select(Function(p) p.階数.地階を除く階数.Value).ToList
                    If .Count > 0 Then
                        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.IntegerValue = .Max
                    End If
                End With

                ' Each maximum comes from its own filter, so the results can mix records. For
                ' example, one record with 5 above-ground floors and no basement, plus another
                ' with 3 and 2, yields 5 and 2.
                With 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(p) p.階数.地階の階数.HasValue).Select(Function(p) p.階数.地階の階数.Value).ToList
                    If .Count > 0 Then
                        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.IntegerValue = .Max
                    End If
                End With

            End If

            ' String.Format is given no arguments here, so the text is shown unchanged.
            MessageBox.Show(String.Format("第四面の内容を反映しました。"), "第四面の内容を反映", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "許可_認定等"

    ''' <summary>
    ''' Moves the tab control to the other permits page by its name. Any exception from the
    ''' selection goes to OnError instead of escaping.
    ''' </summary>
    Private Sub Event_他の許可_認定等入力()
        Try
            Me.TabControl.SelectTab("TabPage_他の許可_認定等")
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "特定工程終了予定年月日"

    ''' <summary>
    ''' Same as the permits handler, but for the tab of other specified processes.
    ''' </summary>
    Private Sub Event_他の特定工程入力()
        Try
            Me.TabControl.SelectTab("TabPage_他の特定工程")
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Decides whether both specified-process grids stay enabled, based on the none radio button.
    ''' When none is checked and data exists, the user is asked first. Yes disables the grids, while
    ''' No calls RecoveryConstuructionCheck and leaves them enabled. When none is checked and there
    ''' is no data, the grids are disabled without asking. In every path the other-process grid's
    ''' values are then written back into the third-page model.
    ''' </summary>
    Private Sub Event_特定工程有無変更()

        Try
            ' An empty list is passed as the argument to GetValuesList for both grids, so these
            ' checks do not work from the model's current list.
            Dim emptyList As New List(Of Entity.特定工程工事終了予定年月日)

            Dim 特定工程工事終了予定年月日 As List(Of Entity.特定工程工事終了予定年月日) = 入力フォーム_特定工程終了予定年月日.GetValuesList(emptyList)
            ' Data counts as present when any main-grid row is not empty, or when the
            ' other-process grid returns more than 3 rows. OrElse skips reading the second grid
            ' once the first test succeeds.
            Dim nonEmptyExists As Boolean = 特定工程工事終了予定年月日.Where(Function(p) Not p.IsEmpty).Any() OrElse 入力フォーム_他の特定工程.GetValuesList(emptyList).Count > 3
            Dim enabled As Boolean = True

            ' When the none option is not checked, enabled stays True and both grids are turned
            ' on.
            If 入力フォーム_特定工程終了予定年月日.RadioButton_特定工程工事終了予定年月日チェック_無.Checked Then
                If nonEmptyExists Then
                    If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        enabled = False
                    Else
                        入力フォーム_特定工程終了予定年月日.RecoveryConstuructionCheck()
                    End If
                Else
                    enabled = False
                End If
            End If

            入力フォーム_特定工程終了予定年月日.DataGridViewEnabledChange(enabled)
            入力フォーム_他の特定工程.DataGridViewEnabledChange(enabled)

            '申請書に反映
            申請書_確認申請書_建築物.確認申請書_建築物.第三面.特定工程工事終了予定年月日 = 入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_建築物.確認申請書_建築物.第三面.特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "RDLC"

    ''' <summary>
    ''' The save runs before the preview so that the model matches the screen when GetReport later
    ''' checks its counts. If Event_Preview is Nothing, the save still happens but no preview is
    ''' shown.
    ''' </summary>
    Private Sub Button_プレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            Save_建築物及びその敷地に関する事項()
            ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
            If Event_Preview IsNot Nothing Then Event_Preview.Invoke(AddressOf GetReport, If(_申請書_確認申請書_建築物.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one document whose pages are added in a fixed order: the third page, then the permits
    ''' attachment, then the other-process attachment. Each report reads its data from the XML file
    ''' at filePath. The choice of which attachments to include is made from the in-memory model, so
    ''' the file and the model must agree.
    ''' </summary>
    Private Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        Dim result As New GrapeCity.ActiveReports.Document.SectionDocument

        Dim rdlc3 As New Reports.確認申請書_建築物_第3面
        ' The second argument is an XPath that chooses the nodes the report binds to. Here it is
        ' the single third-page element.
        rdlc3.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第三面")
        ' Run must finish before Document.Pages holds the pages that are copied into result.
        rdlc3.Run()
        result.Pages.AddRange(rdlc3.Document.Pages)

        '別紙
        If 申請書_確認申請書_建築物.確認申請書_建築物.第三面.許可_認定等.Count > 4 Then
            Dim rdlcBetsushi As New Reports.確認申請書_建築物_別紙_許可_認定等
            rdlcBetsushi.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第三面/許可_認定等/許可_認定等")
            rdlcBetsushi.Run()
            result.Pages.AddRange(rdlcBetsushi.Document.Pages)
        End If

        ' The check value is compared as the string "1", and more than 3 process dates are also
        ' required. With 4 dates and a check of "1", the attachment is printed. With any other
        ' check value, nothing is added, whatever the count.
        If 申請書_確認申請書_建築物.確認申請書_建築物.第三面.特定工程工事終了予定年月日チェック = "1" AndAlso 申請書_確認申請書_建築物.確認申請書_建築物.第三面.特定工程工事終了予定年月日.Count > 3 Then
            Dim rdlcBetsushi As New Reports.確認申請書_建築物_別紙_他の特定工程工事終了予定年月日
            rdlcBetsushi.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第三面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
            rdlcBetsushi.Run()
            result.Pages.AddRange(rdlcBetsushi.Document.Pages)
        End If

        Return result
    End Function

#End Region

#Region "敷地面積の合計を求める"

    ''' <summary>
    ''' Each of the four row-1 site area boxes recalculates the row-1 total whenever its text
    ''' changes. So the label follows every keystroke in any of them.
    ''' </summary>
    Private Sub TextBox_敷地面積_敷地面積_1_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_1_1.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_1_1, TextBox_敷地面積_敷地面積_1_2, TextBox_敷地面積_敷地面積_1_3, TextBox_敷地面積_敷地面積_1_4, Label_敷地面積の合計_1_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_敷地面積_敷地面積_1_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_1_2.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_1_1, TextBox_敷地面積_敷地面積_1_2, TextBox_敷地面積_敷地面積_1_3, TextBox_敷地面積_敷地面積_1_4, Label_敷地面積の合計_1_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_敷地面積_敷地面積_1_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_1_3.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_1_1, TextBox_敷地面積_敷地面積_1_2, TextBox_敷地面積_敷地面積_1_3, TextBox_敷地面積_敷地面積_1_4, Label_敷地面積の合計_1_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_敷地面積_敷地面積_1_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_1_4.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_1_1, TextBox_敷地面積_敷地面積_1_2, TextBox_敷地面積_敷地面積_1_3, TextBox_敷地面積_敷地面積_1_4, Label_敷地面積の合計_1_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The row-2 boxes do the same for the row-2 label. They use their own four boxes, so the two
    ''' rows never mix.
    ''' </summary>
    Private Sub TextBox_敷地面積_敷地面積_2_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_2_1.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_2_1, TextBox_敷地面積_敷地面積_2_2, TextBox_敷地面積_敷地面積_2_3, TextBox_敷地面積_敷地面積_2_4, Label_敷地面積の合計_2_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_敷地面積_敷地面積_2_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_2_2.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_2_1, TextBox_敷地面積_敷地面積_2_2, TextBox_敷地面積_敷地面積_2_3, TextBox_敷地面積_敷地面積_2_4, Label_敷地面積の合計_2_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_敷地面積_敷地面積_2_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_2_3.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_2_1, TextBox_敷地面積_敷地面積_2_2, TextBox_敷地面積_敷地面積_2_3, TextBox_敷地面積_敷地面積_2_4, Label_敷地面積の合計_2_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_敷地面積_敷地面積_2_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_敷地面積_敷地面積_2_4.TextChanged

        Try
            敷地面積の合計(TextBox_敷地面積_敷地面積_2_1, TextBox_敷地面積_敷地面積_2_2, TextBox_敷地面積_敷地面積_2_3, TextBox_敷地面積_敷地面積_2_4, Label_敷地面積の合計_2_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>敷地面積の合計を求める</summary>
    Private Sub 敷地面積の合計(ByVal textBox1 As NumberTextBox, ByVal textBox2 As NumberTextBox, ByVal textBox3 As NumberTextBox, ByVal textBox4 As NumberTextBox, ByVal resultLabel As NormalLabel)

        ' When all four boxes are empty, the label is blanked rather than showing 0.00. That keeps
        ' an unused row visually empty.
        If textBox1.DecimalValue Is Nothing AndAlso _
            textBox2.DecimalValue Is Nothing AndAlso _
            textBox3.DecimalValue Is Nothing AndAlso _
            textBox4.DecimalValue Is Nothing Then

            resultLabel.Text = String.Empty
            Return

        End If

        ' Empty boxes count as 0. For example, 100.5, empty, 20.25 and empty give 120.75,
        ' displayed as 120.75. N2 always shows two decimals and uses the current culture's group
        ' separator, so 1234.5 shows as 1,234.50 under a comma-separator culture.
        Dim result As Decimal = (If(textBox1.DecimalValue, 0) + If(textBox2.DecimalValue, 0) + If(textBox3.DecimalValue, 0) + If(textBox4.DecimalValue, 0))
        resultLabel.Text = result.ToString("N2")

    End Sub

#End Region

#Region "建築面積の合計を求める"

    ''' <summary>
    ''' Building area comes in pairs: an applied-for part and a not-applied-for part. A change in
    ''' either box of a pair recalculates that pair's total label.
    ''' </summary>
    Private Sub TextBox_建築面積_建築物全体_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_建築面積_建築物全体_申請部分.TextChanged

        Try
            建築面積の合計(TextBox_建築面積_建築物全体_申請部分, TextBox_建築面積_建築物全体_申請以外の部分, Label_建築面積_建築物全体_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_建築面積_建築物全体_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_建築面積_建築物全体_申請以外の部分.TextChanged

        Try
            建築面積の合計(TextBox_建築面積_建築物全体_申請部分, TextBox_建築面積_建築物全体_申請以外の部分, Label_建築面積_建築物全体_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_建築面積_建築面積_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_建築面積_建築面積_申請部分.TextChanged

        Try
            建築面積の合計(TextBox_建築面積_建築面積_申請部分, TextBox_建築面積_建築面積_申請以外の部分, Label_建築面積_建築面積_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_建築面積_建築面積_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_建築面積_建築面積_申請以外の部分.TextChanged

        Try
            建築面積の合計(TextBox_建築面積_建築面積_申請部分, TextBox_建築面積_建築面積_申請以外の部分, Label_建築面積_建築面積_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>建築面積の合計を求める</summary>
    Private Sub 建築面積の合計(ByVal textBox1 As NumberTextBox, ByVal textBox2 As NumberTextBox, ByVal resultLabel As NormalLabel)

        ' Both boxes empty gives a blank label instead of 0.00, as with the site area total.
        If textBox1.DecimalValue Is Nothing AndAlso _
            textBox2.DecimalValue Is Nothing Then

            resultLabel.Text = String.Empty
            Return

        End If

        ' Each empty box counts as 0. For example, 80 and empty give 80.00, and 80 and 15.5 give
        ' 95.50.
        Dim result As Decimal = (If(textBox1.DecimalValue, 0) + If(textBox2.DecimalValue, 0))
        resultLabel.Text = result.ToString("N2")

    End Sub

#End Region

#Region "延べ面積の合計を求める"

    ''' <summary>
    ''' Floor area uses the same pairing: each category has an applied-for box and a not-applied-for
    ''' box feeding one total label through 延べ面積の合計.
    ''' </summary>
    Private Sub TextBox_延べ面積_建築物全体_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_建築物全体_申請部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_建築物全体_申請部分, TextBox_延べ面積_建築物全体_申請以外の部分, Label_延べ面積_建築物全体_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_延べ面積_建築物全体_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_建築物全体_申請以外の部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_建築物全体_申請部分, TextBox_延べ面積_建築物全体_申請以外の部分, Label_延べ面積_建築物全体_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The handlers for the basement housing part follow the same pair-to-label pattern.
    ''' </summary>
    Private Sub TextBox_延べ面積_地階の住宅の部分_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_地階の住宅の部分_申請部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_地階の住宅の部分_申請部分, TextBox_延べ面積_地階の住宅の部分_申請以外の部分, Label_延べ面積_地階の住宅の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_延べ面積_地階の住宅の部分_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_地階の住宅の部分_申請以外の部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_地階の住宅の部分_申請部分, TextBox_延べ面積_地階の住宅の部分_申請以外の部分, Label_延べ面積_地階の住宅の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The elevator shaft part updates its own total label from its own pair of boxes.
    ''' </summary>
    Private Sub TextBox_延べ面積_エレベーターの昇降路の部分_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_エレベーターの昇降路の部分_申請部分, TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分, Label_延べ面積_エレベーターの昇降路の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_エレベーターの昇降路の部分_申請部分, TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分, Label_延べ面積_エレベーターの昇降路の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The shared corridor part follows the same pattern, each box recalculating the pair's label.
    ''' </summary>
    Private Sub TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分, TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分, Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分, TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分, Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The machine room part follows the same pattern.
    ''' </summary>
    Private Sub TextBox_延べ面積_認定機械室等の部分_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_認定機械室等の部分_申請部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_認定機械室等の部分_申請部分, TextBox_延べ面積_認定機械室等の部分_申請以外の部分, Label_延べ面積_認定機械室等の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub TextBox_延べ面積_認定機械室等の部分_申請以外の部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_認定機械室等の部分_申請以外の部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_認定機械室等の部分_申請部分, TextBox_延べ面積_認定機械室等の部分_申請以外の部分, Label_延べ面積_認定機械室等の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' A change in the applied-for garage box recalculates the garage total from both garage boxes.
    ''' </summary>
    Private Sub TextBox_延べ面積_自動車車庫等の部分_申請部分_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox_延べ面積_自動車車庫等の部分_申請部分.TextChanged

        Try
            延べ面積の合計(TextBox_延べ面積_自動車車庫等の部分_申請部分, TextBox_延べ面積_自動車車庫等の部分_申請以外の部分, Label_延べ面積_自動車車庫等の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

#End Region

End Class
