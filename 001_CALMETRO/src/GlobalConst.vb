' Holds application-wide settings as shared members: folder and data-file names, text encodings, a
' font name, grid and button colors, setting-key names, placeholder delimiters and numbered enums
' for application and category codes. Lookup functions turn those integer codes into display
' names, and every lookup returns String.Empty for a code it does not know instead of throwing.
' TraceSourceManager formats an exception's message, stack trace and inner message into one
' timestamped text block and writes it as a single error trace event.
Imports System.Text

''' <summary>
''' Const members are compiled into calling code as literal values, while the Shared ReadOnly
''' members are set once when the class is first used, such as the version read from the assembly
''' info.
''' </summary>
Public Class GlobalConst
    ''' <summary>
    ''' アプリケーションフォルダ名
    ''' </summary>
    Public Const AppFolderName As String = "CALMETRO"
    ''' <summary>
    ''' データファイルフォルダ名
    ''' </summary>
    Public Const DataFileFolderName As String = "DataFiles"
    ''' <summary>
    ''' テンプレートファイルフォルダ名
    ''' </summary>
    Public Const TemplateFileFolderName As String = "Templates"
    ''' <summary>
    ''' 添付ファイルフォルダ名
    ''' </summary>
    Public Const AttachmentFileFolderName As String = "Attachments"
    ''' <summary>
    ''' ログファイルフォルダ名
    ''' </summary>
    Public Const LogFileFolderName As String = "Logs"

    ''' <summary>
    ''' ユーザー設定ファイル名
    ''' </summary>
    Public Const UserConfigFileName As String = "config.xml"


    'データファイル名
    Public Const FileName_申請書インデックス As String = "申請書インデックス.xml"
    Public Const FileName_郵便番号データ As String = "郵便番号データ.xml"
    Public Const FileName_マスタデータ_建築主_設置者_築造主 As String = "マスタデータ_建築主_設置者_築造主.xml"
    Public Const FileName_マスタデータ_代理者_設計者_工事監理者 As String = "マスタデータ_代理者_設計者_工事監理者.xml"
    Public Const FileName_マスタデータ_工事施工者 As String = "マスタデータ_工事施工者.xml"
    Public Const FileName_マスタデータ_建築設備の設計に関し意見を聴いた者 As String = "マスタデータ_建築設備の設計に関し意見を聴いた者.xml"
    Public Const FileName_マスタデータ_その他の区域_地域_地区又は街区 As String = "マスタデータ_その他の区域_地域_地区又は街区.xml"
    Public Const FileName_マスタデータ_建築設備の種類 As String = "マスタデータ_建築設備の種類.xml"
    Public Const FileName_マスタデータ_屋根 As String = "マスタデータ_屋根.xml"
    Public Const FileName_マスタデータ_外壁 As String = "マスタデータ_外壁.xml"
    Public Const FileName_マスタデータ_軒裏 As String = "マスタデータ_軒裏.xml"
    Public Const FileName_マスタデータ_特定工程 As String = "マスタデータ_特定工程.xml"

    ''' <summary>
    ''' These two names differ from their counterparts above, so the 省エネ master data is read from
    ''' and saved to separate files.
    ''' </summary>
    Public Const FileName_マスタデータ_建築主_設置者_築造主_省エネ As String = "マスタデータ_建築主.xml"
    Public Const FileName_マスタデータ_代理者_設計者_工事監理者_省エネ As String = "マスタデータ_代理者_設計者.xml"

    Public Const FileName_選択リスト As String = "選択リスト.xml"
    Public Const FileName_元号マスタ As String = "元号マスタ.xml"
    Public Const FileName_検査機関 As String = "検査機関.xml"

    ''' <summary>
    ''' 申請書データファイル（テンプレート）名
    ''' </summary>
    Public Const FileName_建築工事届 As String = "建築工事届.xltx"

    ''' <summary>
    ''' アプリケーション名
    ''' </summary>
    Public Shared ReadOnly ApplicationName As String = "建築確認申請書作成ツール"

    ''' <summary>
    ''' アプリケーションバージョン番号
    ''' </summary>
    Public Shared ReadOnly ApplicationVersion As String = My.Application.Info.Version.ToString

    ''' <summary>
    ''' アプリケーション基本文字コード
    ''' </summary>
    Public Shared ReadOnly ApplicationDefalutEncoding As Encoding = System.Text.Encoding.UTF8

    ''' <summary>
    ''' ZIP基本文字コード
    ''' </summary>
    Public Shared ReadOnly ApplicationZipEncoding As Encoding = _
        System.Text.Encoding.GetEncoding("Shift_JIS")

    ''' <summary>
    ''' アプリケーションマルチバイト文字コード
    ''' </summary>
    Public Shared ReadOnly ApplicationMultibyteEncoding As Encoding = _
        System.Text.Encoding.GetEncoding("Shift_JIS")

    ''' <summary>
    ''' アプリケーション基本フォント
    ''' </summary>
    Public Shared ReadOnly ApplicationDefaultFont As String = "ＭＳ ゴシック"

    ''' <summary>
    ''' 郵便番号検索最大件数
    ''' </summary>
    Public Shared ReadOnly PostalSearchMaxSize As Integer = 100

    ''' <summary>
    ''' CAPS-NETアプリケーションフォルダ名
    ''' </summary>
    Public Shared ReadOnly AppFolderName_CapsNet As String = "CAPS-NET.CALMETRO"

    ''' <summary>
    ''' 物件インデックスファイル
    ''' </summary>
    Public Shared ReadOnly FileName_物件インデックス As String = "物件インデックス.xml"
    ''' <summary>
    ''' 検査予定建築物インデックスファイル
    ''' </summary>
    Public Shared ReadOnly FileName_検査予定インデックス As String = "検査予定インデックス.xml"
