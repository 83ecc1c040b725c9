' Holds the user-facing message texts as Const strings, grouped as errors, warnings, confirmation
' questions, information notices, start-up errors and input cautions. Texts containing {0}, {1} or
' {2} are composite-format templates that callers fill with String.Format; the rest are shown as
' written. Line breaks come from vbNewLine or ControlChars.NewLine joined with &, which keeps each
' value a compile-time constant. The class keeps no state and each text is read by name; for
' example, AddressSearchButton shows Werning001 when a postal-code lookup finds nothing.
Imports GrapeCity.ActiveReports.Extensibility.Rendering.RenderingExtensions
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CALMETRO.CommonUtil

''' <summary>
''' Every member is Public Const, so its value is compiled into each caller as a literal, and
''' assemblies that use a changed text must be rebuilt to show the new wording.
''' </summary>
Public Class Messages
    ' エラー
    Public Const Error001 As String = "{0}は必須入力です。"
    Public Const Error002 As String = "{0}が未入力です。"
    Public Const Error003 As String = "{0}が存在しません。"
    ''' <summary>
    ''' A single placeholder sits inside full-width parentheses at the end of the sentence.
    ''' </summary>
    Public Const Error005 As String = "入力桁数が最大値を超えています。（{0}）"
    Public Const Error006 As String = "申請書データファイルが存在しません。"
    Public Const Error007 As String = "チェックがされていません。"
    Public Const Error008 As String = "ファイルを指定してください。"
    Public Const Error009 As String = "指定したファイルは存在しません。"
    Public Const Error010 As String = "読み込み対象のファイルではありません。"
    Public Const Error011 As String = "読み込み対象のバージョンではありません。"
    Public Const Error012 As String = "設定ファイルから{0}が取得できません。"
    Public Const Error013 As String = "設定ファイルに入力された{0}が存在しません。"
    Public Const Error014 As String = "設定ファイルに入力された{0}が正しくありません。"
    Public Const Error015 As String = "PDFファイルを開くことができません。"
    Public Const Error016 As String = "指定されたフォルダは存在しません。"
    ''' <summary>
    ''' {0} appears twice and both take the first argument: String.Format(Error017, "物件名", 100)
    ''' gives 物件名が長すぎます。物件名は100バイト以内にしてください。
    ''' </summary>
    Public Const Error017 As String = "{0}が長すぎます。{0}は{1}バイト以内にしてください。"
    Public Const Error018 As String = "ヘルプファイルを開くことができません。"
    Public Const Error019 As String = "同一の物件名が設定されています。"
    Public Const Error020 As String = "インポートファイルがZIP形式ではありません。"
    Public Const Error021 As String = "インポートファイルのデータが正しくありません。"
    Public Const Error022 As String = "インポートするファイルを選択してください。"
    Public Const Error023 As String = "新規物件／既存物件を選択してください。"
    Public Const Error024 As String = "物件名を入力してください。"
    Public Const Error025 As String = "申請書を選択してください。"
    Public Const Error026 As String = "インポートするファイルが存在しません。"
    Public Const Error027 As String = "インポートするファイルの拡張子が正しくありません。"
    Public Const Error028 As String = "未定義の区分、申請書が指定されています。"
    ''' <summary>
    ''' Error029 to Error034 and Error048 to Error052 each name one refused pair of form kinds,
    ''' source first and target second, with no placeholders.
    ''' </summary>
    Public Const Error029 As String = "計画変更確認申請書から確認申請書へのインポートはできません。"
    Public Const Error030 As String = "中間検査申請書から確認申請書へのインポートはできません。"
    Public Const Error031 As String = "中間検査申請書から計画変更確認申請書へのインポートはできません。"
    Public Const Error032 As String = "完了検査申請書から確認申請書へのインポートはできません。"
    Public Const Error033 As String = "完了検査申請書から計画変更確認申請書へのインポートはできません。"
    Public Const Error034 As String = "完了検査申請書から中間検査申請書へのインポートはできません。"
    Public Const Error035 As String = "選択した物件には既に{0}が存在します。"
    Public Const Error037 As String = "異なる申請書のファイルの読み込みはできません。"
    Public Const Error038 As String = "物件を選択してください。"
    Public Const Error039 As String = "選択した物件と申請区分が異なるためインポートできません。"
    Public Const Error040 As String = "指定したファイルの拡張子が正しくありません。"
    ''' <summary>
    ''' vbNewLine splits the reason from the remedy into two lines; because vbNewLine is itself a
    ''' constant, the &amp; join is allowed in a Const.
    ''' </summary>
    Public Const Error041 As String = "指定したファイルと区分が一致しません。" & vbNewLine & "区分が同一の申請ファイルのみ読み込むことができます。"
    Public Const Error042 As String = "指定したファイルを読み込むことができません。" & vbNewLine & "旧作成プログラムEXCELファイルから出力したファイルであるか確認してください。"
    Public Const Error043 As String = "指定したEXCELファイルが読み込み対象ではありません。" & vbNewLine & "確認申請書のEXCELファイルのみ読み込むことができます。"
    Public Const Error044 As String = "指定したEXCELファイルが読み込み対象ではありません。" & vbNewLine & "確認申請書又は中間検査申請書のEXCELファイルのみ読み込むことができます。"
    Public Const Error045 As String = "指定したEXCELファイルと区分が一致しません。" & vbNewLine & "区分が同一のEXCELファイルのみ読み込むことができます。"
    Public Const Error046 As String = "PDFファイルは別のプロセスが使用中です。" & vbNewLine & "ファイルを閉じてから再実行してください。"
    Public Const Error047 As String = "PDFファイルにアクセスできませんでした。" & vbNewLine & "読み取り専用もしくは隠しファイルになっていないか確認してください。"
    Public Const Error048 As String = "完了検査申請書から仮使用認定申請書へのインポートはできません。"
    Public Const Error049 As String = "仮使用認定申請書から確認申請書へのインポートはできません。"
    Public Const Error050 As String = "仮使用認定申請書から計画変更確認申請書へのインポートはできません。"
    Public Const Error051 As String = "仮使用認定申請書から中間検査申請書へのインポートはできません。"
    Public Const Error052 As String = "仮使用認定申請書から完了検査申請書へのインポートはできません。"
    Public Const Error053 As String = "指定したファイルの申請書が読み込み対象ではありません。" & vbNewLine & "確認申請書のファイルのみ読み込むことができます。"
    Public Const Error054 As String = "指定したファイルの申請書が読み込み対象ではありません。" & vbNewLine & "確認申請書又は中間検査申請書のファイルのみ読み込むことができます。"
    Public Const Error055 As String = "指定したファイルの申請書が読み込み対象ではありません。" & vbNewLine & "確認申請書又は中間検査申請書又は完了検査申請書のファイルのみ読み込むことができます。"
    Public Const Error056 As String = "入力できる文字数をオーバーしている項目があります。"
    Public Const Error057 As String = "項目が選択されていません。"
    ''' <summary>
    ''' The field name goes in {0} and the digit count in {1}; for example ("郵便番号", 7) gives
    ''' 郵便番号は7桁で入力してください。
    ''' </summary>
    Public Const Error058 As String = "{0}は{1}桁で入力してください。"
    Public Const Error059 As String = "インデックスデータファイルのオープンに失敗しました。"
    Public Const Error060 As String = "同一の物件はありません。"
    Public Const Error061 As String = "インターネットに接続していないため、{0}を表示できません。"

    ' 警告
    Public Const Werning001 As String = "一致するデータが見つかりません。"
    Public Const Werning002 As String = "検索結果が多過ぎます、条件を見直して下さい。"
    Public Const Werning003 As String = "{0}が{1}ではありません。"
    ''' <summary>
    ''' Takes three values: subject, maximum bytes and bytes entered; for example ("物件名", 100, 120)
    ''' gives 物件名が最大100バイトに対して120バイト入力されています。
    ''' </summary>
    Public Const Werning004 As String = "{0}が最大{1}バイトに対して{2}バイト入力されています。"
    Public Const Werning005 As String = "{0}が入力されていません。"
    Public Const Werning006 As String = "整合性チェックでエラーが見つかりました。"
    ''' <summary>
    ''' Three placeholders: subject, integer digits and decimal digits; for example ("敷地面積", 5, 2)
    ''' ends 正しい桁数は整数部分5桁、小数点以下2桁です。
    ''' </summary>
    Public Const Werning007 As String = "{0}の入力桁数に誤りがあります。正しい桁数は整数部分{1}桁、小数点以下{2}桁です。"
    Public Const Werning008 As String = "{0}の項目のうち、どれか一つをチェックしてください。"
    Public Const Werning009 As String = "申請書データが保存されていません。"
    ''' <summary>
    ''' XX-XXXX-XXXX is literal sample text, not a placeholder; only {0} is replaced by
    ''' String.Format.
    ''' </summary>
    Public Const Werning010 As String = "{0}はXX-XXXX-XXXXのように入力してください。国番号を含める場合は+XX-XX-XXXX-XXXXのように入力してください。"
    Public Const Werning011 As String = "{0}で{1}を作成した数と現在の数が一致していません。"
    Public Const Werning013 As String = "第三面で入力された{0}が第四面で入力された内容と一致していません。"
    Public Const Werning014 As String = "第四面で入力された{0}が第五面で入力された内容と一致していません。"
    Public Const Werning015 As String = "{0}はXX-XXXX-XXXXのように入力してください。"
    Public Const Werning016 As String = "ファイルが使用されています、{0}できませんでした。"
    ''' <summary>
    ''' The limit 99 is written into the text of this and the next message rather than passed in, so
    ''' a different limit needs the wording edited here.
    ''' </summary>
    Public Const Werning017 As String = "建築物の数は99以下で設定してください。"
    Public Const Werning018 As String = "階数の合計は99以下で設定してください。"
    Public Const Werning019 As String = "敷地面積が設定されていない為、建蔽率は計算されません。"
    Public Const Werning020 As String = "建築面積が設定されていない為、建蔽率は計算されません。"
    Public Const Werning022 As String = "{0}に「{1}」という文字列が含まれています。"
    Public Const Werning023 As String = "ファイルの拡張子が正しくありません。"
    Public Const Werning024 As String = "取込対象のデータが存在しません。"
    ''' <summary>
    ''' werning025 to werning027 hold the same texts as Werning035, Werning036 and Werning039; they
    ''' are separate constants, so editing one leaves its twin unchanged.
    ''' </summary>
    Public Const werning025 As String = "コピー元を選択してください。"
    Public Const werning026 As String = "コピー先を選択してください。"
    Public Const werning027 As String = "コピー先の範囲が正しくありません。"
    Public Const Werning028 As String = "{0}が入力されています。"
    Public Const Werning029 As String = "{0}のうち、どちらかを入力してください。"
    Public Const Werning030 As String = "{0}の複数作成は出来ません。"
    ''' <summary>
    ''' This text and Werning042 differ only in naming the copy source or the copy target.
    ''' </summary>
    Public Const Werning031 As String = "コピー元に0以外の数字を入力してください。"
    Public Const Werning032 As String = "コピー先の終了番号には、開始番号より大きい数字を入れてください。"
    Public Const Werning033 As String = "コピー先の開始番号を入力してください。"
    Public Const Werning034 As String = "統合された階をコピーすることはできません。"
    Public Const Werning035 As String = "コピー元を選択してください。"
    Public Const Werning036 As String = "コピー先を選択してください。"
    Public Const Werning037 As String = "コピー元とコピー先で階種別が一致していません。"
    Public Const Werning038 As String = "コピー先の階種別が一致していません。"
    Public Const Werning039 As String = "コピー先の範囲が正しくありません。"
    Public Const Werning040 As String = "第三面、「12．建築物の数」の「第四面を新規作成」が行われていません。"
    Public Const Werning041 As String = "{0}の入力桁数に誤りがあります。正しい桁数は整数{1}桁です。"
    Public Const Werning042 As String = "コピー先に0以外の数字を入力してください。"
    Public Const Werning043 As String = "コピー先を入力してください。"
    Public Const Werning044 As String = "工事種別が新築に設定されていない為、反映されません。"
    Public Const Werning045 As String = "{0}がチェックされていません。"
    Public Const Werning046 As String = "{0}には0を超える値を入力してください。"
    Public Const Werning047 As String = "{0}を詳細に入力してください。"
    Public Const Werning048 As String = "{0}は{1}行以内で入力してください。"
    Public Const Werning049 As String = "{0}は未定にチェックされていますが、値が入力されています。"
    Public Const Werning050 As String = "住宅部分の概要に入力がされていません。"
    Public Const Werning051 As String = "除却建築物の有無にチェックがされていません。"
    Public Const Werning052 As String = "物件検索結果がありません。物件検索画面に戻り検索を行ってください。"
    ''' <summary>
    ''' Werning053 and Werning054 spell out a full path into the form, segments joined by /, and
    ''' take no arguments.
    ''' </summary>
    Public Const Werning053 As String = "確認申請書_建築物/第三面/延べ面積/工事種別で「新築」を選択していますが建築物全体_申請以外の部分が「0㎡超」となっています。"
    Public Const Werning054 As String = "確認申請書_建築物/第三面/延べ面積/工事種別で「増築」を選択していますが建築物全体_申請以外の部分が「0㎡」となっています。"
    Public Const Werning055 As String = "独立部分の数が入力されていません。"
    Public Const Werning056 As String = "独立部分の数は0以上99以下の数値を入力してください。"
    Public Const Werning057 As String = "独立部分の数の合計は99以下で設定してください。"
    ''' <summary>
    ''' Werning058 to Werning062 use {0} twice for the same building number and {1} once;
    ''' String.Format(Werning058, 2, 3) gives 建築物独立部分別概要[棟2](3)/延べ面積が第四面/建築物別概要([棟2])… .
    ''' </summary>
    Public Const Werning058 As String = "確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/延べ面積が第四面/建築物別概要([棟{0}])/床面積/合計を上回っています。"
    Public Const Werning059 As String = "確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/建築物の高さ等/最高の高さが第四面/建築物別概要([棟{0}])/高さ/最高の高さを上回っています。"
    Public Const Werning060 As String = "確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/建築物の高さ等/最高の軒の高さが第四面/建築物別概要([棟{0}])/高さ/最高の軒の高さを上回っています。"
    Public Const Werning061 As String = "確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/建築物の高さ等/階数（地上）が第四面/建築物別概要([棟{0}])/階数/地階を除く階数を上回っています。"
    Public Const Werning062 As String = "確認申請書_建築物/第六面/建築物独立部分別概要[棟{0}]({1})/建築物の高さ等/階数（地下）が第四面/建築物別概要([棟{0}])/階数/地階の階数を上回っています。"
    Public Const Werning063 As String = "第四面を入力してから、第六面を作成して下さい"
    ''' <summary>
    ''' The field name goes in {0} and the expected name in {1}, which is shown inside 「」.
    ''' </summary>
    Public Const Werning064 As String = "{0}は、交付年月日時点の代表者と一致しません。交付年月日時点の代表者は「{1}」です。交付者欄を確認して下さい。"
    Public Const Werning065 As String = "{0}の値が、{1}の値を超過しています。"
    '省エネ
    Public Const Warning301 As String = "Microsoft Excelがインストールされていません。"
    Public Const Warning302 As String = "省エネ計画書作成ツールがインストールされていません。"
    Public Const Warning303 As String = "省エネ計画書作成ツールのデータが存在しません。"

    ''' <summary>
    ''' Several of these repeat earlier texts: Warning401 equals Error001, Warning402 equals
    ''' Werning005, Warning408 equals Error016 and Warning409 equals Werning023.
    ''' </summary>
    Public Const Warning401 As String = "{0}は必須入力です。"
    Public Const Warning402 As String = "{0}が入力されていません。"
    Public Const Warning403 As String = "{0}が選択されていません。"
    Public Const Warning404 As String = "{0}が変更されていません。"
    Public Const Warning405 As String = "ファイルが指定されていません。"
    Public Const Warning406 As String = "指定されたファイルは存在しません。"
    Public Const Warning407 As String = "フォルダが指定されていません。"
    Public Const Warning408 As String = "指定されたフォルダは存在しません。"
    Public Const Warning409 As String = "ファイルの拡張子が正しくありません。"
    Public Const Warning410 As String = "指定されたフォルダにファイルの書き込みができません。"
    Public Const Warning411 As String = "指定されたフォルダは省エネ計画書作成ツールで使用されているため使用できません。"
    Public Const Warning428 As String = "他のユーザーが物件を編集中です。"
    ''' <summary>
    ''' The _ line continuations only split the source line; the value is one constant with two
    ''' vbNewLine breaks, shown as three lines.
    ''' </summary>
    Public Const Warning429 As String = "物件データが存在しません。" & vbNewLine & _
                                        "他のユーザーが物件を削除した可能性があります。" & vbNewLine & _
                                        "物件を再検索してください。"
    Public Const Warning430 As String = "現在編集中の物件が存在します。" & vbNewLine & "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。"
    ' 決断
    Public Const Question001 As String = "変更された情報があります。保存せずに破棄しますか？"
    Public Const Question002 As String = "過去の物件名称と重複しています。よろしいですか？"
    ''' <summary>
    ''' The target goes in {0} and an action word in {1}; for example ("物件A", "削除") gives 物件A
    ''' のデータを削除します。よろしいですか？, keeping the half-width space after {0}.
    ''' </summary>
    Public Const Question003 As String = "{0} のデータを{1}します。よろしいですか？"
    Public Const Question004 As String = "申請書データが保存されていません。保存しますか？"
    Public Const Question005 As String = "{0} のデータを削除します。よろしいですか？"
    Public Const Question006 As String = "{0}を削除します。よろしいですか？"
    Public Const Question007 As String = "{0}を上書きしてもよろしいですか？"
    Public Const Question008 As String = "データをクリアします。よろしいですか？"
    Public Const Question009 As String = "前回の申請書のデータを読み込みますか？"
    Public Const Question010 As String = "既に同一の物件名が登録されています。よろしいですか？"
    ''' <summary>
    ''' This text uses ControlChars.NewLine while Question018 uses vbNewLine; both are the
    ''' carriage-return and line-feed pair, so the displayed breaks match.
    ''' </summary>
    Public Const Question011 As String = "マスタインポートを行うと、現在のマスタは上書きされます。" & ControlChars.NewLine & "インポートを行いますか？"
    Public Const Question012 As String = "編集中の行があります。エクスポートを行いますか？"
    Public Const Question013 As String = "この機能は作成途中の申請書やテンプレートとする申請書の抽出機能であり、申請用ファイルを作成するものではありません。" & vbNewLine & "エクスポートを継続するには「はい」を、中止するには「いいえ」をクリックして下さい。"
    ''' <summary>
    ''' This text and Question016 take three values on separate lines: 物件 name, form name and a
    ''' third value shown in parentheses after the form name.
    ''' </summary>
    Public Const Question014 As String = "物件：{0}" & vbNewLine & "申請書：{1} ({2})" & vbNewLine & "を抽出します。よろしいですか？"
    Public Const Question015 As String = "情報をクリアしますがよろしいですか？"
    Public Const Question016 As String = "物件：{0}" & vbNewLine & "申請書：{1} ({2})" & vbNewLine & "を作成します。よろしいですか？"
    Public Const Question017 As String = "このエクスポートファイルは新しいプログラムで作成されているため、インポートによってデータが欠損する可能性があります。" & vbNewLine & "処理を続行しますか？"
    Public Const Question018 As String = "マスタインポートを行うと、現在のマスタに追加されます。" & vbNewLine & "インポートを行いますか？"
    Public Const Question019 As String = "「{0}」の全てのデータを消去します。よろしいですか？"
    Public Const Question020 As String = "現時点で書き込まれている工事監理の状況は全て上書きされます。よろしいですか？"
    ''' <summary>
    ''' {0} is read as a count of places, so callers pass the number of empty required items.
    ''' </summary>
    Public Const Question021 As String = "{0}か所の必須項目が空欄のままです。申請書編集画面に進みますか？"
    Public Const Question022 As String = "下記物件の編集中ロックを解除しますがよろしいですか？" & vbNewLine & "物件名：{0}"
    Public Const Question023 As String = "物件データインポートを行うと、現在の物件データに追加されます。" & vbNewLine & "インポートを行いますか？"

    ''' <summary>
    ''' Question101 states that the name in {0} already exists and ends without a question;
    ''' Question102 holds only the question.
    ''' </summary>
    Public Const Question101 As String = "{0} は既に存在します。"
    Public Const Question102 As String = "上書きしますか？"

    ''' <summary>
    ''' Information texts report finished actions; Information004 and Information005 are short
    ''' phrases rather than full sentences.
    ''' </summary>
    Public Const Information001 As String = "お知らせ一覧から非表示設定します。"
    Public Const Information002 As String = "お知らせ一覧へ表示設定します。"
    Public Const Information003 As String = "処理が終了しました。"
    Public Const Information004 As String = "物件名の重複チェック"
    Public Const Information005 As String = "お知らせ情報"
    Public Const Information006 As String = "申請書データを保存しました。"
    Public Const Information007 As String = "ファイルを出力しました。"
    Public Const Information008 As String = "整合性チェックが正常に終了しました。"
    Public Const Information009 As String = "申請書データを削除しました。"
    Public Const Information010 As String = "データを保存しました。"
    Public Const Information011 As String = "{0}が計算されました。"
    Public Const Information012 As String = "クリアされました。"
    Public Const Information013 As String = "第四面の内容を反映しました。"
    ''' <summary>
    ''' information014 and information040 to information043 are lower-case; because case is ignored,
    ''' upper-case names with the same numbers cannot be added.
    ''' </summary>
    Public Const information014 As String = "{0}棟分の第四面が作成されました。"
    Public Const Information015 As String = "{0}のキー設定Buttonが押下されました。"
    Public Const Information016 As String = "消去しました。"
    Public Const Information017 As String = "第五面の内容を反映しました。"
    Public Const Information018 As String = "{0}棟分の第四面が追加されました。"
    Public Const Information019 As String = "{0}棟分の第四面を削除対象としました。"
    ''' <summary>
    ''' Information020 to Information031 come in fours, one per floor kind (above-ground floors,
    ''' basement, elevator tower and basement storage), with the floor count in {0}.
    ''' </summary>
    Public Const Information020 As String = "{0}階分の第五面（地階を除く）が作成されました。"
    Public Const Information021 As String = "{0}階分の第五面（地階）が作成されました。"
    Public Const Information022 As String = "{0}階分の第五面（昇降機塔等）が作成されました。"
    Public Const Information023 As String = "{0}階分の第五面（地階の倉庫等）が作成されました。"
    Public Const Information024 As String = "{0}階分の第五面（地階を除く）を追加しました。"
    Public Const Information025 As String = "{0}階分の第五面（地階）を追加しました。"
    Public Const Information026 As String = "{0}階分の第五面（昇降機塔等）を追加しました。"
    Public Const Information027 As String = "{0}階分の第五面（地階の倉庫等）を追加しました。"
    Public Const Information028 As String = "{0}階分の第五面（地階を除く）を削除対象としました。"
    Public Const Information029 As String = "{0}階分の第五面（地階）を削除対象としました。"
    Public Const Information030 As String = "{0}階分の第五面（昇降機塔等）を削除対象としました。"
    Public Const Information031 As String = "{0}階分の第五面（地階の倉庫等）を削除対象としました。"
    Public Const Information032 As String = "第四面は作成済です。"
    Public Const Information033 As String = "第五面は作成済です。"
    Public Const Information034 As String = "物件名を変更しました。"
    Public Const Information035 As String = "エクスポートが完了しました。"
    Public Const Information036 As String = "インポートが完了しました。"
    Public Const Information037 As String = "申請書ファイルを抽出しました。"
    ''' <summary>
    ''' Two lines: the reason the import stopped, then the instruction to install the latest
    ''' release.
    ''' </summary>
    Public Const Information038 As String = "新しいバージョンの建築確認申請書作成ツールで作成されたファイルのため、インポートできませんでした。" & vbNewLine & "最新版をインストールして下さい。"
    Public Const Information039 As String = "PDFファイルを出力しました。"
    Public Const information040 As String = "棟{0}の独立部分を{1}つ追加しました。"
    Public Const information041 As String = "棟{0}の独立部分を{1}つ削除対象としました。"
    Public Const information042 As String = "棟{0}の独立部分は作成済です。"
    Public Const information043 As String = "棟{0}の独立部分は未作成です。"

    ''' <summary>
    ''' Numbering resumes at 103 instead of continuing after 043.
    ''' </summary>
    Public Const Information103 As String = "物件データ保存先フォルダを設定しました。"
    Public Const Information104 As String = "物件のロックを解除しました。"

    ''' <summary>
    ''' Start-up failures cover user settings, the application path and the master, index,
    ''' definition, form-data and error-log folders; several ask for reinstallation.
    ''' </summary>
    Public Const InitError001 As String = "ユーザーごとの設定が読込できません。"
    Public Const InitError002 As String = "ユーザーごとの設定が保存できません。"
    Public Const InitError003 As String = "アプリケーションのパスが取得できません。"
    Public Const InitError004 As String = "ユーザーごとの設定フォルダが存在しません。"
    Public Const InitError005 As String = "マスターデータフォルダが作成できません。"
    Public Const InitError006 As String = "マスターデータフォルダが存在しません。再インストールしてください。"
    Public Const InitError007 As String = "マスターデータファイルが存在しません。再インストールしてください。"
    Public Const InitError008 As String = "マスターデータがコピーできません。"
    Public Const InitError009 As String = "インデックスデータフォルダが作成できません。"
    Public Const InitError010 As String = "インデックスデータフォルダが存在しません。再インストールしてください。"
    Public Const InitError011 As String = "インデックスデータファイルが存在しません。再インストールしてください。"
    Public Const InitError012 As String = "インデックスデータがコピーできません。"
    Public Const InitError013 As String = "定義データフォルダが存在しません。再インストールしてください。"
    Public Const InitError014 As String = "定義データファイルが存在しません。再インストールしてください。"
    Public Const InitError015 As String = "申請書データフォルダが作成できません。"
    Public Const InitError016 As String = "エラーログフォルダが作成できません。"

    ''' <summary>
    ''' A long guide: a double vbNewLine leaves a blank line before the closing example.
    ''' </summary>
    Public Const InputCaution001 As String = "仮換地の場合（土地区画整理事業地内等）は、底地番（建築場所の地名地番）、仮換地、従前地番の順に入力してください。（仮換地以降は番地欄に入力してください。）" & vbNewLine & "※従前地番については分かる範囲で結構ですが、特定行政庁により記載を求める場合があります。" & vbNewLine & "※特定行政庁により記載内容に指示等がある場合はその内容としてください。" & vbNewLine & vbNewLine & "例：東京都港区赤坂1丁目の一部（仮換地：赤坂北土地区画整備事業1街区1番地、従前地番：東京都港区赤坂2丁目1番）"

    ''' <summary>
    ''' A lead sentence and three dated lines, with names and dates as literal text and no
    ''' placeholders, so any change must be edited directly into this constant.
    ''' </summary>
    Public Const InputCaution002 As String = _
"下記の確認済証交付年月日で確認済証交付者が異なりますので代表者名の修正をお願いします。" & vbNewLine & _
"※2026年8月26日以前の場合、代表者名を「山田　太郎」" & vbNewLine & _
"※2021年8月26日以前の場合、代表者名を「鈴木　一郎」" & vbNewLine & _
"※2015年8月27日以前の場合、代表者名を「佐藤　次郎」"

    ''' <summary>
    ''' Three lines joined by vbNewLine; the last, marked ※, repeats the instruction as a note.
    ''' </summary>
    Public Const InputCaution003 As String = _
"必須エラーが残ったまま申請された場合、" & vbNewLine & _
"引受できない事がありますのでご注意ください。" & vbNewLine & _
"※申請される際には必須エラーを解消してください。"

End Class
