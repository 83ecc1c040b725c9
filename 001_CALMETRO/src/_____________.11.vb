' Sets up the dialog that reads application data into the current 申請書 from another property or
' from a file, and supplies helpers for that reading. On load it drops tabs according to the
' caller code, the CapsNet setting and the form's 区分 and 申請書種別, relabels the owner-name caption
' for the 区分, binds each file button to its text box and file-name filter, then focuses the
' selected tab's input. Changing tabs refocuses the same way. FileExists guards a chosen path with
' a warning box, GetAttributeValue and ProgressTruthCheck read values out of XML, and
' CheckInspectionProgress and ResetProgress inspect or trim the inspection-progress lists held in
' _申請書.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.Xml.Linq
Imports CALMETRO.Entity

Partial Public Class 申請書データ読込ダイアログ
    Inherits CALMETRO.MasterDialog

    Private _ChangeInfo As Boolean = False

    Public ReadOnly Property ChangeInfo As Boolean
        Get
            Return _ChangeInfo
        End Get
    End Property

    ''' <summary>
    ''' The single-argument form sets the caller code to 1, so Load skips the block that strips tabs
    ''' for caller 2.
    ''' </summary>
    Public Sub New(ByVal 申請書 As Entity.申請書)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書 = 申請書
        _呼出元 = 1
    End Sub

    ''' <summary>
    ''' In Load, any caller code other than 2 behaves like 1. Code 2 removes six file and property
    ''' tabs, so that 他物件選択 stays available.
    ''' </summary>
    Public Sub New(ByVal 申請書 As Entity.申請書, ByVal 呼出元 As Integer)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _申請書 = 申請書
        _呼出元 = 呼出元
    End Sub

    Private Sub 申請書データ読込ダイアログ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The name lookup runs before any tab is removed, so the key still resolves. The Excel
            ' page is disabled here rather than removed.
            If Not ExcelLibrary.CanUseExcel() Then
                TabControl.TabPages(TabPage_EXCEL読込.Name).Enabled = False
            End If
            If _呼出元 = 2 Then
                TabControl.TabPages.Remove(Me.TabPage_性能評価物件読込)
                TabControl.TabPages.Remove(Me.TabPage_EXCEL読込)
                TabControl.TabPages.Remove(Me.TabPage_申請ファイル読込)
                TabControl.TabPages.Remove(Me.TabPage_エクスポートファイル読込)
                TabControl.TabPages.Remove(Me.TabPage_省エネ計画書物件選択)
                TabControl.TabPages.Remove(Me.TabPage_申プロデータ読込)
            End If

            ' With CapsNet enabled, the energy-plan selection tab is removed whatever the caller
            ' code or 区分.
            If AppSettings.GetCapsNetEnabled() Then
                TabControl.TabPages.Remove(TabPage_省エネ計画書物件選択)
            End If

            ComboBox_都道府県.SetListItems("都道府県")
            ComboBox_省エネ都道府県.SetListItems("都道府県")

            Me.Label_区分_表示.Text = GlobalConst.Get区分名(_申請書.基本情報.区分.Value)
            Me.Label_申請書_表示.Text = GlobalConst.Get申請書種別名(_申請書.基本情報.申請区分.Value, _申請書.基本情報.申請書種別.Value)

            '区分の変更により、文言の変更があります。
            Select Case _申請書.基本情報.区分
                ' For 区分 1, the performance-evaluation, energy-plan and 申プロ tabs are removed only
                ' for 中間検査 and 完了検査 forms. 区分 2 to 5 remove those three tabs in every case. A 区分
                ' outside 1 to 5 matches no case, so the caption keeps its designer text and no
                ' tab is removed.
                Case 1
                    Me.ConstructionLabel.Text = "建築主名"
                    Me.建築主名.HeaderText = "建築主名"

                    If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 OrElse _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                        TabControl.TabPages.Remove(Me.TabPage_性能評価物件読込)
                        TabControl.TabPages.Remove(Me.TabPage_省エネ計画書物件選択)
                        TabControl.TabPages.Remove(Me.TabPage_申プロデータ読込)
                    End If
                Case 2, 5
                    Me.ConstructionLabel.Text = "設置者名"
                    Me.建築主名.HeaderText = "設置者名"
                    TabControl.TabPages.Remove(Me.TabPage_性能評価物件読込)
                    TabControl.TabPages.Remove(Me.TabPage_省エネ計画書物件選択)
                    TabControl.TabPages.Remove(Me.TabPage_申プロデータ読込)
                Case 3, 4
                    Me.ConstructionLabel.Text = "築造主名"
                    Me.建築主名.HeaderText = "築造主名"
                    TabControl.TabPages.Remove(Me.TabPage_性能評価物件読込)
                    TabControl.TabPages.Remove(Me.TabPage_省エネ計画書物件選択)
                    TabControl.TabPages.Remove(Me.TabPage_申プロデータ読込)
            End Select

            '性能評価
            FileOpenButton_性能評価申請ファイル.LinkTextBox = TextBox_性能評価申請ファイル
            ' The filter also limits which names the open dialog lists, e.g. only files that start
            ' with EA and end in .xml.
            FileOpenButton_性能評価申請ファイル.Filter = "性能評価申請ファイル(EA*.xml)|EA*.xml"
            '旧プログラム（EXCEL）
            FileOpenButton_EXCEL読込.LinkTextBox = TextBox_EXCEL読込
            FileOpenButton_EXCEL読込.Filter = "旧作成プログラムEXCELファイル(FD*.xls)|FD*.xls"
            '新プログラム
            FileOpenButton_申請ファイル読込.LinkTextBox = TextBox_申請ファイル読込
            FileOpenButton_申請ファイル読込.Filter = "申請ファイル(*.calmetro)|*.calmetro"
            'エクスポート
            FileOpenButton_エクスポートファイル読込.LinkTextBox = TextBox_エクスポートファイル読込
            FileOpenButton_エクスポートファイル読込.Filter = "申請書作成ツールエクスポートファイル(*.rctexp)|*.rctexp"
            '確認申請プログラム（申プロ）
            FileOpenButton_申プロデータ読込.LinkTextBox = TextBox_申プロデータ読込
            FileOpenButton_申プロデータ読込.Filter = "確認申請プログラム（申プロ）データファイル(*.xml)|*.xml"

            ' Focus is set only after all tab removals, so it follows whichever tab ends up
            ' selected.
            ControlFocusmMove()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '閉じるボタンが押された
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            ControlFocusmMove()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only for a non-empty path to an existing file. An empty or Nothing path shows
    ''' the "specify a file" warning, and a missing file shows the "does not exist" warning; both
    ''' return False. A directory path also fails, because File.Exists is False for directories.
    ''' </summary>
    Private Function FileExists(ByVal text As String) As Boolean
        If String.IsNullOrEmpty(text) Then
            MessageBox.Show("ファイルを指定してください。",
                          Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        ElseIf Not System.IO.File.Exists(text) Then
            MessageBox.Show("指定したファイルは存在しません。",
                          Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function

    'タブの選択時、コントロールにFocusをあてます
    Private Sub ControlFocusmMove()
        ' Matches on page names, which remain set even on pages removed in Load, so removed pages
        ' simply never match. A selected tab without a case leaves focus where it was.
        Select Case TabControl.SelectedTab.Name
            Case TabPage_他物件選択.Name
                Me.ActiveControl = Me.TextBox_物件名
            Case TabPage_性能評価物件読込.Name
                Me.ActiveControl = Me.TextBox_性能評価申請ファイル
            Case TabPage_EXCEL読込.Name
                Me.ActiveControl = Me.TextBox_EXCEL読込
            Case TabPage_申請ファイル読込.Name
                Me.ActiveControl = Me.TextBox_申請ファイル読込
            Case TabPage_エクスポートファイル読込.Name
                Me.ActiveControl = Me.TextBox_エクスポートファイル読込
            Case TabPage_省エネ計画書物件選択.Name
                Me.ActiveControl = Me.TextBox_省エネ物件名
            Case TabPage_申プロデータ読込.Name
                Me.ActiveControl = Me.TextBox_申プロデータ読込
        End Select
    End Sub

    ''' <summary>
    ''' データを取得
    ''' </summary>
    ''' <param name="element">要素</param>
    ''' <param name="attributeName">属性</param>
    ''' <returns>属性値</returns>
    ''' <remarks>クリアー対応に伴い（属性値がない場合は、空文字で返す）</remarks>
    Private Function GetAttributeValue(ByVal element As XElement, ByVal attributeName As String) As String

        ' A Nothing element yields an empty string instead of an exception, so a lookup of a
        ' missing child element can be passed straight in.
        If (element Is Nothing) Then
            Return String.Empty
        End If

        Dim attribute As XAttribute = element.Attribute(attributeName)
        If (Not attribute Is Nothing) Then
            Return attribute.Value
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' 検査経過を判断する
    ''' </summary>
    ''' <typeparam name="T">申請書データ構造に値する</typeparam>
    ''' <param name="progress">検査経過情報</param>
    ''' <returns>情報があればTrue、それ以外はFalseを返す</returns>
    Public Function CheckInspectionProgress(Of T)(progress As List(Of T)) As Boolean
        ' Each item is cast to IIndexable as the loop enumerates it, so T must implement that
        ' interface. The loop stops at the first non-empty item: [empty, filled, empty] returns
        ' True after two items, and an empty list returns False.
        Dim checkFlag As Boolean = False
        For Each item As Entity.IIndexable In progress
            If Not item.IsEmpty Then
                checkFlag = True
                Exit For
            End If
        Next
        Return checkFlag
    End Function

    ''' <summary>
    ''' When 有無フラグ is False, clears or trims the progress list matching the form's 申請書種別 and 区分;
    ''' True leaves the data untouched. Each CType needs _申請書 to be the subtype for its case,
    ''' otherwise it throws InvalidCastException. index matters only for 中間検査: 0 trims the
    ''' earlier-inspection list, 1 clears the later one, and any other value does nothing.
    ''' </summary>
    Public Sub ResetProgress(有無フラグ As Boolean, Optional index As Integer = 0)
        With _申請書
            Select Case .基本情報.申請書種別
                ' Types 1 and 4 both hold a 確認申請書 subtype chosen by 区分 1 to 5, and each subtype
                ' keeps its end-date list on its own face. Any other 区分 changes nothing.
                Case 1, 4
                    Select Case .基本情報.区分
                        Case 1
                            If 有無フラグ = False Then
                                CType(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面.特定工程工事終了予定年月日.Clear()
                            End If
                        Case 2
                            If 有無フラグ = False Then
                                CType(_申請書, Entity.申請書_確認申請書_昇降機).確認申請書_昇降機.第二面.特定工程工事終了予定年月日.Clear()
                            End If
                        Case 3
                            If 有無フラグ = False Then
                                CType(_申請書, Entity.申請書_確認申請書_工作物).確認申請書_工作物.第二面.特定工程工事終了予定年月日.Clear()
                            End If
                        Case 4
                            If 有無フラグ = False Then
                                CType(_申請書, Entity.申請書_確認申請書_工作物2).確認申請書_工作物2.第二面.特定工程工事終了予定年月日.Clear()
                            End If
                        Case 5
                            If 有無フラグ = False Then
                                CType(_申請書, Entity.申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日.Clear()
                            End If
                    End Select
                    '中間検査
                Case 2
                    With CType(_申請書, Entity.申請書_中間検査申請書)
                        Select Case index
                            Case 0
                                If 有無フラグ = False Then
                                    ' Keeps only the last entry. With 5 entries, RemoveRange(0, 4)
                                    ' removes the first four. A list of 1 or fewer is left as it
                                    ' is.
                                    If .中間検査申請書.第三面.今回申請以前の中間検査.Count > 1 Then
                                        .中間検査申請書.第三面.今回申請以前の中間検査.RemoveRange(0, .中間検査申請書.第三面.今回申請以前の中間検査.Count - 1)
                                    End If
                                End If
                            Case 1
                                If 有無フラグ = False Then
                                    .中間検査申請書.第三面.今回申請以降の中間検査.Clear()
                                End If
                        End Select
                    End With
                    '完了検査
                Case 3
                    If 有無フラグ = False Then
                        ' Keeps only the last entry: 5 entries become 1, and 1 or fewer are
                        ' untouched.
                        If CType(_申請書, Entity.申請書_完了検査申請書).完了検査申請書.第三面.検査経過.Count > 1 Then
                            CType(_申請書, Entity.申請書_完了検査申請書).完了検査申請書.第三面.検査経過.RemoveRange(0, CType(_申請書, Entity.申請書_完了検査申請書).完了検査申請書.第三面.検査経過.Count - 1)
                        End If
                    End If
            End Select
        End With
    End Sub
    ''' <summary>
    ''' 申請書内容を判断する
    ''' </summary>
    ''' <param name="myDoc">申請書明細</param>
    ''' <param name="index">中間項目用インデックス</param>
    ''' <returns>有無の結果を返す</returns>
    Public Function ProgressTruthCheck(myDoc As XElement, Optional index As Integer = 0) As Boolean
        ' Probes the root's child elements in a fixed order and reads the check element of the
        ' first form found, returning True only when its text is exactly "1". A missing check
        ' element gives Nothing from .Value, which is not equal to "1". No matching form, or an
        ' index other than 0 or 1, leaves the empty string. All of these return False.
        Dim getText As String = String.Empty
        If myDoc.Element("確認申請書_建築物") IsNot Nothing Then
            getText = myDoc.<確認申請書_建築物>.<第三面>.<特定工程工事終了予定年月日チェック>.Value
        ElseIf myDoc.Element("確認申請書_昇降機") IsNot Nothing Then
            getText = myDoc.<確認申請書_昇降機>.<第二面>.<特定工程工事終了予定年月日チェック>.Value
        ElseIf myDoc.Element("確認申請書_工作物") IsNot Nothing Then
            getText = myDoc.<確認申請書_工作物>.<第二面>.<特定工程工事終了予定年月日チェック>.Value
        ElseIf myDoc.Element("確認申請書_工作物2") IsNot Nothing Then
            getText = myDoc.<確認申請書_工作物2>.<第二面>.<特定工程工事終了予定年月日チェック>.Value
        ElseIf myDoc.Element("確認申請書_昇降機以外の建築設備") IsNot Nothing Then
            getText = myDoc.<確認申請書_昇降機以外の建築設備>.<第二面>.<特定工程工事終了予定年月日チェック>.Value
        ElseIf myDoc.Element("中間検査申請書") IsNot Nothing Then
            ' index has the same meaning as in ResetProgress: 0 for the earlier intermediate
            ' inspections, 1 for the later ones.
            Select Case index
                Case 0
                    getText = myDoc.<中間検査申請書>.<第三面>.<今回申請以前の中間検査チェック>.Value
                Case 1
                    getText = myDoc.<中間検査申請書>.<第三面>.<今回申請以降の中間検査チェック>.Value
            End Select
        ElseIf myDoc.Element("完了検査申請書") IsNot Nothing Then
            ' The 完了検査 check is read from 第二面, while ResetProgress trims the 検査経過 list on 第三面.
            getText = myDoc.<完了検査申請書>.<第二面>.<検査経過チェック>.Value
        End If
        If getText = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
