' Shared helpers for the rest of the program. They convert strings and objects to Boolean, numeric
' and date values, falling back to a default instead of throwing. They also format dates as
' Japanese-style text, clean strings for file names, masks and calendar text, round decimals,
' check files, round-trip objects through XML and check image size limits. The members keep no
' shared state and need no call order; DateFormat and DateFormatCustom reuse ValInt, while
' ByteCount and DateJapaneseFormat go through GlobalConst and EraTools.
Imports System.IO
Imports System.Globalization
Imports System.Xml.Serialization
Imports System.Drawing

Public Module CommonTools

    ''' <summary>
    ''' ファイル名に使用できない文字を除去します
    ''' </summary>
    ''' <param name="fileName">ファイル名</param>
    ''' <returns>使用できない文字を除去したファイル名</returns>
    Public Function RemoveInvalidFileNameChar(fileName As String) As String

        '使用できない文字を取得
        Dim invChars() As Char = System.IO.Path.GetInvalidFileNameChars()

        ' Every character the platform reports as invalid in a file name is deleted rather than
        ' substituted, so "a:b?.txt" becomes "ab.txt"; a null fileName throws on the first
        ' Replace.
        For Each invChar In invChars
            fileName = fileName.Replace(invChar, String.Empty)
        Next

        Return fileName

    End Function

    ''' <summary>
    ''' 指定されたファイルが書込み可能かを判定します
    ''' </summary>
    ''' <param name="filePath">ファイルパス</param>
    ''' <returns>True:書込み可/False:書込み不可</returns>
    Public Function CheckFileWriting(ByVal filePath As String) As Boolean

        ' FileMode.Open makes a missing file count as not writable, and FileShare.None makes a
        ' file held open by another process fail too; either exception lands in the Catch. On
        ' success the stream is disposed as the Return leaves the Using block.
        Try
            'Openできれば、書込み可と判断
            Using fs As FileStream = New FileStream(filePath, FileMode.Open, FileAccess.Write, FileShare.None)
                Return True
            End Using

        Catch ex As Exception
            Return False

        End Try

    End Function

    ''' <summary>
    ''' 指定したファイルの隠し属性を消します
    ''' </summary>
    ''' <param name="filePath">ファイルパス</param>
    Public Sub RemoveHiddenAttribute(ByVal filePath As String)

        Dim attr As FileAttributes

        ' A missing path is silently ignored. Only the Hidden bit is cleared, so ReadOnly, Archive
        ' and other attributes already on the file are kept.
        If System.IO.File.Exists(filePath) Then
            attr = System.IO.File.GetAttributes(filePath)
            System.IO.File.SetAttributes(filePath, attr And Not FileAttributes.Hidden)
        End If

    End Sub

    ''' <summary>
    ''' 文字列をBoolean型に変換する
    ''' </summary>
    ''' <param name="castString">変換元の文字列</param>
    ''' <returns>変換後のBoolean値</returns>
    Public Function ValBoolean(ByVal castString As String) As Boolean

        Dim castFlag As Boolean = False

        ' Null or blank input returns False without parsing. Boolean.TryParse accepts only
        ' "True"/"False" in any case, so "1" or "yes" also yield False.
        If castString Is Nothing OrElse castString.Trim = String.Empty Then
        Else
            Boolean.TryParse(castString, castFlag)
        End If
        Return castFlag

    End Function

    ''' <summary>
    ''' オブジェクトをBoolean型に変換する
    ''' </summary>
    ''' <param name="castObject">変換元のオブジェクト</param>
    ''' <returns>変換後のBoolean値</returns>
    Public Function ValBoolean(ByVal castObject As Object) As Boolean

        Dim castFlag As Boolean = False

        ' The object overload works on ToString, so a Boolean True, or a string " true " with
        ' padding, both give True.
        If castObject Is Nothing OrElse castObject.ToString.Trim = String.Empty Then
        Else
            Boolean.TryParse(castObject.ToString, castFlag)
        End If
        Return castFlag

    End Function

    ''' <summary>
    ''' 文字列をInteger型に変換する
    ''' </summary>
    ''' <param name="castString">変換元の文字列</param>
    ''' <returns>変換後のInteger値</returns>
    Public Function ValInt(ByVal castString As String) As Integer

        Dim castInt As Integer = 0

        ' IsNumeric passes strings such as "1.5" that Integer.TryParse then rejects, so "1.5"
        ' yields 0, as does any value outside the Integer range.
        If castString Is Nothing OrElse Not IsNumeric(castString) Then
        Else
            Integer.TryParse(castString, castInt)
        End If
        Return castInt

    End Function

    ''' <summary>
    ''' オブジェクトをInteger型に変換する
    ''' </summary>
    ''' <param name="castObject">変換元のオブジェクト</param>
    ''' <returns>変換後のInteger値</returns>
    Public Function ValInt(ByVal castObject As Object) As Integer

        Dim castInt As Integer = 0

        ' A Double 2.7 passes IsNumeric but its text "2.7" fails Integer.TryParse, so the result
        ' is 0, not 2 or 3.
        If castObject Is Nothing OrElse Not IsNumeric(castObject) Then
        Else
            Integer.TryParse(castObject.ToString, castInt)
        End If
        Return castInt

    End Function

    ''' <summary>
    ''' オブジェクトをInteger?(Null許容)型に変換する
    ''' </summary>
    ''' <param name="castObject">変換元のオブジェクト</param>
    ''' <returns>変換後のInteger値(Null許容)</returns>
    Public Function ValIntNullable(ByVal castObject As Object) As Integer?

        ' Non-numeric input gives Nothing, so callers can tell "no value" apart from a real 0.
        If castObject Is Nothing OrElse Not IsNumeric(castObject) Then
            Return Nothing
        Else
            ' Unlike ValInt, Convert.ToInt32 throws on values outside the Int32 range and on
            ' numeric strings with a fraction. Fractional Double values are rounded to even, so
            ' 2.5 becomes 2 and 3.5 becomes 4.
            Return Convert.ToInt32(castObject)
        End If

    End Function

    ''' <summary>
    ''' 文字列をDouble型に変換する
    ''' </summary>
    ''' <param name="castString">変換元の文字列</param>
    ''' <returns>変換後のDouble値</returns>
    Public Function ValDouble(ByVal castString As String) As Double

        Dim castDouble As Double = 0.0

        ' Input that IsNumeric rejects, and any parse failure, both leave 0.0. Parsing uses the
        ' current culture's number format.
        If castString Is Nothing OrElse Not IsNumeric(castString) Then
        Else
            Double.TryParse(castString, castDouble)
        End If
        Return castDouble

    End Function

    ''' <summary>
    ''' オブジェクトをDouble型に変換する
    ''' </summary>
    ''' <param name="castObject">変換元のオブジェクト</param>
    ''' <returns>変換後のDouble値</returns>
    Public Function ValDouble(ByVal castObject As Object) As Double

        Dim castDouble As Double = 0.0

        ' Numeric objects are parsed from their ToString text, so the culture's decimal separator
        ' applies to both steps.
        If castObject Is Nothing OrElse Not IsNumeric(castObject) Then
        Else
            Double.TryParse(castObject.ToString, castDouble)
        End If
        Return castDouble

    End Function

    ''' <summary>
    ''' 文字列をDecimal型に変換する
    ''' </summary>
    ''' <param name="castString">変換元の文字列</param>
    ''' <returns>変換後のDecimal値</returns>
    Public Function ValDecimal(ByVal castString As String) As Decimal

        Dim castDecimal As Decimal = 0.0

        ' The same gate as ValDouble, but the result is Decimal, keeping exact decimal digits for
        ' values such as "0.1".
        If castString Is Nothing OrElse Not IsNumeric(castString) Then
        Else
            Decimal.TryParse(castString, castDecimal)
        End If
        Return castDecimal

    End Function

    ''' <summary>
    ''' オブジェクトをDecimal型に変換する
    ''' </summary>
    ''' <param name="castObject">変換元のオブジェクト</param>
    ''' <returns>変換後のDecimal値</returns>
    Public Function ValDecimal(ByVal castObject As Object) As Decimal

        Dim castDecimal As Decimal = 0.0

        If castObject Is Nothing OrElse Not IsNumeric(castObject) Then
        Else
            Decimal.TryParse(castObject.ToString, castDecimal)
        End If
        Return castDecimal

    End Function

    ''' <summary>
    ''' 文字列をDate型に変換する
    ''' </summary>
    ''' <param name="castString">変換元の文字列</param>
    ''' <returns>変換後のDate値</returns>
    Public Function ValDate(ByVal castString As String) As Date

        Dim castDate As Date = Date.MinValue

        ' Only strings that IsNumeric accepts go on to date parsing; anything else, including
        ' null, returns Date.MinValue.
        If castString Is Nothing OrElse Not IsNumeric(castString) Then
            Return castDate

        Else
            ' General parsing with the current culture is tried first, before the compact exact
            ' formats below.
            If Date.TryParse(castString, castDate) Then
                Return castDate
            Else
                ' "20240105" matches here and becomes January 5, 2024 at midnight.
                If (Date.TryParseExact(castString, "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, castDate)) Then
                    Return castDate
                Else
                    ' For "20240105123000" the time 12:30:00 is also read. If this last attempt
                    ' fails, TryParseExact has reset castDate to Date.MinValue, which is what is
                    ' returned.
                    Date.TryParseExact(castString, "yyyyMMddHHmmss", Nothing, Globalization.DateTimeStyles.None, castDate)
                    Return castDate
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' 日付文字列を「0000年00月00日」形式に変換する
    ''' </summary>
    ''' <param name="dateString">日付文字列</param>
    ''' <returns>変換後の文字列</returns>
    Public Function DateFormat(ByVal dateString As String) As String

        If String.IsNullOrEmpty(dateString) Then
            Return String.Empty
        Else
            ' The string becomes one integer whose digits fill the pattern: "20240105" becomes
            ' 20240105 and prints as "2024年01月05日". Non-numeric text becomes 0 and prints as
            ' "0000年00月00日".
            Return Format(ValInt(dateString), "0000年00月00日")
        End If


    End Function

    ''' <summary>
    ''' 日付文字列を「（0000年00月00日）」形式に変換する
    ''' </summary>
    ''' <param name="dateString">日付文字列</param>
    ''' <returns>変換後の文字列</returns>
    Public Function DateFormatCustom(ByVal dateString As String) As String
        If String.IsNullOrEmpty(dateString) Then
            Return String.Empty
        Else
            ' Same digit mapping as DateFormat, with full-width parentheses around it, e.g.
            ' "（2024年01月05日）".
            Return Format(ValInt(dateString), "（0000年00月00日）")
        End If
    End Function

    ''' <summary>
    ''' 日付解析
    ''' </summary>
    ''' <param name="dateString">日付文字列</param>
    ''' <param name="rtnDate">返却日付</param>
    ''' <returns>True:日付解析成功/False:日付解析失敗</returns>
    Public Function DateTryParse(dateString As String, ByRef rtnDate As Date) As Boolean

        Dim flg As Boolean = False
        ' On failure Date.TryParse sets rtnDate to Date.MinValue, so the caller's variable is
        ' overwritten either way.
        If Date.TryParse(dateString, rtnDate) Then
            flg = True
            Return flg
        End If
        Return flg

    End Function

    ''' <summary>
    ''' 日付解析
    ''' </summary>
    ''' <param name="dateString">日付文字列</param>
    ''' <param name="dateFormat">日付フォーマット</param>
    ''' <param name="rtnDate">返却日付</param>
    ''' <returns>True:日付解析成功/False:日付解析失敗</returns>
    Public Function DateTryParseExact(dateString As String, dateFormat As String, ByRef rtnDate As Date) As Boolean

        Dim flg As Boolean = False
        ' The Nothing provider means the current culture supplies month names and separators used
        ' by dateFormat.
        If Date.TryParseExact(dateString, dateFormat, Nothing, DateTimeStyles.None, rtnDate) Then
            flg = True
            Return flg
        End If
        Return flg

    End Function

    ''' <summary>
    ''' 日付をyyyy年M月d日日本表記に変換する
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <returns>変換後の文字列</returns>
    Public Function DateJapaneseFormat(targetDate As Date) As String

        Dim result As String = String.Empty

        Try
            ' Any exception from the era conversion is swallowed, and an empty string is returned
            ' in its place.
            result = EraTools.DateToEraFormString(targetDate)

        Catch ex As Exception
            result = String.Empty
        End Try

        Return result
    End Function

    ''' <summary>
    ''' 日付を西暦の文字列に変換する
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <returns>変換後の文字列</returns>
    Public Function DateNormalFormat(targetDate As Date) As String

        Dim result As String = String.Empty

        Try
            ' Rebuilding from year, month and day drops the time of day before formatting.
            Dim dt As New Date(targetDate.Year, targetDate.Month, targetDate.Day)
            result = dt.ToString("yyyy年MM月dd日")
        Catch ex As Exception
            result = String.Empty
        End Try

        Return result
    End Function

    ''' <summary>
    ''' バイト数をカウントする
    ''' </summary>
    ''' <param name="s">対象のシステム文字列</param>
    ''' <returns>対象文字列のバイト数</returns>
    Public Function ByteCount(ByVal s As String) As Integer

        Dim intResult As Integer = 0

        ' Null or empty returns 0 without touching the encoding. Otherwise the count comes from
        ' the application's configured multibyte encoding, so it can differ from the character
        ' count.
        If s Is Nothing OrElse s = "" Then
            Return intResult
        Else
            Return GlobalConst.ApplicationMultibyteEncoding.GetByteCount(s)
        End If

    End Function

    ''' <summary>
    ''' 指定マスクで置き換えを行い、余分な空白を除去します
    ''' </summary>
    ''' <param name="target">対象文字列</param>
    ''' <param name="mask">指定マスク文字列(0,#,A)</param>
    Public Function ReplaceMask(ByVal target As String, ByVal mask As String) As String
        Dim maskList As New List(Of String)
        '空文字除去処理対象マスク記号一覧
        Dim maskHash As New List(Of Char)
        maskHash.Add("0"c)
        maskHash.Add("#"c)
        maskHash.Add("A"c)

        '文字列内の記号の有無を調査する
        For Each exsistMask As Char In maskHash
            ' Each mask symbol is handled on its own; splitting on it keeps the literal pieces
            ' between symbols. With mask "000-0000", splitting on "0" leaves only "-", so target
            ' "123-4567" returns "1234567".
            If mask.IndexOf(exsistMask) >= 0 Then
                '文字列を使用文字に分割する
                Dim target_list() As String = mask.Split(exsistMask)
                ' Empty pieces from adjacent or edge symbols are skipped, because replacing an
                ' empty string would throw.
                For Each resultMask As String In target_list
                    If Not String.IsNullOrEmpty(resultMask) Then
                        maskList.Add(resultMask)
                    End If
                Next
            End If
        Next

        ' Each collected literal is removed everywhere in target, then the result is trimmed. A
        ' null target or mask throws.
        For Each Str As String In maskList
            target = target.Replace(Str, String.Empty)
        Next

        Return target.Trim
    End Function

    ''' <summary>
    ''' 日付の規則を平日の形に置き換え
    ''' </summary>
    ''' <param name="target">対象文字列</param>
    ''' <returns>変換後の文字列</returns>
    Public Function ReplaceCalendar(ByVal target As String) As String
        Dim removes As Char() = {"年"c, "月"c, "日"c, "/"c, ":"c}
        ' A non-empty target must contain 年, 月 and 日 in that order; otherwise IndexOf gives -1 or
        ' a bad span and Substring throws. An empty string skips straight to the character
        ' removal.
        If target.Length > 0 Then
            '「YYYY-MM-DD HH?」の形は困るので削除処理
            target = target.Replace(" ", String.Empty)
            target = target.Replace("　", String.Empty)    '全角スペース削除

            '0以内の部分の時はつめる
            Dim indexY As Integer = target.IndexOf("年")
            Dim indexM As Integer = target.IndexOf("月")
            Dim indexD As Integer = target.IndexOf("日")

            ' The year part is kept as typed, while single-digit month and day are padded to two
            ' digits below.
            Dim strY As String = target.Substring(0, indexY)
            Dim strM As String = target.Substring(indexY + 1, indexM - indexY - 1)
            Dim strD As String = target.Substring(indexM + 1, indexD - indexM - 1)
            If strM.Length < 2 Then
                strM = "0" & strM
            End If
            If strD.Length < 2 Then
                strD = "0" & strD
            End If
            ' "2024年1月5日" is rebuilt as "2024年01月05日", and the loop below strips 年, 月, 日, "/" and
            ' ":" to give "20240105".
            target = strY & "年" & strM & "月" & strD & "日"
        End If
        For Each remove As String In removes
            target = target.Replace(remove, String.Empty)
        Next
        Return target.Trim
    End Function

    ''' <summary>
    ''' 引数の小数第n位以下を切り上げた値を返します
    ''' </summary>
    ''' <param name="dValue">指定値</param>
    ''' <param name="iDigits">第n位</param>
    ''' <returns>丸め後の値</returns>
    Public Function ToRoundUp(dValue As Decimal, iDigits As Integer) As Decimal

        ' Convert.ToDecimal throws OverflowException once 10^iDigits exceeds the Decimal range,
        ' and a large dValue times dCoef can overflow as well.
        Dim dCoef As Decimal = Convert.ToDecimal(Math.Pow(10, iDigits))

        If dValue > 0 Then
            ' Rounding goes away from zero: 1.231 at 2 digits becomes 123.1, Ceiling gives 124,
            ' and the result is 1.24. In the other branch, -1.231 becomes -123.1, Floor gives
            ' -124, and the result is -1.24.
            Return Math.Ceiling(dValue * dCoef) / dCoef
        Else
            Return Math.Floor(dValue * dCoef) / dCoef
        End If

    End Function

    ''' <summary>
    ''' 引数の小数第n位以下を切り捨てた値を返します
    ''' </summary>
    ''' <param name="dValue">指定値</param>
    ''' <param name="iDigits">第n位</param>
    ''' <returns>丸め後の値</returns>
    Public Function ToRoundDown(dValue As Decimal, iDigits As Integer) As Decimal

        Dim dCoef As Decimal = Convert.ToDecimal(Math.Pow(10, iDigits))

        If dValue > 0 Then
            ' Truncation goes toward zero: 1.239 at 2 digits gives Floor(123.9) = 123, so 1.23.
            ' The negative branch uses Ceiling, so -1.239 gives -1.23.
            Return Math.Floor(dValue * dCoef) / dCoef
        Else
            Return Math.Ceiling(dValue * dCoef) / dCoef
        End If

    End Function

    ''' <summary>
    ''' 引数の小数第n位を四捨五入した値を返します
    ''' </summary>
    ''' <param name="dValue">指定値</param>
    ''' <param name="iDigits">第n位</param>
    ''' <returns>丸め後の値</returns>
    Public Function ToHalfAdjust(dValue As Double, iDigits As Integer) As Double

        ' This works in Double, so values whose scaled form is not exact in binary can land on the
        ' lower side of .5.
        Dim dCoef As Double = Math.Pow(10, iDigits)

        If dValue > 0 Then
            ' Halves round away from zero: 1.25 at 1 digit becomes 12.5 + 0.5 = 13, so 1.3. In the
            ' other branch, -1.25 becomes -12.5 - 0.5 = -13, so -1.3.
            Return Math.Floor(dValue * dCoef + 0.5) / dCoef
        Else
            Return Math.Ceiling(dValue * dCoef - 0.5) / dCoef
        End If

    End Function

    ''' <summary>
    ''' 小数点以下の末尾の0を除去します
    ''' </summary>
    ''' <param name="value">対象値</param>
    ''' <returns>末尾の0を除去した値</returns>
    Public Function TrimDecimalEndZero(value As String) As String

        If String.IsNullOrEmpty(value) Then
            Return value

            '小数点を持たない場合、処理終了
        ElseIf Not value.Contains(".") Then
            Return value

        Else
            ' "1.500" becomes "1.5", and "2.000" becomes "2." and then "2". Strings without a dot,
            ' such as "10", returned earlier so their zeros are kept.
            Return value.TrimEnd("0"c).TrimEnd("."c)
        End If

    End Function

    ''' <summary>
    ''' オブジェクトをXMLファイルにシリアライズする
    ''' </summary>
    ''' <param name="filePath">ファイルパス。存在しない場合は新規に作成される</param>
    ''' <param name="obj">シリアライズするオブジェクト</param>
    Public Sub SerializeToXmlFile(filePath As String, obj As Object)
        ' The serializer is built from the runtime type of obj, so a derived instance writes its
        ' own members; a null obj throws here.
        Dim ser As New XmlSerializer(obj.GetType)
        ' FileMode.Create truncates an existing file, so earlier content is fully replaced.
        Using fs As New FileStream(filePath, FileMode.Create)
            ser.Serialize(fs, obj)
        End Using
    End Sub

    ''' <summary>
    ''' XMLファイルからのデシリアライズを行う
    ''' </summary>
    ''' <typeparam name="T">デシリアライズした結果を格納するオブジェクトの型</typeparam>
    ''' <param name="filePath">ファイルパス。存在しない場合は例外を発生する</param>
    ''' <returns>T型にデシリアライズされたオブジェクト</returns>
    Public Function DeserializeFromXmlFile(Of T)(filePath As String) As T

        Dim ser As New XmlSerializer(GetType(T))

        '空白を保持する設定を有効化
        Dim doc As New System.Xml.XmlDocument
        ' With no resolver, the load does not fetch external DTDs or entities referenced by the
        ' file.
        doc.XmlResolver = Nothing
        ' This must be set before Load, or whitespace-only text in string members would be dropped
        ' before deserialization.
        doc.PreserveWhitespace = True
        doc.Load(filePath)
        ' The serializer reads from the already loaded root element, so the whitespace kept above
        ' reaches the resulting object.
        Using r As New System.Xml.XmlNodeReader(doc.DocumentElement)
            Return CType(ser.Deserialize(r), T)
        End Using

    End Function

    ''' <summary>
    ''' 帳票に貼付される写真がある一定の大きさを超えないかをチェックする
    ''' </summary>
    ''' <param name="image">画像</param>
    ''' <returns>True:範囲に収まる/False:範囲外</returns>
    Public Function CheckReportImageSize(image As Image) As Boolean
        ' Pixels divided by dots per inch give inches, and times 2.54 give centimeters. For
        ' example, 1800 px at 300 dpi is 6 in, or 15.24 cm, which exceeds 15.
        Dim width As Double = image.Size.Width / image.HorizontalResolution * 2.54
        Dim height As Double = image.Size.Height / image.VerticalResolution * 2.54

        '帳票に貼り付けられる領域は約幅15.12cm,高さ11.18cm
        If width <= 15 AndAlso height <= 11 Then
            ' Both limits are inclusive, and the width and height checks are independent of each
            ' other.
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' 帳簿用の写真の大きさをチェックする
    ''' </summary>
    ''' <param name="filePath">画像のパス</param>
    ''' <returns>True:範囲内に収まっている/False:範囲外</returns>
    Public Function CheckFormImageSize(filePath As String) As Boolean
        ' FileShare.Delete lets other code delete or rename the file while it is being measured.
        Using st As Stream = New FileStream(filePath, FileMode.Open, FileAccess.Read, FileShare.Delete)
            ' Image.FromStream needs its stream open for the image's lifetime, so the image Using
            ' is nested inside and disposed first.
            Using img As Image = Image.FromStream(st)

            Dim width As Integer = img.Size.Width
            Dim height As Integer = img.Size.Height

            '帳簿の枠は26.5mm×19.4mm。
            If width <= 675 AndAlso height <= 495 Then
                ' Only pixel counts are compared, with resolution ignored: 675 × 495 passes, while
                ' 700 × 400 fails on width.
                Return True
            Else
                Return False
            End If
            End Using
        End Using
    End Function

End Module