#Region "色関連の定数"
    ''' <summary>
    ''' Inactive and active pairs for each kind of control, so highlighting a control means
    ''' switching between the two values of a pair.
    ''' </summary>
    Public Shared ReadOnly UnActiveBackColor As Color = Color.White
    Public Shared ReadOnly ActiveBackColor As Color = Color.PaleTurquoise
    Public Shared ReadOnly MenuUnActiveBackColor As Color = Color.White
    Public Shared ReadOnly MenuActiveBackColor As Color = Color.MediumAquamarine
    Public Shared ReadOnly ButtonUnActiveBackColor As Color = Color.White
    Public Shared ReadOnly ButtonActiveBackColor As Color = Color.MediumAquamarine
    Public Shared ReadOnly DefaultCellBackColor As Color = Color.White
    Public Shared ReadOnly UpdateCellBackColor As Color = Color.LightPink
    Public Shared ReadOnly UpdateCellForeColor As Color = Color.LightPink
    Public Shared ReadOnly DeleteCellBackColor As Color = Color.DarkGray
    Public Shared ReadOnly WarningCellBackColor As Color = Color.Violet
    ''' <summary>
    ''' グリッドヘッダー背景色
    ''' </summary>
    Public Shared ReadOnly GridHeaderBackColor As Color = Color.LightSteelBlue
    ''' <summary>
    ''' 選択セル背景色
    ''' </summary>
    Public Shared ReadOnly SelectionCellBackColor As Color = Color.PaleTurquoise
    ''' <summary>
    ''' Uses the system ControlText color rather than a fixed color, so selected text follows the
    ''' Windows color scheme.
    ''' </summary>
    Public Shared ReadOnly SelectionCellForeColor As Color = SystemColors.ControlText
    Public Shared ReadOnly NumberAddColor As Color = Color.Black
    ''' <summary>
    ''' Red and black distinguish subtracted amounts from added ones.
    ''' </summary>
    Public Shared ReadOnly NumberSubtractColor As Color = Color.Red
#End Region

    ' 設定定数
    Public Shared ReadOnly ConfigDataPath As String = "DataPath"
    ''' <summary>
    ''' These are setting names used as lookup keys, not the setting values themselves.
    ''' </summary>
    Public Shared ReadOnly ConfigDefaultSavePath As String = "DefaultSavePath"
    Public Shared ReadOnly ConfigPostDataDownloadUrl As String = "PostDataDownloadUrl"
    Public Shared ReadOnly ConfigInformationHighlightDays As String = "InformationHighlightDays"
    Public Shared ReadOnly ConfigInformationDisplayDays As String = "InformationDisplayDays"
    Public Shared ReadOnly ConfigConstructionRows As String = "ConstructionRows"
    Public Shared ReadOnly ConfigSyoruiDownloadUrl As String = "SyoruiDownloadUrl"
    Public Shared ReadOnly ConfigTodokedeDownloadUrl As String = "TodokedeDownloadUrl"
    Public Shared ReadOnly ConfigEnergySavingConstructionReportDownloadUrl As String = "EnergySavingConstructionReportDownloadUrl"
    Public Shared ReadOnly ConfigQADownloadUrl As String = "QADownloadUrl"
    Public Shared ReadOnly ConfigReleaseNoteDownloadUrl As String = "ReleaseNoteDownloadUrl"
    Public Shared ReadOnly ConfigShinseiWebSystemUrl As String = "ShinseiWebSystemUrl"

    ' 置き換え処理用定数
    Public Shared ReadOnly ReplaceTargetPrefix As String = "\$\#\["
    ''' <summary>
    ''' Together with the prefix above, these are regular expression fragments with each symbol
    ''' escaped, so they match the literal delimiters $#[ and ]#$ around a replacement target; with
    ''' a plain string Replace they would look for the backslashes too.
    ''' </summary>
    Public Shared ReadOnly ReplaceTargetSafix As String = "\]\#\$"

    ''' <summary>
    ''' No explicit values, so members are numbered from 0 in declared order, and reordering them
    ''' changes their integer values.
    ''' </summary>
    Public Enum マスタ種別
        建築主_設置者_築造主
        代理者_設計者_工事監理者
        工事施工者
        建築設備の設計に関し意見を聞いた者
        その他の区域_地域_地区又は街区
        建築設備の種類
        屋根
        外壁
        軒裏
        特定工程
    End Enum

    ''' <summary>
    ''' Also numbered from 0 in declared order, unlike the enums below that start at 1.
    ''' </summary>
    Public Enum MasterPanelID
        メニュー選択
        確認申請
        中間検査
        完了検査
        計画変更確認申請
        仮使用認定申請書
    End Enum

    ''' <summary>
    ''' These 1 and 2 codes are the values matched by Get申請区分 and the outer Select in Get申請書種別名.
    ''' </summary>
    Public Enum 申請区分
        建築確認 = 1
        計画通知 = 2
    End Enum

    Public Enum 区分
        建築物 = 1
        昇降機 = 2
        工作物 = 3
        工作物２ = 4
        昇降機以外の建築設備 = 5
    End Enum

    Public Enum 申請書作成種別
        書面申請書等作成 = 1
        電子申請書等作成 = 2
    End Enum
    ''' <summary>
    ''' ValIntNullable turns the value into a nullable integer, and an empty result falls back to
    ''' 建築確認 (1); any integer it does produce passes through unchecked, so 7 is returned as 7.
    ''' </summary>
    Shared Function Get申請区分(value As Object) As Integer
        Dim intValue = CommonTools.ValIntNullable(value)
        If intValue.HasValue = False Then intValue = 申請区分.建築確認
        Get申請区分 = intValue.Value
    End Function

    ''' <summary>
    ''' Mirrors the 区分 enum codes 1 to 5; code 4 gives "工作物2" with an ASCII digit although the enum
    ''' member is spelled with a full-width digit.
    ''' </summary>
    Shared Function Get区分名(ByVal 区分 As Integer) As String
        Select Case 区分
            Case 1 : Return "建築物"
            Case 2 : Return "昇降機"
            Case 3 : Return "工作物"
            Case 4 : Return "工作物2"
            Case 5 : Return "昇降機以外の建築設備"
            Case Else : Return String.Empty
        End Select
    End Function

    Public Enum 申請書種別
        確認申請書 = 1
        中間検査申請書 = 2
        完了検査申請書 = 3
        計画変更確認申請書 = 4
        仮使用認定申請書 = 5
    End Enum

    ''' <summary>
    ''' The numbering differs from 申請書種別: 計画変更確認申請書 is 2 here but 4 there, so values of the two
    ''' enums cannot be swapped for each other.
    ''' </summary>
    Public Enum 申請書出力種別
        確認申請書 = 1
        計画変更確認申請書 = 2
        中間検査申請書 = 3
        完了検査申請書 = 4
        建築計画概要書 = 5
        建築工事届 = 6
        築造計画概要書 = 7
        委任状 = 8
        複合 = 9
        仮使用認定申請書 = 10
    End Enum

    ''' <summary>
    ''' Looks up by 申請区分 first and then by 申請書種別; for example (1, 3) gives 完了検査申請書 and (2, 3) gives
    ''' 工事完了通知書.
    ''' </summary>
    Shared Function Get申請書種別名(ByVal 申請区分 As Integer, ByVal 申請書種別 As Integer) As String
        Select Case 申請区分
            Case 1      '建築確認
                Select Case 申請書種別
                    Case 1 : Return "確認申請書"
                    Case 2 : Return "中間検査申請書"
                    Case 3 : Return "完了検査申請書"
                    Case 4 : Return "計画変更確認申請書"
                    Case 5 : Return "仮使用認定申請書"
                End Select
            Case 2      '計画通知
                Select Case 申請書種別
                    Case 1 : Return "計画通知書"
                    Case 2 : Return "特定工程工事終了通知書"
                    Case 3 : Return "工事完了通知書"
                    Case 4 : Return "計画変更通知書"
                    Case 5 : Return "仮使用認定申請書"
                End Select
        End Select
        ' Reached when either code is unmatched, such as (1, 9) or (3, 1), because the inner
        ' Select statements have no Case Else.
        Return String.Empty
    End Function

    Public Enum 検査機関
        当機関 = 1
        他機関 = 2
    End Enum
    ''' <summary>
    ''' Codes 1 and 4 share the result 確認申請, so a 計画変更確認申請書 is named the same as a 確認申請書; 5 and any
    ''' other code give an empty string.
    ''' </summary>
    Shared Function Get検査業務名(ByVal 申請書種別 As Integer) As String
        Select Case 申請書種別
            Case 1, 4 : Return "確認申請"
            Case 2 : Return "中間検査"
            Case 3 : Return "完了検査"
            Case Else : Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Only the two 検査機関 enum values have names.
    ''' </summary>
    Shared Function Get検査機関名(ByVal 検査機関 As Integer) As String
        Select Case 検査機関
            Case 1 : Return "当機関"
            Case 2 : Return "他機関"
            Case Else : Return String.Empty
        End Select
    End Function

