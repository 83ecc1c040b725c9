Partial Public Class 印刷ダイアログ_確認申請書_建築物
    Inherits CALMETRO.印刷ダイアログ

#Region "定数"

#End Region

#Region "チェックボックス定義"


#End Region

    ''' <summary>
    ''' Runs once when the dialog loads and reads the saved application data. It enables a
    ''' supplementary-sheet box only when the data holds enough entries for that sheet, and disables
    ''' a page box when its page element is empty. The click handlers below tick only enabled boxes
    ''' through CheckedChange, so the Enabled state set here decides which sheets get ticked
    ''' together.
    ''' </summary>
    Private Sub 印刷ダイアログ_確認申請書_建築物_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' When the saved file is missing, nothing here runs, so the supplementary options stay
            ' as they were.
            If System.IO.File.Exists(_xmlPath) = True Then
                CheckBox_申請ファイル.Enabled = True

                ' The whole file is parsed here; malformed XML throws and goes straight to the
                ' Catch, so none of the options below are changed.
                Dim xmlEle As System.Xml.Linq.XElement = System.Xml.Linq.XElement.Load(_xmlPath)

                ' Value on an element sequence reads the first matching element; when none exists
                ' it yields Nothing.
                Dim 申請区分 As Integer = GlobalConst.Get申請区分(xmlEle.Elements("基本情報").Elements("申請区分").Value)
                ' Convert.ToInt32 throws on non-numeric text. That throw skips all the remaining
                ' option checks.
                Dim 区分 As Integer = Convert.ToInt32(xmlEle.Elements("基本情報").Elements("区分").Value)
                ' Convert.ToInt32 turns a Nothing string into 0, so a missing element gives 0 here
                ' rather than an exception.
                Dim 申請書種別 As Integer = Convert.ToInt32(xmlEle.Elements("基本情報").Elements("申請書種別").Value)
                ' Builds the main box caption as kind name followed by the category name in
                ' full-width parentheses, both looked up from the two codes just read.
                CheckBox_確認申請書_建築物.Text = String.Format("{0}（{1}）", GlobalConst.Get申請書種別名(申請区分, 申請書種別), GlobalConst.Get区分名(区分))

                'xmlデータを元に、メニューの項目を編集する

                'その他の建築主
                If xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("その他の建築主").Elements("建築主").Count >= 1 Then
                    ' One other owner is enough: a count of 1 or more enables both the application
                    ' form's sheet and the plan summary's sheet.
                    Me.CheckBox_確認申請書_建築物_別紙_他の建築主.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_他の建築主.Enabled = True
                End If

                'その他の設計者
                If xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("その他の設計者").Elements("設計者").Count >= 4 Then
                    ' The threshold is four entries: three other designers leave both sheets as
                    ' they were, four enable them.
                    Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_その他の設計者.Enabled = True
                End If

                '構造設備一級建築士
                If xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の2第1項の表示をした者").Elements("構造-設計").Count >= 2 AndAlso _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の2第1項の表示をした者チェック").Value = "1" OrElse _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の2第3項の表示をした者").Elements("構造-法適合").Count >= 2 AndAlso _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の2第3項の表示をした者チェック").Value = "1" OrElse _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の3第1項の表示をした者").Elements("設備-設計").Count >= 4 AndAlso _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の3第1項の表示をした者チェック").Value = "1" OrElse _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の3第3項の表示をした者").Elements("設備-法適合").Count >= 4 AndAlso _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("構造設備設計一級建築士である旨の表示をした者").Elements("建築士法第20条の3第3項の表示をした者チェック").Value = "1" Then
                    ' AndAlso binds tighter than OrElse, so each count is paired with its own
                    ' check flag. Either sheet is enabled when any one pair holds: two structural
                    ' entries, or four equipment entries, each with its flag "1".
                    Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Enabled = True
                End If

                'その他の建築設備の設計に関し意見を聴いた者
                If xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("その他の建築設備の設計に関し意見を聴いた者").Elements("建築設備の設計に関し意見を聴いた者").Count >= 4 Then
                    ' Same threshold of four as the other designers, applied to the people
                    ' consulted on building equipment.
                    Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Enabled = True
                End If

                'その他の工事監理者
                If xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("その他の工事監理者").Elements("工事監理者").Count >= 4 AndAlso _
                    xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("工事監理者").Elements("未定フラグ").Value <> "1" Then
                    ' A missing undecided flag makes Value Nothing, and Nothing <> "1" is True, so
                    ' only an explicit "1" blocks these sheets even when four or more supervisors
                    ' are listed.
                    Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.Enabled = True
                End If

                '他の工事施工者
                If xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("その他の工事施工者").Elements("工事施工者").Count >= 1 AndAlso _
                xmlEle.Elements("確認申請書_建築物").Elements("第二面").Elements("工事施工者").Elements("未定フラグ").Value <> "1" Then
                    ' Unlike the supervisors, a single other contractor is enough here, again
                    ' unless the contractor's undecided flag is "1".
                    Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_他の工事施工者.Enabled = True
                End If

                '他の許可 認定等
                If xmlEle.Elements("確認申請書_建築物").Elements("第三面").Elements("許可_認定等").Elements("許可_認定等").Count >= 5 Then
                    ' Five or more permit or approval entries are needed before the sheet is
                    ' offered.
                    Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_他の許可認定等.Enabled = True
                End If

                '他の特定工程工事終了予定年月日
                If xmlEle.Elements("確認申請書_建築物").Elements("第三面").Elements("特定工程工事終了予定年月日チェック").Value = "1" AndAlso _
                xmlEle.Elements("確認申請書_建築物").Elements("第三面").Elements("特定工程工事終了予定年月日").Elements("特定工程工事終了予定年月日").Count >= 4 Then
                    ' The flag is tested first, so four or more dates are ignored unless the
                    ' specified-process flag is "1".
                    Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Enabled = True
                    Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Enabled = True
                End If


                'チェックボックスを使用には、第四面に記載があるか
                If xmlEle.Elements("確認申請書_建築物").Elements("第四面").Count <= 1 AndAlso xmlEle.Elements("確認申請書_建築物").Elements("第四面")(0).IsEmpty = True Then
                    ' IsEmpty is True only for an element with no content at all, as in a
                    ' self-closing tag; an element holding only an empty string still counts as
                    ' written and leaves the box usable.
                    Me.CheckBox_確認申請書_建築物_第四面.Enabled = False 'なしなら、チェックボックスを消す
                End If

                '他の床面積
                For i As Integer = 1 To xmlEle.Elements("確認申請書_建築物").Elements("第四面").Elements("建築物別概要").Count
                    ' Each building summary is checked in turn; its floor count is compared with
                    ' the starting row constant, so a building with fewer floors than that adds no
                    ' sheet.
                    If xmlEle.Elements("確認申請書_建築物").Elements("第四面").Elements("建築物別概要")(i - 1).Elements("床面積").Elements("階別").Elements("階").Count >= OutputStart_確認申請書_建築物_床面積 Then
                        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.Enabled = True
                        ' One building over the limit is enough, so the remaining buildings are
                        ' not examined.
                        Exit For
                    End If
                Next

                'チェックボックスを使用には、第五面に記載があるか
                If xmlEle.Elements("確認申請書_建築物").Elements("第五面").Count <= 1 AndAlso xmlEle.Elements("確認申請書_建築物").Elements("第五面")(0).IsEmpty = True Then
                    ' Same empty-element test as the fourth page, applied to the fifth page.
                    Me.CheckBox_確認申請書_建築物_第五面.Enabled = False 'なしなら、チェックボックスを消す
                End If

                'チェックボックスを使用には、第六面に記載があるか
                If xmlEle.Elements("確認申請書_建築物").Elements("第六面").Count <= 1 AndAlso xmlEle.Elements("確認申請書_建築物").Elements("第六面")(0).IsEmpty = True Then
                    ' Same empty-element test, applied to the sixth page.
                    Me.CheckBox_確認申請書_建築物_第六面.Enabled = False 'なしなら、チェックボックスを消す
                End If

                'チェックボックスを使用には、昇降機の概要に記載があるか
                If xmlEle.Elements("確認申請書_建築物").Elements("昇降機の概要リスト").Count <= 1 AndAlso xmlEle.Elements("確認申請書_建築物").Elements("昇降機の概要リスト")(0).IsEmpty = True Then
                    ' Same empty-element test, applied to the elevator overview list.
                    Me.CheckBox_確認申請書_建築物_昇降機の概要.Enabled = False 'なしなら、チェックボックスを消す
                End If

                '委任状
                If xmlEle.Elements("委任状").Elements("その他の委任者").Elements("委任者").Count >= 3 Then
                    ' The power of attorney sheet needs three or more other delegators; this box
                    ' has no plan-summary counterpart.
                    Me.CheckBox_委任状_別紙_その他の委任者.Enabled = True
                End If

            End If
        Catch ex As Exception
            ' Any options enabled before the exception stay enabled.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any detailed option is ticked. The three main documents and the
    ''' application-file option are left out, so ticking only those does not count.
    ''' </summary>
    Protected Overrides Function CheckBoxCheck() As Boolean
        ' Only direct children of the form are scanned. Check boxes placed inside containers are
        ' not visited.
        For Each ctrl As Control In Me.Controls
            ' Excludes the three main document boxes and the application-file box by reference, so
            ' only page and sheet boxes decide the result.
            If ctrl IsNot Me.CheckBox_確認申請書_建築物 AndAlso ctrl IsNot Me.CheckBox_建築計画概要書 AndAlso ctrl IsNot Me.CheckBox_建築工事届 AndAlso _
                ctrl IsNot Me.CheckBox_申請ファイル AndAlso TypeOf (ctrl) Is CheckBox Then
                If DirectCast(ctrl, CheckBox).Checked = True Then
                    ' Returns on the first ticked box found; the order of the remaining controls
                    ' does not matter.
                    Return True
                End If
            End If
        Next
        ' Reached when no other check box is ticked, including when the form has none.
        Return False
    End Function

    ''' <summary>
    ''' クリックイベント　確認申請書（各面と選択可能な別紙を連動）
    ''' </summary>
    Private Sub CheckBox_確認申請書_建築物_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_建築物.Click
        Try
            ' The main box's new state is pushed down both ways: ticking ticks its pages and
            ' sheets, unticking unticks them.
            Dim check As Boolean = Me.CheckBox_確認申請書_建築物.Checked
            ' Disabled page boxes, such as an empty fourth page, keep their state because
            ' CheckedChange skips them.
            CheckedChange(check, Me.CheckBox_確認申請書_建築物_第一面, Me.CheckBox_確認申請書_建築物_第二面, Me.CheckBox_確認申請書_建築物_第三面, Me.CheckBox_確認申請書_建築物_第四面, _
                          Me.CheckBox_確認申請書_建築物_第五面, Me.CheckBox_確認申請書_建築物_第六面, Me.CheckBox_確認申請書_建築物_昇降機の概要)
            CheckedChange(check, 確認申請書_第二面_別紙)
            ' The floor-area sheet belongs to the fourth page, so it is linked here and in the
            ' fourth-page handler but not in the third-page handler.
            CheckedChange(check, Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等, Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日, Me.CheckBox_確認申請書_建築物_別紙_他の床面積)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　確認申請書第二面（チェック時に第二面の別紙も選択）</summary>
    Private Sub CheckBox_確認申請書_建築物_第二面_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_建築物_第二面.Click
        Try
            ' Only ticking propagates; unticking the second page leaves its sheets ticked.
            If Me.CheckBox_確認申請書_建築物_第二面.Checked Then CheckedChange(True, 確認申請書_第二面_別紙)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　確認申請書第三面（チェック時に第三面の別紙も選択）</summary>
    Private Sub CheckBox_確認申請書_建築物_第三面_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_建築物_第三面.Click
        Try
            ' Ticks only the two sheets that belong to the third page, and only those that are
            ' enabled.
            If Me.CheckBox_確認申請書_建築物_第三面.Checked Then CheckedChange(True, Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等, Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　確認申請書第四面（チェック時に別紙（他の床面積）も選択）</summary>
    Private Sub CheckBox_確認申請書_建築物_第四面_Click(sender As Object, e As EventArgs) Handles CheckBox_確認申請書_建築物_第四面.Click
        Try
            ' Only the floor-area sheet follows the fourth page, and only when the page is ticked.
            If Me.CheckBox_確認申請書_建築物_第四面.Checked Then CheckedChange(True, Me.CheckBox_確認申請書_建築物_別紙_他の床面積)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　建築計画概要書（各面と選択可能な別紙を連動）</summary>
    Private Sub CheckBox_建築計画概要書_Click(sender As Object, e As EventArgs) Handles CheckBox_建築計画概要書.Click
        Try
            ' Mirrors the application form handler for the three plan summary pages; there is no
            ' floor-area sheet on this side.
            Dim check As Boolean = Me.CheckBox_建築計画概要書.Checked
            CheckedChange(check, Me.CheckBox_建築計画概要書_第一面, Me.CheckBox_建築計画概要書_第二面, Me.CheckBox_建築計画概要書_第三面)
            CheckedChange(check, 建築計画概要書_第一面_別紙)
            CheckedChange(check, Me.CheckBox_建築計画概要書_別紙_他の許可認定等, Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　建築計画概要書第一面（チェック時に第一面の別紙も選択）</summary>
    Private Sub CheckBox_建築計画概要書_第一面_Click(sender As Object, e As EventArgs) Handles CheckBox_建築計画概要書_第一面.Click
        Try
            ' The plan summary's first page carries the same six people sheets that the
            ' application form puts on its second page.
            If Me.CheckBox_建築計画概要書_第一面.Checked Then CheckedChange(True, 建築計画概要書_第一面_別紙)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　建築計画概要書第二面（チェック時に第二面の別紙も選択）</summary>
    Private Sub CheckBox_建築計画概要書_第二面_Click(sender As Object, e As EventArgs) Handles CheckBox_建築計画概要書_第二面.Click
        Try
            ' Only ticking propagates, as with the application form's third page.
            If Me.CheckBox_建築計画概要書_第二面.Checked Then CheckedChange(True, Me.CheckBox_建築計画概要書_別紙_他の許可認定等, Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>クリックイベント　委任状（チェック時に別紙（その他の委任者）も選択）</summary>
    Private Sub CheckBox_委任状_Click(sender As Object, e As EventArgs) Handles CheckBox_委任状.Click
        Try
            ' Ticks the other-delegators sheet only if the load step enabled it.
            If Me.CheckBox_委任状.Checked Then CheckedChange(True, Me.CheckBox_委任状_別紙_その他の委任者)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>確認申請書第二面の別紙</summary>
    Private ReadOnly Property 確認申請書_第二面_別紙 As NormalCheckBox()
        Get
            ' A new array is built on each read, holding the six people-related sheets in the same
            ' order as the plan summary list.
            Return {Me.CheckBox_確認申請書_建築物_別紙_他の建築主, Me.CheckBox_確認申請書_建築物_別紙_その他の設計者, Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの, _
                    Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者, Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者, Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者}
        End Get
    End Property

    ''' <summary>建築計画概要書第一面の別紙</summary>
    Private ReadOnly Property 建築計画概要書_第一面_別紙 As NormalCheckBox()
        Get
            ' Counterpart list for the plan summary, kept in the same order as the application
            ' form's second-page sheets.
            Return {Me.CheckBox_建築計画概要書_別紙_他の建築主, Me.CheckBox_建築計画概要書_別紙_その他の設計者, Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者, _
                    Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者, Me.CheckBox_建築計画概要書_別紙_その他の工事監理者, Me.CheckBox_建築計画概要書_別紙_他の工事施工者}
        End Get
    End Property

    ''' <summary>連動チェック：選択可能（Enabled）なチェックボックスだけを check にします。</summary>
    Private Sub CheckedChange(ByVal check As Boolean, ByVal ParamArray boxes() As NormalCheckBox)
        For Each box As NormalCheckBox In boxes
            ' Disabled boxes are left untouched whatever check is, so a False pass unticks only
            ' the enabled ones.
            If box.Enabled Then box.Checked = check
        Next
    End Sub
End Class
