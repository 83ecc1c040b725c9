' Starts the Windows Forms application with the Japanese culture so dates can show the Japanese
' era. It makes sure a data folder is configured before the main menu opens. On first start, or
' when the saved folder cannot be found, it shows the options dialog. It quits without opening the
' menu if no path is saved or an exception occurs.
Imports System.Globalization
Imports System.Threading

Public Module Program
    <STAThread()>
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        'CultureInfoの設定(和暦表示のため)
        Dim ci As New CultureInfo("ja-JP", False)
        ' Only the formatting culture is set, not the UI culture.
        Thread.CurrentThread.CurrentCulture = ci

        Try
            If AppSettings.UserConfig.FirstStartFlag Then
                'ソフト初回起動時
                '初回起動時はオプション画面を表示してデータフォルダを選択する
                Dim optDlg As New オプションダイアログ(オプションダイアログ.CallType.FirstStart)
                optDlg.StartPosition = FormStartPosition.CenterScreen
                optDlg.ShowDialog()
                ' Closing the dialog without saving a data path ends the program.
                If optDlg.SavedDataPath = False Then
                    Return
                End If
            Else
                'データフォルダの存在確認を行い、存在しない場合はエラーを表示し、
                '処理の選択を行う
                If AppSettings.NotFoundDataPath Then

                    ' Lists common reasons the saved folder can be unreachable before letting the
                    ' user pick a new one.
                    MessageBox.Show("物件データ保存先が見当たりません。以下のような事例に該当しないかご確認ください。" & Environment.NewLine & Environment.NewLine &
                        "1) 保存先が存在するネットワークに接続していない。" & Environment.NewLine &
                        "2) 保存先が存在する外付けハードディスクやUSBメモリをPCに接続していない。" & Environment.NewLine &
                        "3) 保存先のフォルダを別の場所に移動した。" & Environment.NewLine &
                        "4) 保存先のフォルダを削除した。" & Environment.NewLine &
                        "5) 保存先フォルダの名称を変更した。" & Environment.NewLine &
                        "6) 外付けハードディスクやUSBメモリが以前と違うドライブとして認識されている。（例 E： → F：）" & Environment.NewLine &
                        "7) パスワード付サーバー等を保存先としており、本ツールの起動前にログインしていない。", GlobalConst.ApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    Dim optDlg As New オプションダイアログ(オプションダイアログ.CallType.NotFoundDataPath)
                    optDlg.StartPosition = FormStartPosition.CenterScreen
                    optDlg.ShowDialog()
                    If optDlg.SavedDataPath = False Then
                        Return
                    End If
                End If
            End If
        Catch ex As Exception
            Dim msg As String
            ' The inner exception's message is preferred, as it usually carries the underlying
            ' cause.
            If ex.InnerException IsNot Nothing Then
                msg = ex.InnerException.Message
            Else
                msg = ex.Message
            End If
            MessageBox.Show(msg, GlobalConst.ApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' Reached only when the setup checks finished without returning.
        Application.Run(New メインメニュー())
    End Sub
End Module