End Class

''' <summary>
''' リソースライタークラス
''' </summary>
Public Class TraceSourceManager

    ''' <summary>
    ''' 例外情報をログファイルに出力をする
    ''' </summary>
    ''' <param name="exception">例外オブジェクト</param>
    Public Sub WriteErrorLog(exception As Exception)
        ' A new TraceSource named "ErrorLog" is created on each call; its listeners and switch
        ' level come from the application configuration, which decides where the entry goes and
        ' whether it is written at all.
        Dim ts As New TraceSource("ErrorLog")
        Dim msg As New System.Text.StringBuilder

        ' The first line of each entry is the local time when the log was written, which is not
        ' necessarily when the exception was thrown.
        msg.AppendLine(DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss"))
        msg.AppendLine("[Message]")
        msg.AppendLine(exception.Message)
        msg.AppendLine("[Stack Trace]")
        msg.AppendLine(exception.StackTrace)
        ' Only the direct inner exception's message is added; its stack trace and any deeper inner
        ' exceptions are left out.
        If Not exception.InnerException Is Nothing Then
            msg.AppendLine("[Inner Exception]")
            msg.AppendLine(exception.InnerException.Message)
        End If
        ' The whole multi-line block is sent as one Error event with id 0, so a listener receives
        ' it as a single entry.
        ts.TraceEvent(TraceEventType.Error, 0, msg.ToString)
    End Sub

End Class
