Imports System.Reflection
Imports System.Text.RegularExpressions
Imports CALMETRO.Entity

''' <summary>
''' 書面／電子申請書等作成の印刷ダイアログのテスト。申請書はメインメニューが開く申請書作成画面で作って保存し、
''' 印刷ダイアログはプログラムと同じ経路（ボタンから整合性チェックエラーダイアログの作成、または RequestInputControl.印刷ダイアログ表示）で開く。
''' 出力先 (UserConfig.DefaultOutputPath) は一時フォルダ。
''' </summary>
Public Class PrintTests
    Inherits ApplicationScreenTest

    ''' <summary>
    ''' 申請書作成画面の書面／電子申請書等作成ボタンから印刷ダイアログを開き、開いている間に act を行う。
    ''' 申請書には必須エラーが残るので、プログラムのとおり整合性チェックエラーダイアログで「作成」し、警告に「進む」と答える。
    ''' </summary>
    Private Sub ViaButton(ctl As RequestInputControl, button As String, act As Action(Of 印刷ダイアログ))
        ' The typed action is wrapped so it fits the shared _actions table, which holds Action(Of
        ' Form); the cast runs only once the timer finds an open 印刷ダイアログ.
        ViaButton(ctl, button, GetType(印刷ダイアログ), Sub(f) act(DirectCast(f, 印刷ダイアログ)))
    End Sub

    ''' <summary>書面／電子申請書等作成ボタンから整合性チェックエラーダイアログの「作成」で dialog の型のダイアログを開き、開いている間に act を行う。</summary>
    Private Sub ViaButton(ctl As RequestInputControl, button As String, dialog As Type, act As Action(Of Form))
        ' Both handlers are registered before any click, so the 50 ms timer handler Answer can act
        ' on the confirmation and target dialogs as soon as they become visible; every
        ' confirmation gets Yes, which is the "proceed" answer to the warning.
        _actions(GetType(確認メッセージダイアログ)) = Sub(f) f.DialogResult = DialogResult.Yes
        _actions(dialog) = act
        ' After the click the integrity-check dialog is expected to still be open; Single fails
        ' the test if it did not appear or if more than one is open.
        Click(ctl, button)
        Dim check = Application.OpenForms.OfType(Of 整合性チェックエラーダイアログ).Single()
        check.CreateCheckBox.Checked = True
        ' Clicking create with the box ticked brings up the confirmation, which is answered Yes,
        ' and then the target dialog, on which act runs from the timer.
        Click(check, "CreateButton")
        ' An exception inside act is caught on the dialog's message loop and only stored in
        ' _failure, so it must be rethrown here or the test would pass.
        Rethrow()
    End Sub

    ''' <summary>RequestInputControl.印刷ダイアログ表示（整合性チェックにエラーがないときにボタンが呼ぶ）で電子申請書等作成の印刷ダイアログを開き、開いている間に act を行う。</summary>
    Private Sub ViaCheckPassed(ctl As RequestInputControl, act As Action(Of 印刷ダイアログ))
        ' No confirmation handler is registered, because this path skips the integrity-check
        ' dialog.
        _actions(GetType(印刷ダイアログ)) = Sub(f) act(DirectCast(f, 印刷ダイアログ))
        ' The display method is non-public, so reflection calls it directly with the electronic
        ' creation kind; any exception it throws arrives wrapped in a TargetInvocationException.
        GetType(RequestInputControl).GetMethod("印刷ダイアログ表示", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {GlobalConst.申請書作成種別.電子申請書等作成})
        ' Lets pending window messages run before _failure is checked.
        Application.DoEvents()
        Rethrow()
    End Sub

    ''' <summary>チェックボックスをクリックする。</summary>
    Private Shared Sub Tick(dialog As 印刷ダイアログ, box As String)
        ' dialog.Controls(box) looks only at the dialog's direct children and gives Nothing for an
        ' unknown key; ClickOn toggles a check box, so ticking a box that is already ticked clears
        ' it.
        ClickOn(dialog.Controls(box))
    End Sub

    ''' <summary>プレビューボタンで開くプレビューダイアログの頁数（開かなければ 0）。</summary>
    Private Function PreviewPages(dialog As 印刷ダイアログ) As Integer
        ' The count stays 0 when no preview opens, for example when nothing is selected and an
        ' error message is shown instead.
        Dim pages = 0
        ' The entry is replaced on each call, so one print dialog can preview several times; the
        ' count is read while the preview is open, before Answer closes it.
        _actions(GetType(プレビューダイアログ)) = Sub(f) pages = DirectCast(f, プレビューダイアログ).ActiveReportsViewer.Document.Pages.Count
        dialog.PreviewButton.PerformClick()
        Return pages
    End Function

    ''' <summary>印刷ダイアログのない申請書で、ボタンから開くプレビューダイアログの頁の文字（開かなければ Nothing）。</summary>
    Private Function PreviewText(ctl As RequestInputControl, button As String) As String
        Dim text As String = Nothing
        ' The item texts from all pages are joined with LF, so a single Contains can find a value
        ' on any page.
        ViaButton(ctl, button, GetType(プレビューダイアログ),
                  Sub(f) text = String.Join(vbLf, DirectCast(f, プレビューダイアログ).ActiveReportsViewer.Document.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text)))
        Return text
    End Function

    ''' <summary>PDF の文字（スタンドインの PdfExport は各行を UTF-16 の16進で Tj に書く）と頁数。</summary>
    Private Shared Function Pdf(path As String) As (Text As String, Pages As Integer)
        ' ASCII is enough because the non-ASCII text only appears as hex digits.
        Dim s = File.ReadAllText(path, Text.Encoding.ASCII)
        ' Each hex string before Tj is cut into 4-digit groups, one UTF-16 unit each, so
        ' "00410042" gives 0x41 and 0x42, i.e. "AB"; the strings are joined with LF, and CInt
        ' throws if the /Pages /Count entry is missing.
        Return (String.Join(vbLf, Regex.Matches(s, "<([0-9A-F]*)> Tj").Cast(Of Match).Select(Function(m) New String(
                    Enumerable.Range(0, m.Groups(1).Length \ 4).Select(Function(i) ChrW(Convert.ToInt32(m.Groups(1).Value.Substring(i * 4, 4), 16))).ToArray()))),
                CInt(Regex.Match(s, "/Type /Pages /Kids \[[^\]]*\] /Count (\d+)").Groups(1).Value))
    End Function

    <Fact>
    Public Sub プレビューは選んだ帳票の頁を合わせて示す()
        Dim ctl = Saved(1, 1)
        Dim 確認申請書 = 0, 委任状 = 0, both = 0
        ViaButton(ctl, "Button_書面申請書等作成",
                  Sub(d)
                      ' Both faces are ticked, so the first count covers two faces; that is why
                      ' the assertion needs more than one page.
                      Tick(d, "CheckBox_確認申請書_建築物_第一面")
                      Tick(d, "CheckBox_確認申請書_建築物_第二面")
                      確認申請書 = PreviewPages(d)
                      ' The power of attorney is added to the same selection, so both is the
                      ' preview of the two forms together.
                      Tick(d, "CheckBox_委任状")
                      both = PreviewPages(d)
                      ' Clearing everything and ticking only the power of attorney gives its own
                      ' count, so the final assertion can check that the combined preview is
                      ' exactly the sum of the two separate ones.
                      d.AllUnSelectButton.PerformClick()
                      Tick(d, "CheckBox_委任状")
                      委任状 = PreviewPages(d)
                  End Sub)
        Assert.True(確認申請書 > 1 AndAlso 委任状 > 0, 確認申請書 & "/" & 委任状)
        Assert.Equal(確認申請書 + 委任状, both)
    End Sub

    <Fact>
    Public Sub 電子申請書等作成は帳票ごとのPDFと申請ファイルを出力先に書く()
        ' fill sets an owner name on the second face and adds one building summary, number 1, with
        ' a floor-area total; both values are looked for later in the PDF text.
        Dim ctl = Saved(1, 1, Sub(a)
                                  a.確認申請書_建築物.第二面.建築主.氏名 = "甲野太郎"
                                  Dim b As New 確認申請書_建築物_建築物別概要 With {.番号 = 1}
                                  b.床面積.合計.申請部分 = 123.45D
                                  a.確認申請書_建築物.第四面.Add(b)
                              End Sub)
        ViaButton(ctl, "Button_電子申請書等作成",
                  Sub(d)
                      Tick(d, "CheckBox_確認申請書_建築物_第二面")
                      Tick(d, "CheckBox_確認申請書_建築物_第四面")
                      Tick(d, "CheckBox_委任状")
                      ' Checked is set directly rather than toggled, so the application file is
                      ' requested whatever the box's starting state.
                      d.CheckBox_申請ファイル.Checked = True
                      d.OutputButton.PerformClick()
                  End Sub)
        ' The folder must hold exactly these three files, sorted ordinally. The two ticked faces
        ' land in a single application PDF, the other PDF is the power of attorney, and the names
        ' start with the property name that Saved gives.
        Assert.Equal({"印刷邸_01.確認申請書_建築物.pdf", "印刷邸_02.委任状.pdf", "印刷邸_建築物.calmetro"}, Directory.GetFiles(_out).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n, StringComparer.Ordinal))
        Dim text = Pdf(Path.Combine(_out, "印刷邸_01.確認申請書_建築物.pdf")).Text
        Assert.Contains("甲野太郎", text)
        Assert.Contains("123.45", text)
        ' The written application file is XML, and it carries the owner name that fill set.
        Assert.Equal("甲野太郎", XElement.Load(Path.Combine(_out, "印刷邸_建築物.calmetro")).<確認申請書_建築物>.<第二面>.<建築主>.<氏名>.Value)
        ' The completion message is recorded by Answer like any other message box.
        Assert.Contains(_messages, Function(m) m.Contains(Messages.Information007))
    End Sub

    ''' <summary>種別ごとの申請書種別・区分、主たる面に載らない者のリスト、第二面と別紙のチェックボックス。</summary>
    Public Shared ReadOnly Annexes As New TheoryData(Of Integer, Integer, String, String, String) From {
        {1, 1, "確認申請書_建築物.第二面.その他の建築主", "CheckBox_確認申請書_建築物_第二面", "CheckBox_確認申請書_建築物_別紙_他の建築主"},
        {1, 2, "確認申請書_昇降機.第二面.その他の設置者", "CheckBox_確認申請書_昇降機_第二面", "CheckBox_確認申請書_昇降機_別紙_他の設置者"},
        {1, 5, "確認申請書_昇降機以外の建築設備.第二面.その他の設置者", "CheckBox_確認申請書_昇降機以外の建築設備_第二面", "CheckBox_確認申請書_昇降機以外の建築設備_別紙_他の設置者"},
        {5, 1, "仮使用認定申請書.第二面.その他の建築主_設置者又は築造主", "CheckBox_仮使用認定申請書_第二面", "CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主"}}

    ''' <summary>別紙は申請書が主たる面より多くの者を持つときだけ選べ、第二面を選ぶと共に選ばれ、その者を頁を足して出力する。</summary>
    <Theory>
    <MemberData(NameOf(Annexes))>
    Public Sub 別紙は主たる面に載らない者があるときだけ選べて出力される(種別 As Integer, 区分 As Integer, list As String, 第二面 As String, 別紙 As String)
        Dim ctl = Saved(種別, 区分)
        ' offered gets two values per run: whether the annex box is enabled when the dialog opens,
        ' and whether ticking the second face also checked it. The first run, with nobody extra,
        ' gives False, False; the second gives True, True.
        Dim written As String = Nothing, offered As New List(Of Boolean)
        Dim output = Sub(d As 印刷ダイアログ)
                         offered.Add(d.Controls(別紙).Enabled)
                         Tick(d, 第二面)
                         offered.Add(DirectCast(d.Controls(別紙), CheckBox).Checked)
                         d.OutputButton.PerformClick()
                         ' Single requires exactly one PDF; the second run writes the same file
                         ' name again, so written ends up naming the same path.
                         written = Directory.GetFiles(_out, "*.pdf").Single()
                     End Sub
        ViaCheckPassed(ctl, output)
        ' The file is read now because the second run overwrites it.
        Dim before = Pdf(written)
        ' The dotted path is followed by late-bound property gets starting at the application:
        ' "仮使用認定申請書.第二面.その他の建築主_設置者又は築造主" reads 仮使用認定申請書, then 第二面, then the list, which is then
        ' cast to IList.
        Dim owners = CType(list.Split("."c).Aggregate(CObj(ctl.申請書), Function(o, n) CallByName(o, n, CallType.Get)), IList)
        ' The extra person goes straight onto the entity, and the save button writes it out before
        ' the second run.
        owners.Add(New 建築主_設置者_築造主 With {.番号 = 1, .氏名 = "乙野花子"})
        Click(ctl, "Button_保存")
        ViaCheckPassed(ctl, output)
        Dim after = Pdf(written)
        Assert.Equal({False, False, True, True}, offered)
        Assert.DoesNotContain("乙野花子", before.Text)
        Assert.Contains("乙野花子", after.Text)
        ' The added person needs exactly one more page.
        Assert.Equal(before.Pages + 1, after.Pages)
    End Sub

    <Fact>
    Public Sub 中間検査申請書の作成は申請書と委任状の頁をプレビューに示す()
        Dim ctl = Saved(2, 1, Sub(a)
                                  a.中間検査申請書.第二面.工事施工者.氏名 = "中間施工"
                                  a.委任状.委任先.氏名 = "委任先一郎"
                              End Sub)
        ' For this kind the button leads straight to a preview with no print dialog, and the text
        ' must contain values from both the application and the power of attorney.
        Dim text = PreviewText(ctl, "Button_書面申請書等作成")
        Assert.Contains("中間施工", text)
        Assert.Contains("委任先一郎", text)
    End Sub

    <Fact>
    Public Sub 完了検査申請書の作成は申請書の頁をプレビューに示す()
        Dim ctl = Saved(3, 1, Sub(a) a.完了検査申請書.第二面.工事施工者.氏名 = "完了施工")
        Assert.Contains("完了施工", PreviewText(ctl, "Button_電子申請書等作成"))
    End Sub

    <Fact>
    Public Sub 工作物と工作物2の作成は申請書の頁をプレビューに示す()
        ' The same check is made on two divisions, one through each creation button.
        Dim ctl = Saved(1, 3, Sub(a) a.確認申請書_工作物.第二面.築造主.氏名 = "築造一郎")
        Assert.Contains("築造一郎", PreviewText(ctl, "Button_書面申請書等作成"))
        ctl = Saved(1, 4, Sub(a) a.確認申請書_工作物2.第二面.築造主.氏名 = "築造二郎")
        Assert.Contains("築造二郎", PreviewText(ctl, "Button_電子申請書等作成"))
    End Sub

    <Fact>
    Public Sub 帳票を選ばなければメッセージを示し何も出力しない()
        Dim ctl = Saved(1, 1)
        ' -1 tells "the lambda never ran" apart from the 0 that PreviewPages returns when no
        ' preview opens.
        Dim preview = -1
        ViaCheckPassed(ctl, Sub(d)
                                ' With every form cleared and only the application file ticked,
                                ' the output is refused.
                                d.AllUnSelectButton.PerformClick()
                                d.CheckBox_申請ファイル.Checked = True
                                d.OutputButton.PerformClick()
                                preview = PreviewPages(d)
                            End Sub)
        Assert.Equal(0, preview)
        ' The output attempt and the preview attempt each show Error007, so it appears exactly
        ' twice; the empty folder shows that the application file was not written either.
        Assert.Equal(2, _messages.Where(Function(m) m.Contains(Messages.Error007)).Count())
        Assert.Empty(Directory.GetFiles(_out))
    End Sub

    <Fact>
    Public Sub 第五面は統合した階を下の階の行に範囲で示す()
        Dim ctl = Saved(1, 1, Sub(a)
                                  Dim b As New 確認申請書_建築物_建築物別概要 With {.番号 = 1}
                                  For n = 1 To 2
                                      ' Floor 1 gets 統合 = False and floor 2 gets True, so floor 2
                                      ' is merged into the row below it.
                                      b.床面積.階別.Add(New 確認申請書_建築物_建築物別概要_床面積_階 With {.番号 = n, .階種別 = "F", .階名 = CStr(n), .統合 = (n = 2)})
                                      a.確認申請書_建築物.第五面.Add(New 確認申請書_建築物_建築物の階別概要 With {.番号 = n, .棟番号 = 1, .階種別 = "F", .階 = CStr(n)})
                                  Next
                                  a.確認申請書_建築物.第四面.Add(b)
                              End Sub)
        ViaCheckPassed(ctl, Sub(d)
                                d.AllUnSelectButton.PerformClick()
                                Tick(d, "CheckBox_確認申請書_建築物_第五面")
                                d.OutputButton.PerformClick()
                            End Sub)
        Dim text = Pdf(Directory.GetFiles(_out, "*.pdf").Single()).Text
        ' The range uses full-width spaces, and no line may start with floor 2 alone.
        Assert.Contains("1　階　～　2　階", text)
        Assert.DoesNotContain(vbLf & "2　階", text)
    End Sub
End Class
