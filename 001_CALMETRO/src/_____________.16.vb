' Loads data into the dialog's current _申請書 from either a saved .calmetro XML file or an Excel
' workbook. The XML path accepts only a file with the same 区分, and a 申請書種別 allowed by the chain
' 確認申請書 → 計画変更確認申請書 → 中間検査申請書 → 完了検査申請書, then passes the file to ReadXml. The Excel path opens the
' workbook into the shared _excelLibrary field and reads a version and genre code. It then picks a
' definition XML from the template path and reads the cells either straight into _申請書 or into a
' temporary entity. That entity is written into a template XML and mapped across through a second
' definition. GetTitleGenre reads _excelLibrary, so ExcelOpen must have run first; the Excel
' handler's Finally closes and clears the field.
Imports System.IO
Imports CALMETRO.Entity

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

#Region "変数"

#End Region

#Region "申請ファイル読込ボタン"

    ''' <summary>
    ''' 申請ファイル読込ボタンのクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TakingButton_申請ファイル読込_Click(sender As Object, e As EventArgs) Handles TakingButton_申請ファイル読込.Click
        ' Exceptions go to OnError with True, and the Finally resets the cursor on every exit,
        ' including early exits taken before the wait cursor was set.
        Try
            ' A False result ends the handler here without a message of its own.
            If Not FileExists(TextBox_申請ファイル読込.Text) Then
                Exit Sub
            End If
            ' The comparison ignores case, so ".CALMETRO" is accepted as well.
            If String.Compare(Path.GetExtension(TextBox_申請ファイル読込.Text), ".calmetro", True) <> 0 Then
                MessageBox.Show("指定したファイルの拡張子が正しくありません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim root As XElement
            ' The whole file is parsed as XML, so a malformed file throws and is handled by
            ' OnError.
            root = Xml.Linq.XElement.Load(TextBox_申請ファイル読込.Text)
            ' 区分 stays a string and is converted with ValDouble only for the comparison below,
            ' while 申請書種別 is converted with ValInt up front.
            Dim 区分 As String = root.<基本情報>.<区分>.Value
            Dim 申請書種別 As Integer = CommonTools.ValInt(root.<基本情報>.<申請書種別>.Value)

            '現在の申請書と保存ファイルの区分が異なる場合はエラーとする
            If _申請書.基本情報.区分 <> CommonTools.ValDouble(区分) Then
                ' Nothing from the file has been applied yet, so rejecting here leaves _申請書
                ' untouched.
                MessageBox.Show("指定したファイルと区分が一致しません。" & vbCrLf & "区分が同一の申請ファイルのみ読み込むことができます。", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '申請書種別が異なる場合にはエラーとする

            '【確認済】変更管理台帳_No.35:[読込：添付ファイル選択]：申請ファイルの内容が正しくない場合、申請書種別を指定すべき
            '           該当の申請書種別のファイルであるかチェックを行うよう修正 2013/4/4
            If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 Then
                '申請書種別：確認の場合、申請書種別：確認以外はエラー
                If 申請書種別 <> GlobalConst.申請書種別.確認申請書 Then
                    ' The accepted file types widen down the chain: for example, a current 中間検査申請書
                    ' accepts 確認申請書, 計画変更確認申請書 or 中間検査申請書 files and rejects 完了検査申請書. If the
                    ' current type matches none of the four branches, no type check is made.
                    MessageBox.Show("指定したファイルの申請書が読み込み対象ではありません。" & vbCrLf & "確認申請書のファイルのみ読み込むことができます。", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                '申請書種別：確認検査の場合、申請書種別：確認または確認検査以外はエラー
                If 申請書種別 <> GlobalConst.申請書種別.確認申請書 AndAlso 申請書種別 <> GlobalConst.申請書種別.計画変更確認申請書 Then
                    MessageBox.Show("指定したファイルの申請書が読み込み対象ではありません。" & vbCrLf & "確認申請書のファイルのみ読み込むことができます。", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                '申請書種別：中間検査の場合、申請書種別：確認または確認検査または中間検査以外はエラー
                If 申請書種別 <> GlobalConst.申請書種別.確認申請書 AndAlso 申請書種別 <> GlobalConst.申請書種別.計画変更確認申請書 AndAlso 申請書種別 <> GlobalConst.申請書種別.中間検査申請書 Then
                    MessageBox.Show("指定したファイルの申請書が読み込み対象ではありません。" & vbCrLf & "確認申請書又は中間検査申請書のファイルのみ読み込むことができます。", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                '申請書種別：完了検査の場合、申請書種別：確認または確認検査または中間検査または完了検査以外はエラー
                If 申請書種別 <> GlobalConst.申請書種別.確認申請書 AndAlso 申請書種別 <> GlobalConst.申請書種別.計画変更確認申請書 AndAlso 申請書種別 <> GlobalConst.申請書種別.中間検査申請書 AndAlso 申請書種別 <> GlobalConst.申請書種別.完了検査申請書 Then
                    MessageBox.Show("指定したファイルの申請書が読み込み対象ではありません。" & vbCrLf & "確認申請書又は中間検査申請書又は完了検査申請書のファイルのみ読み込むことができます。", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If

            ' The wait cursor is set only after every check has passed, so the error messages
            ' appear with the default cursor.
            Cursor = Cursors.WaitCursor

            '確定ボタンを押下するまでデータの変更を反映しない
            ReadXml(TextBox_申請ファイル読込.Text, True, False)
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "EXCEL読込ボタン"

    ''' <summary>
    ''' Excel読込ボタンのクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>内部でバージョンチェックしており、defineファイルを二度読み込む(制御文用と複数階層入力対応)形になっている
    ''' 処理の大幅な見直しが入っていないので、確認回数を減らせる処理修正を入れ込むのが難しい</remarks>
    Private Sub TakingButton_EXCEL読込_Click(sender As Object, e As EventArgs) Handles TakingButton_EXCEL読込.Click

        ' Unlike the file handler, this handler passes False to OnError.
        Try
            Cursor = Cursors.WaitCursor

            'EXCELデータチェック
            If Not FileExists(TextBox_EXCEL読込.Text) Then
                Exit Sub
            End If

            'ファイルを開く
            ExcelOpen(TextBox_EXCEL読込.Text)

            'タイトル確認
            Dim version As String = String.Empty
            Dim titleGenre As String = String.Empty
            ' GetVersionAndTitle fills version and titleGenre by reference. On a False result the
            ' handler stops, and the Finally still closes the opened workbook.
            If Not GetVersionAndTitle(version, titleGenre) Then
                Exit Sub
            End If

            '取込に使用する申請書定義ファイルを指定
            Dim templateFileName = String.Empty

            ' SV06, SV07 and SV08 workbooks of 区分名(1) share the SV08 definition, while SV09 and
            ' SV10 each have their own. For example, genre 区分名(1) with version "SV07" gives
            ' 確認申請書_{genre}_Excel_SV08.xml. Each other 区分 accepts one exact version, and the two
            ' inspection genres accept SV06 or SV07. Every other combination shows the version
            ' message.
            If titleGenre Is GlobalConst.Get区分名(1) Then
                If version = "SV06" OrElse version = "SV07" OrElse version = "SV08" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel_SV08.xml", titleGenre))
                ElseIf version = "SV09" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel_SV09.xml", titleGenre))
                ElseIf version = "SV10" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel_SV10.xml", titleGenre))
                Else
                    MessageBox.Show("読み込み対象のバージョンではありません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            ElseIf titleGenre Is GlobalConst.Get区分名(2) AndAlso version = "1.17.00" Then
                templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel.xml", titleGenre))
            ElseIf titleGenre Is GlobalConst.Get区分名(3) AndAlso version = "SV04" Then
                templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel.xml", titleGenre))
            ElseIf titleGenre Is GlobalConst.Get区分名(4) AndAlso version = "4" Then
                templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel.xml", titleGenre))
            ElseIf titleGenre Is GlobalConst.Get区分名(5) AndAlso version = "1.17.00" Then
                templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}_Excel.xml", titleGenre))
            ElseIf titleGenre Is GlobalConst.Get検査業務名(2) Then
                If version = "SV06" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("中間検査申請書_Excel_SV06.xml"))
                ElseIf version = "SV07" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("中間検査申請書_Excel_SV07.xml"))
                Else
                    MessageBox.Show("読み込み対象のバージョンではありません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            ElseIf titleGenre Is GlobalConst.Get検査業務名(3) Then
                If version = "SV06" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("完了検査申請書_Excel_SV06.xml"))
                ElseIf version = "SV07" Then
                    templateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("完了検査申請書_Excel_SV07.xml"))
                Else
                    MessageBox.Show("読み込み対象のバージョンではありません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Else
                MessageBox.Show("読み込み対象のバージョンではありません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' SaveRequestDay pairs with RewriteRequestDay at the end of the success path. The Exit
            ' Sub branches and exceptions in between return without reaching RewriteRequestDay.
            SaveRequestDay()

            If Not File.Exists(templateFileName) Then
                MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim defineReader As XElement
            ' This definition drives every ReadExcel call below, whether the target is _申請書 or a
            ' temporary entity.
            defineReader = XElement.Load(templateFileName)

            ' For 確認申請書 and 計画変更確認申請書 targets, the cells are read directly into _申請書 whatever
            ' genre the workbook has.
            If (Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書) OrElse (Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) Then
                ReadExcel(defineReader, Me._申請書)

                ' 読み込んだ値(null/Nothing かどうか)で「定格速度_上昇下降速度が異なる」を制御する
                If Me._申請書.基本情報.区分 = GlobalConst.区分.昇降機 Then
                    ' When 区分 is 昇降機, _申請書 must at runtime be 申請書_確認申請書_昇降機; otherwise DirectCast
                    ' throws and OnError handles it.
                    Dim 昇降機 = DirectCast(CObj(Me._申請書), 申請書_確認申請書_昇降機).確認申請書_昇降機.第二面
                    If 昇降機.昇降機の概要.定格速度_DN IsNot Nothing Then
                        昇降機.昇降機の概要.定格速度_上昇下降速度が異なる = True
                    Else
                        昇降機.昇降機の概要.定格速度_上昇下降速度が異なる = False
                    End If

                    ' 上記同様の設定
                    For Each 概要 In 昇降機.その他の昇降機の概要
                        ' Each further 概要 gets the same rule; an empty list changes nothing.
                        If 概要.定格速度_DN IsNot Nothing Then
                            概要.定格速度_上昇下降速度が異なる = True
                        Else
                            概要.定格速度_上昇下降速度が異なる = False
                        End If
                    Next
                End If

                DecisionProgress(DataCodeEnum.確認申請, True, Nothing)
                InputProgressCheck(DataCodeEnum.確認申請)
            Else
                ' When an inspection target receives a 確認申請 workbook, the import has three stages.
                ' The cells go into a fresh entity, that entity is written into the
                ' 確認申請書_{genre}.xml template, and the template is mapped into _申請書 through the 取込
                ' definition.
                If titleGenre <> GlobalConst.Get検査業務名(2) AndAlso titleGenre <> GlobalConst.Get検査業務名(3) Then
                    Dim CheckTemplateFileName As String
                    CheckTemplateFileName = Path.Combine(AppSettings.GetTemplatePath(), String.Format("確認申請書_{0}.xml", titleGenre))

                    ' Both extra definition files are checked before the workbook is read, so a
                    ' missing file stops the import before _申請書 changes.
                    If Not File.Exists(CheckTemplateFileName) Then
                        MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Dim ExcelTemplateFileName As String
                    ' The name is built as Get申請書種別名(1, type) & "申請書_" & genre & "取込.xml".
                    ' 申請書種別.Value throws if the nullable type is empty.
                    ExcelTemplateFileName = Path.Combine(AppSettings.GetTemplatePath(), GlobalConst.Get申請書種別名(1, Me._申請書.基本情報.申請書種別.Value) & "申請書_" & titleGenre & "取込.xml")

                    If Not File.Exists(ExcelTemplateFileName) Then
                        MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If


                    Dim excelEntity As Object
                    ' Type.GetType with a namespace-qualified name returns Nothing if the type is
                    ' not found in the calling assembly or core library. GetConstructor then
                    ' throws, and OnError handles it. The entity needs a public parameterless
                    ' constructor.
                    excelEntity = Type.GetType("CALMETRO.Entity.申請書_確認申請書_" & titleGenre).GetConstructor(Type.EmptyTypes).Invoke(Nothing)

                    ReadExcel(defineReader, excelEntity)

                    Dim reader As XDocument
                    reader = XDocument.Load(CheckTemplateFileName)
                    ' SetEntityToXml fills the template's 申請書 element from the entity, and that
                    ' filled document is what ReadXmlWithDefine and DecisionProgress consume.
                    SetEntityToXml(reader.Element("申請書"), excelEntity)

                    Dim excelReader As XElement
                    excelReader = XElement.Load(ExcelTemplateFileName)
                    ' The mapping is keyed by the 区分名 of the current _申請書, not by the workbook
                    ' genre.
                    ReadXmlWithDefine(Me._申請書, reader.Element("申請書"), excelReader, GlobalConst.Get区分名(Me._申請書.基本情報.区分.Value))

                    DecisionProgress(DataCodeEnum.確認申請, False, reader.Root)
                    InputProgressCheck(DataCodeEnum.確認申請)
                Else
                    ' A 中間検査 workbook is read directly into a current 中間検査申請書, and is staged
                    ' through a 申請書_中間検査申請書 entity for a current 完了検査申請書. Any other current type
                    ' reads nothing here but still reaches RewriteRequestDay, sets _ChangeInfo and
                    ' closes.
                    If titleGenre = GlobalConst.Get検査業務名(2) Then
                        If Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                            ReadExcel(defineReader, Me._申請書)
                            DecisionProgress(DataCodeEnum.中間検査, False, Nothing)
                            InputProgressCheck(DataCodeEnum.中間検査)
                        ElseIf Me._申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                            Dim excelEntity As Object
                            excelEntity = Type.GetType("CALMETRO.Entity.申請書_中間検査申請書").GetConstructor(Type.EmptyTypes).Invoke(Nothing)

                            ReadExcel(defineReader, excelEntity)

                            Dim reader As XDocument
                            ' This template is loaded without an existence check, so a missing
                            ' file raises an exception that goes to OnError.
                            reader = XDocument.Load(Path.Combine(AppSettings.GetTemplatePath(), "中間検査申請書.xml"))
                            SetEntityToXml(reader.Element("申請書"), excelEntity)

                            Dim excelTemplateFileName = Path.Combine(AppSettings.GetTemplatePath(), "完了検査申請書_中間検査取込.xml")
                            If Not File.Exists(excelTemplateFileName) Then
                                MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If

                            Dim excelReader As XElement = XElement.Load(excelTemplateFileName)
                            ReadXmlWithDefine(Me._申請書, reader.Element("申請書"), excelReader, GlobalConst.Get区分名(Me._申請書.基本情報.区分.Value))

                            DecisionProgress(DataCodeEnum.中間検査, True, reader.Root)
                            InputProgressCheck(DataCodeEnum.中間検査)
                        End If
                    Else
                        ' The remaining case is a 完了検査 workbook, read straight into _申請書 for
                        ' either inspection target.
                        ReadExcel(defineReader, Me._申請書)
                        DecisionProgress(DataCodeEnum.完了検査, True, Nothing)
                        InputProgressCheck(DataCodeEnum.完了検査)
                    End If
                End If
            End If

            RewriteRequestDay()

            ' _ChangeInfo is set only after every read has succeeded, just before the dialog
            ' closes.
            _ChangeInfo = True

            Close()

        Catch ex As Exception
            OnError(ex, False)
        Finally
            ' Every exit runs this cleanup, including early exits and exceptions. Clearing the
            ' field lets the next ExcelOpen start from Nothing. If opening failed, the field was
            ' never assigned, and the previous cleanup left it Nothing.
            If _excelLibrary IsNot Nothing Then
                _excelLibrary.ExcelClose()
                _excelLibrary = Nothing
            End If

            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Excelファイルを開く
    ''' </summary>
    ''' <param name="filePath">Excelファイルパス</param>
    ''' <remarks></remarks>
    Private Sub ExcelOpen(ByVal filePath As String)
        ' _excelLibrary is assigned only after ExcelOpen succeeds, so a failed open leaves the
        ' field unchanged.
        Dim library As New ExcelLibrary
        library.ExcelOpen(filePath)
        _excelLibrary = library
    End Sub

    ''' <summary>
    ''' 申請書区分取得
    ''' </summary>
    ''' <returns>区分</returns>
    ''' <remarks></remarks>
    Private Function GetTitleGenre() As String
        Dim genre As String = String.Empty

        ' The sheets are tried in this order, and the first one found supplies cell (4, 1). If
        ' none is found, genre keeps its initial value.
        If _excelLibrary.SheetSerch("建築主等の概要") Then
            genre = _excelLibrary.CellRead("建築主等の概要", 4, 1)
        ElseIf _excelLibrary.SheetSerch("設置者等の概要") Then
            genre = _excelLibrary.CellRead("設置者等の概要", 4, 1)
        ElseIf _excelLibrary.SheetSerch("築造主等の概要") Then
            genre = _excelLibrary.CellRead("築造主等の概要", 4, 1)
        ElseIf _excelLibrary.SheetSerch("建築主、設置者又は築造主等の概要") Then
            genre = _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 4, 1)
        End If

        ' Known codes map to 区分名 1 to 5 or 検査業務名 2 and 3. An unrecognised code is returned as read
        ' and matches no template branch in the Excel handler.
        Select Case genre
            Case "KE"
                genre = GlobalConst.Get区分名(1)
            Case "S1"
                genre = GlobalConst.Get区分名(2)
            Case "K1"
                genre = GlobalConst.Get区分名(3)
            Case "K2"
                genre = GlobalConst.Get区分名(4)
            Case "S2"
                genre = GlobalConst.Get区分名(5)
            Case "G2"
                genre = GlobalConst.Get検査業務名(2)
            Case "G3"
                genre = GlobalConst.Get検査業務名(3)
        End Select

        Return genre
    End Function

#End Region

End Class
