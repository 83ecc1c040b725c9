' Prepares an application-form editing control when it loads: it resets the menu grid, shows the
' property name and, for a new application, fills in defaults that depend on the application kind
' (申請書種別) and category (区分). Those defaults mark the delegated task, set the inspection body to
' 他機関 or 当機関 according to AppSettings.GetCapsNetEnabled, and tick the matching category box. It
' then looks in the index XML for an earlier application of the same property and, if the user
' agrees, passes that file's path to a 申請書データ読込ダイアログ built over the current 申請書. Fourth-face lists
' for intermediate and completion forms and CreateClone follow, and any exception stops the
' remaining steps and goes to OnError.
Partial Public Class RequestInputControl
    Inherits MasterControl
    Implements 物件更新IF

    ''' <summary>
    ''' Handles the base Load event, so it runs when the control first loads; _申請書 must already be
    ''' set before then, because its 基本情報 is read at once.
    ''' </summary>
    Private Sub InputCommonControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            With ControlMenuDataGridView
                .Rows.Clear()
                .RowTemplate.Height = gridRowHeight
                .CellBorderStyle = DataGridViewCellBorderStyle.None
            End With
            ' For a new application, the back-to-list button is disabled when the index file
            ' exists but holds no 物件 element with this 物件ID. If the file is missing, the button
            ' keeps its current state.
            If CType(Me._申請書, Entity.申請書).基本情報.新規フラグ = True Then
                Dim indexFilePath = AppSettings.GetIndexFilePath
                If System.IO.File.Exists(indexFilePath) Then
                    Dim DoCount = System.Xml.Linq.XElement.Load(indexFilePath).Elements("物件").Where(Function(db) db.<物件ID>.Value = 申請書.基本情報.物件ID).Count
                    If DoCount = 0 Then
                        Button_一覧に戻る.Enabled = False
                    End If
                End If
            End If

            If Not Me.申請書 Is Nothing Then
                Me.Label_物件名.Text = Me.申請書.基本情報.物件名
            End If

            Dim xd As IEnumerable(Of XElement)
            Dim 前回データxd As XElement
            ' The defaults below are written only for a new application, so reopening a saved one
            ' leaves its stored values untouched.
            If CType(Me._申請書, Entity.申請書).基本情報.新規フラグ = True Then
                Dim 検査機関Entity As New Entity.検査機関()
                Dim d = CType(Me._申請書, Entity.申請書).基本情報.申請書種別
                If d = GlobalConst.申請書種別.確認申請書 OrElse d = GlobalConst.申請書種別.計画変更確認申請書 Then

                    ' A plan-change confirmation delegates both the confirmation and the
                    ' plan-change tasks, while a plain confirmation delegates only the
                    ' confirmation task.
                    If (CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書) Then
                        CType(Me._申請書, Entity.申請書).委任状.委任する業務.確認申請業務 = True
                    ElseIf (CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) Then
                        CType(Me._申請書, Entity.申請書).委任状.委任する業務.確認申請業務 = True
                        CType(Me._申請書, Entity.申請書).委任状.委任する業務.計画変更確認申請業務 = True
                    End If
                    '計画変更確認申請の場合に計画変更第一面の検査機関の設定を行う。
                    If (CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) Then
                        Dim 計画変更 As Entity.計画変更
                        ' The 計画変更 block sits on a different entity subclass for each 区分, so each
                        ' DirectCast must match the 区分. A mismatched cast throws
                        ' InvalidCastException, which ends in the Catch below.
                        Select Case CType(Me._申請書, Entity.申請書).基本情報.区分
                            Case GlobalConst.区分.建築物
                                計画変更 = DirectCast(Me._申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第一面.計画変更
                            Case GlobalConst.区分.昇降機
                                計画変更 = DirectCast(Me._申請書, Entity.申請書_確認申請書_昇降機).確認申請書_昇降機.第一面.計画変更
                            Case GlobalConst.区分.工作物
                                計画変更 = DirectCast(Me._申請書, Entity.申請書_確認申請書_工作物).確認申請書_工作物.第一面.計画変更
                            Case GlobalConst.区分.工作物２
                                計画変更 = DirectCast(Me._申請書, Entity.申請書_確認申請書_工作物2).確認申請書_工作物2.第一面.計画変更
                            Case GlobalConst.区分.昇降機以外の建築設備
                                計画変更 = DirectCast(Me._申請書, Entity.申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第一面.計画変更
                            Case Else
                                計画変更 = Nothing
                        End Select
                        計画変更.検査機関 = If(AppSettings.GetCapsNetEnabled, GlobalConst.検査機関.他機関.ToString("D"), GlobalConst.検査機関.当機関.ToString("D"))
                        ' 検査機関 stores the enum's numeric text from ToString("D"): 他機関 when
                        ' GetCapsNetEnabled is true and 当機関 otherwise. Only in the 当機関 case are
                        ' the issuer's representative and organization copied from UserConfig.
                        If Not AppSettings.GetCapsNetEnabled Then
                            計画変更.確認済証交付者_代表者名 = AppSettings.UserConfig.Representative
                            計画変更.確認済証交付者_機関名 = AppSettings.UserConfig.Organization
                        End If
                    End If
                ElseIf d = GlobalConst.申請書種別.中間検査申請書 Then
                    CType(Me._申請書, Entity.申請書).委任状.委任する業務.中間検査申請業務 = True
                    With DirectCast(Me._申請書, Entity.申請書_中間検査申請書)
                        .中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = CType(Me._申請書, Entity.申請書).基本情報.物件名
                        .中間検査申請書.第三面.検査機関 = If(AppSettings.GetCapsNetEnabled, GlobalConst.検査機関.他機関.ToString("D"), GlobalConst.検査機関.当機関.ToString("D"))
                        If Not AppSettings.GetCapsNetEnabled Then
                            .中間検査申請書.第三面.確認済証交付者 = AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative
                        End If
                        Dim d2 = CType(Me._申請書, Entity.申請書).基本情報.区分
                        ' One inspected-item box is ticked for each of the five listed 区分; any
                        ' other 区分 ticks none.
                        Select Case d2
                            Case GlobalConst.区分.建築物
                                .中間検査申請書.第一面.検査を申請する建築物等.建築物 = True
                            Case GlobalConst.区分.昇降機
                                .中間検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機 = True
                            Case GlobalConst.区分.工作物
                                .中間検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項 = True
                            Case GlobalConst.区分.工作物２
                                .中間検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項 = True
                            Case GlobalConst.区分.昇降機以外の建築設備
                                .中間検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 = True
                        End Select
                    End With
                ElseIf d = GlobalConst.申請書種別.完了検査申請書 Then
                    ' Completion inspection repeats the intermediate steps on the 完了検査申請書 entity.
                    CType(Me._申請書, Entity.申請書).委任状.委任する業務.完了検査申請業務 = True
                    With DirectCast(Me._申請書, Entity.申請書_完了検査申請書)
                        .完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = CType(Me._申請書, Entity.申請書).基本情報.物件名
                        .完了検査申請書.第三面.検査機関 = If(AppSettings.GetCapsNetEnabled, GlobalConst.検査機関.他機関.ToString("D"), GlobalConst.検査機関.当機関.ToString("D"))
                        If Not AppSettings.GetCapsNetEnabled Then
                            .完了検査申請書.第三面.確認済証交付者 = AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative
                        End If
                        Dim d2 = CType(Me._申請書, Entity.申請書).基本情報.区分
                        Select Case d2
                            Case GlobalConst.区分.建築物
                                .完了検査申請書.第一面.検査を申請する建築物等.建築物 = True
                            Case GlobalConst.区分.昇降機
                                .完了検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機 = True
                            Case GlobalConst.区分.工作物
                                .完了検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項 = True
                            Case GlobalConst.区分.工作物２
                                .完了検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項 = True
                            Case GlobalConst.区分.昇降機以外の建築設備
                                .完了検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 = True
                        End Select
                    End With
                ElseIf d = GlobalConst.申請書種別.仮使用認定申請書 Then
                    ' Temporary-use approval sets no remarks name, and its inspection body and
                    ' issuer sit under the second face's 建築確認 rather than on a third face.
                    CType(Me._申請書, Entity.申請書).委任状.委任する業務.仮使用認定申請業務 = True
                    With DirectCast(Me._申請書, Entity.申請書_仮使用認定申請書)
                        .仮使用認定申請書.第二面.建築確認.検査機関 = If(AppSettings.GetCapsNetEnabled, GlobalConst.検査機関.他機関.ToString("D"), GlobalConst.検査機関.当機関.ToString("D"))
                        If Not AppSettings.GetCapsNetEnabled Then
                            .仮使用認定申請書.第二面.建築確認.確認済証交付者 = AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative
                        End If
                        Dim d2 = CType(Me._申請書, Entity.申請書).基本情報.区分
                        Select Case d2
                            Case GlobalConst.区分.建築物
                                .仮使用認定申請書.第一面.検査を申請する建築物等.建築物 = True
                            Case GlobalConst.区分.昇降機
                                .仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機 = True
                            Case GlobalConst.区分.工作物
                                .仮使用認定申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項 = True
                            Case GlobalConst.区分.工作物２
                                .仮使用認定申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項 = True
                            Case GlobalConst.区分.昇降機以外の建築設備
                                .仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 = True
                        End Select
                    End With
                End If
                ' xd holds the index's 物件 elements for this property, with earlier applications
                ' nested under a child named by GlobalConst.Get区分名 and then as 申請書 elements. The
                ' sorted picks below order by 本申請フラグ first and then by 申請書ID, both compared as
                ' text, so "9" ranks above "10". An intermediate inspection borrows the newest
                ' plan-change record, not an earlier intermediate one.
                xd = System.Xml.Linq.XElement.Load(AppSettings.GetIndexFilePath).Elements("物件").Where(Function(db) db.<物件ID>.Value = CType(Me._申請書, Entity.申請書).基本情報.物件ID)

                '前回のデータを読み込み
                Dim 区分 = CType(Me._申請書, Entity.申請書).基本情報.区分
                ' Completion inspection takes an earlier plan-change or intermediate application of the
                ' same 区分 in the index (by 申請書種別). Matches are sorted descending by 申請書ID, so the
                ' newest comes first.
                If CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                    前回データxd = xd.Elements(GlobalConst.Get区分名(区分)).Elements("申請書").Where(Function(db) (db.<申請書種別>.Value = GlobalConst.申請書種別.計画変更確認申請書 OrElse (db.<申請書種別>.Value = GlobalConst.申請書種別.中間検査申請書))).Select(Function(db) db).OrderByDescending(Function(db) db.<本申請フラグ>.Value).ThenByDescending(Function(db) db.<申請書ID>.Value).FirstOrDefault
                ElseIf CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
                    前回データxd = xd.Elements(GlobalConst.Get区分名(区分)).Elements("申請書").Where(Function(db) db.<申請書種別>.Value = GlobalConst.申請書種別.仮使用認定申請書).Select(Function(db) db).OrderByDescending(Function(db) db.<本申請フラグ>.Value).ThenByDescending(Function(db) db.<申請書ID>.Value).FirstOrDefault
                ElseIf CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                    前回データxd = xd.Elements(GlobalConst.Get区分名(区分)).Elements("申請書").Where(Function(db) db.<申請書種別>.Value = GlobalConst.申請書種別.計画変更確認申請書).Select(Function(db) db).OrderByDescending(Function(db) db.<本申請フラグ>.Value).ThenByDescending(Function(db) db.<申請書ID>.Value).FirstOrDefault
                ElseIf CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                    前回データxd = xd.Elements(GlobalConst.Get区分名(区分)).Elements("申請書").Where(Function(db) db.<申請書種別>.Value = GlobalConst.申請書種別.計画変更確認申請書).Select(Function(db) db).OrderByDescending(Function(db) db.<本申請フラグ>.Value).ThenByDescending(Function(db) db.<申請書ID>.Value).FirstOrDefault
                ElseIf CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 Then
                    ' A building confirmation borrows data only when none of the three
                    ' HasExectingGenre checks is true. In that case it takes the first 工作物
                    ' confirmation in document order, without sorting. When any check is true, the
                    ' empty Then leaves 前回データxd as Nothing.
                    If 区分 = GlobalConst.区分.建築物 Then
                        If HasExectingGenre(xd, GlobalConst.区分.建築物, GlobalConst.申請書種別.計画変更確認申請書) OrElse
                            HasExectingGenre(xd, GlobalConst.区分.建築物, GlobalConst.申請書種別.中間検査申請書) OrElse
                            HasExectingGenre(xd, GlobalConst.区分.建築物, GlobalConst.申請書種別.完了検査申請書) Then
                        Else
                            前回データxd = xd.Elements(GlobalConst.Get区分名(GlobalConst.区分.工作物)).Elements("申請書").Where(Function(db) db.<申請書種別>.Value = GlobalConst.申請書種別.確認申請書).Select(Function(db) db).FirstOrDefault
                        End If
                    End If
                    ' This mirrors the building case in the other direction. A 工作物 confirmation
                    ' borrows the building confirmation, and falls back to the building plan-change record
                    ' when none is found. Other 区分 values never get an earlier record here.
                    If 区分 = GlobalConst.区分.工作物 Then
                        If HasExectingGenre(xd, GlobalConst.区分.工作物, GlobalConst.申請書種別.計画変更確認申請書) OrElse
                           HasExectingGenre(xd, GlobalConst.区分.工作物, GlobalConst.申請書種別.中間検査申請書) OrElse
                           HasExectingGenre(xd, GlobalConst.区分.工作物, GlobalConst.申請書種別.完了検査申請書) Then
                        Else
                            前回データxd = xd.Elements(GlobalConst.Get区分名(GlobalConst.区分.建築物)).Elements("申請書").Where(Function(db) db.<申請書種別>.Value = GlobalConst.申請書種別.確認申請書).Select(Function(db) db).FirstOrDefault
                            ' The sorted building plan-change lookup runs only when the building
                            ' has no confirmation record at all. The confirmation lookup before it
                            ' takes the first match in document order.
                            If 前回データxd Is Nothing Then
                                前回データxd = xd.Elements(GlobalConst.Get区分名(GlobalConst.区分.建築物)).Elements("申請書").Where(Function(db) db.<申請書種別>.Value = GlobalConst.申請書種別.計画変更確認申請書).Select(Function(db) db).OrderByDescending(Function(db) db.<本申請フラグ>.Value).ThenByDescending(Function(db) db.<申請書ID>.Value).FirstOrDefault
                            End If
                        End If
                    End If
                Else
                    前回データxd = Nothing
                End If
                ' When no earlier record was found, the user is not asked and the load goes
                ' straight on.
                If 前回データxd Is Nothing Then
                Else
                    If MessageBox.Show(Me, "前回の申請書のデータを読み込みますか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Dim frm As New 申請書データ読込ダイアログ(Me._申請書)
                        ' The path is DataPath, then 物件ID, then the local name of the record's
                        ' parent 区分 element, then 申請書ID plus ".xml". For example, a record with ID
                        ' 5 under an element named X gives DataPath\物件ID\X\5.xml.
                        Dim path = System.IO.Path.Combine(AppSettings.UserConfig.DataPath, CType(Me.申請書, Entity.申請書).基本情報.物件ID)
                        path = System.IO.Path.Combine(path, 前回データxd.Parent.Name.LocalName)
                        path = System.IO.Path.Combine(path, 前回データxd.Elements("申請書ID").Value & ".xml")
                        ' ReadXml receives the path with both flags False, and the dialog is
                        ' disposed right afterwards without being shown here.
                        frm.ReadXml(path, False, False)
                        frm.Dispose()
                    End If
                End If

                ' This runs after the optional load, so the current 物件名 is written into the
                ' second-face remarks last for building, 工作物 and 工作物２ confirmations. Other 区分 keep
                ' their existing remarks.
                If CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                    '建築物の場合最終に作成された基本情報の物件名を参照する。
                    If CType(Me._申請書, Entity.申請書).基本情報.区分 = GlobalConst.区分.建築物 Then
                        DirectCast(Me._申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第二面.備考.建築物の名称又は工事名 = CType(Me._申請書, Entity.申請書).基本情報.物件名
                    ElseIf CType(Me._申請書, Entity.申請書).基本情報.区分 = GlobalConst.区分.工作物 Then
                        DirectCast(Me._申請書, Entity.申請書_確認申請書_工作物).確認申請書_工作物.第二面.備考.工作物の名称又は工事名 = CType(Me._申請書, Entity.申請書).基本情報.物件名
                    ElseIf CType(Me._申請書, Entity.申請書).基本情報.区分 = GlobalConst.区分.工作物２ Then
                        DirectCast(Me._申請書, Entity.申請書_確認申請書_工作物2).確認申請書_工作物2.第二面.備考.工作物の名称又は工事名 = CType(Me._申請書, Entity.申請書).基本情報.物件名
                    End If
                End If
            End If

            ' Runs for new and saved applications alike. The fourth-face screen is created over
            ' the intermediate or completion 申請書 only to call CreateEntityList, and is then
            ' disposed.
            If CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                With New 申請書作成画面_中間検査申請書_第四面(CType(Me._申請書, Entity.申請書_中間検査申請書))
                    .CreateEntityList()
                    .Dispose()
                End With
            ElseIf CType(Me._申請書, Entity.申請書).基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                With New 申請書作成画面_完了検査申請書_第四面(CType(Me._申請書, Entity.申請書_完了検査申請書))
                    .CreateEntityList()
                    .Dispose()
                End With
            End If
            ' CreateClone runs after every default and any loaded data are in place. An exception
            ' anywhere above skips it, because control jumps to the Catch.
            CreateClone()
        Catch ex As Exception
            ' Any exception from the steps above ends the load here and is passed to OnError with
            ' True.
            OnError(ex, True)
        End Try
    End Sub
End Class
