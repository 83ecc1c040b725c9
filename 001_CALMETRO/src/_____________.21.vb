' Loads an application-form XML file chosen in the dialog, converts it into an in-memory 確認申請書_建築物
' entity, and normalises the imported values into the codes and formats the rest of the program
' uses. The click handler validates the file, strips namespaces, and passes the data with a
' template definition file to ReadXmlWithDefine_申プロ. It then renumbers lists, sets flags, and maps
' labels to codes, using the three helper functions at the end. After the user confirms in a
' preview dialog, only the 確認申請書_建築物 part of the open application is replaced, the change flag is
' set and the dialog closes.
Imports CALMETRO.PelraVik
Imports CALMETRO.Util
Imports CALMETRO.Const
Imports System.IO
Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    Private Sub TakingButton_申プロデータ読込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakingButton_申プロデータ読込.Click
        Try
            ' The cursor is reset in the Finally block, so it returns to normal on every path,
            ' including the early Exit Sub returns and errors.
            Me.Cursor = Cursors.WaitCursor

            'ファイルの存在チェック
            If FileExists(TextBox_申プロデータ読込.Text) = False Then
                Exit Sub
            End If

            '拡張子チェック
            If String.Compare(System.IO.Path.GetExtension(TextBox_申プロデータ読込.Text), ".xml", True) <> 0 Then
                MessageBox.Show("指定したファイルの拡張子が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Malformed XML makes Load throw, and the exception is handed to OnError by the Catch
            ' block.
            Dim 申プロデータ As XElement = XElement.Load(TextBox_申プロデータ読込.Text)

            'rootタグ名が確認申請書2号_建築物であるかの判定
            If 申プロデータ.Name.LocalName <> "確認申請書2号_建築物" Then
                MessageBox.Show("読み込み対象のファイルではありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            '下位の子要素に含まれる名前空間を除去する
            For Each 要素 As XElement In 申プロデータ.Descendants
                要素.Name = 要素.Name.LocalName
            Next

            ' The template definition file sits in the template folder and is loaded fresh on
            ' every click.
            Dim 申請書_ABSパス As String = Path.Combine(AppSettings.GetTemplatePath, "確認申請書_建築物_申プロ取込.xml")
            Dim 定義XML = XElement.Load(申請書_ABSパス)

            Dim 申請書_確認申請書_建築物 As New Entity.申請書_確認申請書_建築物
            ' Fills the new entity from the stripped data under the rules in the definition XML.
            ' Every later step only post-processes what this call produced.
            ReadXmlWithDefine_申プロ(申請書_確認申請書_建築物, 申プロデータ, 定義XML, String.Empty)

            Dim 確認申請書_建築物 As Entity.確認申請書_建築物 = 申請書_確認申請書_建築物.確認申請書_建築物

            'その他の建築主の番号
            Dim その他の建築主_番号 As Integer = 2
            For Each その他の建築主 As Entity.建築主_設置者_築造主 In 確認申請書_建築物.第二面.その他の建築主
                その他の建築主.番号 = その他の建築主_番号
                その他の建築主_番号 = その他の建築主_番号 + 1
            Next

            'その他の設計者の番号
            Dim その他の設計者_番号 As Integer = 2
            ' These designer numbers must be set before the architect-display loops below, which
            ' look them up by name through Get申プロ設計者番号.
            For Each その他の設計者 As Entity.代理者_設計者_工事監理者 In 確認申請書_建築物.第二面.その他の設計者
                その他の設計者.番号 = その他の設計者_番号
                その他の設計者_番号 = その他の設計者_番号 + 1
            Next

            'その他の建築設備の設計に関し意見を聴いた者の番号
            Dim その他の建築設備の設計に関し意見を聴いた者_番号 As Integer = 2
            For Each その他の建築設備の設計に関し意見を聴いた者 As Entity.建築設備の設計に関し意見を聴いた者 In 確認申請書_建築物.第二面.その他の建築設備の設計に関し意見を聴いた者
                その他の建築設備の設計に関し意見を聴いた者.番号 = その他の建築設備の設計に関し意見を聴いた者_番号
                その他の建築設備の設計に関し意見を聴いた者_番号 = その他の建築設備の設計に関し意見を聴いた者_番号 + 1
            Next

            'その他の工事監理者の番号
            Dim その他の工事監理者_番号 As Integer = 2
            For Each その他の工事監理者 As Entity.代理者_設計者_工事監理者 In 確認申請書_建築物.第二面.その他の工事監理者
                その他の工事監理者.番号 = その他の工事監理者_番号
                その他の工事監理者_番号 = その他の工事監理者_番号 + 1
            Next

            'その他の工事施工者の番号
            Dim その他の工事施工者_番号 As Integer = 2
            For Each その他の工事施工者 As Entity.工事施工者 In 確認申請書_建築物.第二面.その他の工事施工者
                その他の工事施工者.番号 = その他の工事施工者_番号
                その他の工事施工者_番号 = その他の工事施工者_番号 + 1
            Next

            '1.2.0.13
            '申プロにはなかったので追加
            'フラグ一式をデータがある場合にtrueに設定するようにする
            確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック = 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者.Count > 0
            '建築士法第20条の2第1項の表示をした者の設計者番号を申請設計者の番号から設定する
            For Each 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の2第1項 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 In 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者
                構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の2第1項.番号 = Get申プロ設計者番号(確認申請書_建築物.第二面, 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の2第1項.氏名)
            Next
            確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック = 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者.Count > 0
            '建築士法第20条の2第3項の表示をした者の設計者番号を申請設計者の番号から設定する
            For Each 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の2第3項 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 In 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者
                構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の2第3項.番号 = Get申プロ設計者番号(確認申請書_建築物.第二面, 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の2第3項.氏名)
            Next
            確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック = 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者.Count > 0
            '建築士法第20条の3第1項の表示をした者の設計者番号を申請設計者の番号から設定する
            For Each 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の3第1項 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 In 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者
                構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の3第1項.番号 = Get申プロ設計者番号(確認申請書_建築物.第二面, 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の3第1項.氏名)
            Next
            確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック = 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者.Count > 0
            '建築士法第20条の3第3項の表示をした者の設計者番号を申請設計者の番号から設定する
            For Each 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の3第3項 As Entity.構造設備設計一級建築士である旨の表示をした者_概要 In 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者
                構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の3第3項.番号 = Get申プロ設計者番号(確認申請書_建築物.第二面, 構造設備設計一級建築士である旨の表示をした者_概要_建築士法20条の3第3項.氏名)
            Next

            ' Maps the status labels to the codes "1" to "3". A label not listed, such as one
            ' already given as a code, is left unchanged.
            For Each 構造計算適合性判定の申請 As Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請 In 確認申請書_建築物.第二面.構造計算適合性判定の申請リスト
                Select Case 構造計算適合性判定の申請.申請区分
                    Case "申請済"
                        構造計算適合性判定の申請.申請区分 = "1"
                    Case "未申請"
                        構造計算適合性判定の申請.申請区分 = "2"
                    Case "申請不要"
                        構造計算適合性判定の申請.申請区分 = "3"
                End Select
            Next
            For Each 建築物エネルギー消費性能確保計画の提出 As Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出 In 確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出リスト
                Select Case 建築物エネルギー消費性能確保計画の提出.提出区分
                    Case "提出済"
                        建築物エネルギー消費性能確保計画の提出.提出区分 = "1"
                    Case "未提出"
                        建築物エネルギー消費性能確保計画の提出.提出区分 = "2"
                    Case "提出不要"
                        建築物エネルギー消費性能確保計画の提出.提出区分 = "3"
                End Select
            Next

            確認申請書_建築物.第三面.敷地面積.用途地域等1 = Get申プロ用途地域等(確認申請書_建築物.第三面.敷地面積.用途地域等1)
            確認申請書_建築物.第三面.敷地面積.用途地域等2 = Get申プロ用途地域等(確認申請書_建築物.第三面.敷地面積.用途地域等2)
            確認申請書_建築物.第三面.敷地面積.用途地域等3 = Get申プロ用途地域等(確認申請書_建築物.第三面.敷地面積.用途地域等3)
            確認申請書_建築物.第三面.敷地面積.用途地域等4 = Get申プロ用途地域等(確認申請書_建築物.第三面.敷地面積.用途地域等4)
            確認申請書_建築物.第三面.建築物の高さ等.構造_主要 = Get申プロ構造詳細(確認申請書_建築物.第三面.建築物の高さ等.構造_主要, 確認申請書_建築物.第三面.建築物の高さ等.構造_区分)
            ' Permits and scheduled-completion entries have no primary entry, so their numbering
            ' starts at 1.
            Dim 許可_認定等_番号 As Integer = 1
            For Each 許可_認定等 As Entity.許可_認定等 In 確認申請書_建築物.第三面.許可_認定等
                許可_認定等.番号 = 許可_認定等_番号
                許可_認定等_番号 = 許可_認定等_番号 + 1
            Next
            Dim 特定工程工事終了予定年月日_番号 As Integer = 1
            For Each 特定工程工事終了予定年月日 As Entity.特定工程工事終了予定年月日 In 確認申請書_建築物.第三面.特定工程工事終了予定年月日
                特定工程工事終了予定年月日.番号 = 特定工程工事終了予定年月日_番号
                特定工程工事終了予定年月日_番号 = 特定工程工事終了予定年月日_番号 + 1
            Next
            確認申請書_建築物.第三面.特定工程工事終了予定年月日チェック = If(確認申請書_建築物.第三面.特定工程工事終了予定年月日.Count > 0, "1", "0")

            For Each 建築物別概要 As Entity.確認申請書_建築物_建築物別概要 In 確認申請書_建築物.第四面
                ' A building with no number uses -1 as its key. Independent parts whose number is
                ' Nothing fail the equality test in the query and are not counted. The defaulting
                ' to 1 below runs only after this loop.
                Dim ポインタ As Integer = If(建築物別概要.番号, -1)
                Dim 建築物別概要_独立部分の数 = (From 建築物独立部分概要 As Entity.確認申請書_建築物_建築物独立部分概要 In 確認申請書_建築物.第六面 Where 建築物独立部分概要.番号 = ポインタ).Count
                ' If no parts match, the value already read from the file is kept.
                If 建築物別概要_独立部分の数 > 0 Then
                    建築物別概要.独立部分の数 = 建築物別概要_独立部分の数
                End If
                建築物別概要.構造.主要 = Get申プロ構造詳細(建築物別概要.構造.主要, 建築物別概要.構造.区分)
                '1.2.0.12
                Dim 審査の特例 As String() = 建築物別概要.確認の特例.審査の特例の区分.Split("、"c)
                ' Contains here tests whole array elements, not substrings. For example, "1、2"
                ' splits into {"1","2"}, which sets both flags, and the block below then stores
                ' "3".
                Dim 建築基準法第6条3_1_1 As Boolean = 審査の特例.Contains("1") OrElse 審査の特例.Contains("建築基準法第６条の３第１項第１号に掲げる確認審査又は同法第18条第５項第１号に掲げる審査")
                Dim 建築基準法第6条3_1_2 As Boolean = 審査の特例.Contains("2") OrElse 審査の特例.Contains("建築基準法第６条の３第１項第２号に掲げる確認審査又は同法第18条第５項第２号に掲げる審査")

                If 建築基準法第6条3_1_1 AndAlso 建築基準法第6条3_1_2 Then
                    建築物別概要.確認の特例.審査の特例の区分 = "3"
                ElseIf 建築基準法第6条3_1_1 Then
                    建築物別概要.確認の特例.審査の特例の区分 = "1"
                ElseIf 建築基準法第6条3_1_2 Then
                    建築物別概要.確認の特例.審査の特例の区分 = "2"
                Else
                    建築物別概要.確認の特例.審査の特例の区分 = String.Empty
                End If

                ' The rule labels are turned into the codes "1" and "2". Other values pass through
                ' unchanged.
                Select Case 建築物別概要.確認の特例.適合する一連の規定の区分
                    Case "第１号イ"
                        建築物別概要.確認の特例.適合する一連の規定の区分 = "1"
                    Case "第１号ロ"
                        建築物別概要.確認の特例.適合する一連の規定の区分 = "2"
                End Select

                ' The first character of the floor name becomes the floor type, and the rest is
                ' parsed as the number. For example, a name "X12" gives type "X" and number 12. A
                ' name with a non-numeric remainder, or only one character, makes Convert throw,
                ' and the import stops through OnError.
                For Each 階別 As Entity.確認申請書_建築物_建築物別概要_床面積_階 In 建築物別概要.床面積.階別
                    階別.番号 = Convert.ToInt32(階別.階名.Substring(1))
                    階別.階種別 = 階別.階名.Substring(0, 1)
                    階別.統合 = False
                Next
            Next

            For Each 階別 As Entity.確認申請書_建築物_建築物の階別概要 In 確認申請書_建築物.第五面
                階別.番号 = Convert.ToInt32(階別.階.Substring(1))
                階別.階種別 = 階別.階.Substring(0, 1)
            Next

            For Each 建築物独立部分概要 As Entity.確認申請書_建築物_建築物独立部分概要 In 確認申請書_建築物.第六面
                ' A part without a number is assigned to building 1.
                If 建築物独立部分概要.番号 Is Nothing Then
                    建築物独立部分概要.番号 = 1
                End If
                建築物独立部分概要.建築物の高さ等.構造_主要 = Get申プロ構造詳細(建築物独立部分概要.建築物の高さ等.構造_主要, 建築物独立部分概要.建築物の高さ等.構造_区分)
                ' Converts the short full-width form, such as "１－イ", into the long form "第１号イ".
                ' Unlisted values are left as they are.
                Select Case 建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分
                    Case "１－イ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第１号イ"
                    Case "１－ロ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第１号ロ"
                    Case "２－イ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第２号イ"
                    Case "２－ロ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第２号ロ"
                    Case "２－ハ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第２号ハ"
                    Case "３－イ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第３号イ"
                    Case "３－ロ"
                        建築物独立部分概要.建築基準法施行令第137条の2各号に定める基準の区分 = "第３号ロ"
                End Select
            Next

            ' The preview dialog receives the converted entity. Cancelling exits before anything
            ' in the open application changes, and Using disposes the dialog on both paths.
            Using 申プロデータ読込ダイアログ As 申プロデータ読込ダイアログ = New 申プロデータ読込ダイアログ(申請書_確認申請書_建築物)
                If 申プロデータ読込ダイアログ.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If
            End Using

            ' Only the 確認申請書_建築物 part is replaced. If _申請書 is not that type, the cast throws and
            ' the error goes to OnError.
            ' The 申請日 (and 計画通知番号) of the open application are kept, as in the other tabs.
            SaveRequestDay()
            CType(CObj(Me._申請書), Entity.申請書_確認申請書_建築物).確認申請書_建築物 = 申請書_確認申請書_建築物.確認申請書_建築物
            RewriteRequestDay()
            ' Marks the open application as modified so that the caller can tell an import
            ' happened.
            Me._ChangeInfo = True

            Me.Close()
        Catch ex As Exception
            OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 when the name matches the main designer. Otherwise it returns the number of the
    ''' first other designer with that name, so a duplicated name resolves to the earliest entry.
    ''' When no designer matches, it returns Nothing.
    ''' </summary>
    Private Function Get申プロ設計者番号(確認申請書_建築物_第二面 As Entity.確認申請書_建築物_第二面, 氏名 As String) As Integer?

        If 確認申請書_建築物_第二面.設計者.氏名 = 氏名 Then
            Return 1
        End If

        For Each その他の設計者 As Entity.代理者_設計者_工事監理者 In 確認申請書_建築物_第二面.その他の設計者
            If その他の設計者.氏名 = 氏名 Then
                Return その他の設計者.番号
            End If
        Next

        Return Nothing
    End Function
    ''' <summary>
    ''' Rewrites the kanji numerals 一 and 二 in the six residential zone names as the digits 1 and 2.
    ''' For example, "第一種住居地域" becomes "第1種住居地域". All other values, including Nothing, are returned
    ''' unchanged.
    ''' </summary>
    Private Function Get申プロ用途地域等(用途地域等 As String) As String
        Select Case 用途地域等
            Case "第一種低層住居専用地域"
                Return "第1種低層住居専用地域"
            Case "第二種低層住居専用地域"
                Return "第2種低層住居専用地域"
            Case "第一種中高層住居専用地域"
                Return "第1種中高層住居専用地域"
            Case "第二種中高層住居専用地域"
                Return "第2種中高層住居専用地域"
            Case "第一種住居地域"
                Return "第1種住居地域"
            Case "第二種住居地域"
                Return "第2種住居地域"
            Case Else
                Return 用途地域等
        End Select
    End Function
    ''' <summary>
    ''' A non-empty structure detail already in the data wins. Only when it is empty is the
    ''' structure class expanded, so a blank detail with class "ＲＣ造" yields "鉄筋コンクリート造".
    ''' </summary>
    Private Function Get申プロ構造詳細(構造詳細 As String, 構造区分 As String) As String
        If String.IsNullOrEmpty(構造詳細) = False Then
            Return 構造詳細
        End If
        Select Case 構造区分
            Case "木造"
                Return "木造"
            Case "組積造"
                Return "組積造"
            Case "補強ＣＢ造"
                Return "補強コンクリートブロック造"
            Case "Ｓ造"
                Return "鉄骨造"
            Case "ＲＣ造"
                Return "鉄筋コンクリート造"
            Case "ＳＲＣ造"
                Return "鉄骨鉄筋コンクリート造"
            Case "無筋Ｃ造"
                Return "無筋コンクリート造"
            Case "その他"
                Return "その他"
            Case Else
                ' An unknown class is copied into the detail as it stands.
                Return 構造区分
        End Select
    End Function
End Class
