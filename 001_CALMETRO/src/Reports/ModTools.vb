' Shared helpers for report layouts: they turn stored yyyyMMdd values into era-style date text,
' turn flag values into visual marks on report text boxes, and normalise raw field values before
' display. They also build the heading and addressee lines from the user configuration. The
' helpers keep no state between calls. Most of them accept Object and pass it through
' NothingToEmpty first, so a Nothing field becomes an empty string before it is parsed or
' compared.
Imports Common.Report
Imports CALMETRO.Entity
Imports Models = GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Module ModTools

    Public Function ConvertJapanCalendar(ByVal value As Object) As String
        Try
            Dim d As Date
            ' The value must be exactly eight digits in yyyyMMdd form; the Nothing provider makes
            ' TryParseExact use the current culture.
            If Date.TryParseExact(NothingToEmpty(value), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, d) Then
                Return EraTools.DateToEraReportString2(d)
            Else
                ' When the value does not parse, a blank era template with space-padded year,
                ' month and day slots is returned so the date can be filled in by hand.
                Return "             年   月   日"
            End If
        Catch ex As Exception
            Return "             年   月   日"
        End Try
    End Function

    Public Function ConvertJapanEraName(ByVal value As Object) As String
        Try
            Dim d As Date
            If Date.TryParseExact(NothingToEmpty(value), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, d) Then
                Return EraTools.DateToEraOnlyString(d)
            Else
                ' An unparsable or empty value falls back to today's era instead of blank text.
                Return EraTools.DateToEraOnlyString(Date.Today)
            End If
        Catch ex As Exception
            Return EraTools.DateToEraOnlyString(Date.Today)
        End Try
    End Function

    ''' <summary>
    ''' The text is wrapped in 第 and 号 with full-width spaces; an empty box gets the same frame with
    ''' four full-width spaces, so the number slot stays the same shape.
    ''' </summary>
    Public Sub Format計画通知番号(ByVal textBox As Models.TextBox)
        If String.IsNullOrEmpty(textBox.Text) Then
            textBox.Text = "第　　　　号"
        Else
            textBox.Text = "第　" & textBox.Text & "　号"
        End If
    End Sub

    ''' <summary>
    ''' Only a flag whose ValInt result is exactly 1 inverts the box; any other value leaves the
    ''' colours as they are, and returnOverForeColorAndBackColor restores them.
    ''' </summary>
    Public Sub decisionTurnOver(ByVal flag As Object, ByVal textbox As Models.TextBox)
        If ValInt(NothingToEmpty(flag)) = 1 Then
            turnOverForeColorAndBackColor(textbox)
        End If
    End Sub

    Public Sub turnOverForeColorAndBackColor(ByVal target As Models.TextBox)
        target.ForeColor = Color.White
        target.BackColor = Color.Black
    End Sub

    Public Sub returnOverForeColorAndBackColor(ByVal target As Models.TextBox)
        target.ForeColor = Color.Black
        target.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Expected to follow InitializeSquareBox: the box starts as an empty square and becomes a
    ''' filled square only when the flag is 1.
    ''' </summary>
    Public Sub decisionDyeBlack_square(ByVal flag As Object, ByVal target As Models.TextBox)
        If ValInt(NothingToEmpty(flag)) = 1 Then target.Text = "■"
    End Sub

    Public Sub InitializeSquareBox(ByVal target As Models.TextBox)
        target.Text = "□"
    End Sub

    Public Function NothingToEmpty(ByVal value As Object) As String
        Return If(value IsNot Nothing, value.ToString, String.Empty)
    End Function

    ''' <summary>
    ''' A value of 海外, with any surrounding spaces ignored, is shown as empty; every other value is
    ''' returned untrimmed.
    ''' </summary>
    Public Function OverseasToEmpty(ByVal value As Object) As String
        Return If(value.ToString.Trim = "海外", String.Empty, value.ToString)
    End Function

    Public Function RemoveNewLine(ByVal value As Object) As String
        Return If(value IsNot Nothing, value.ToString.Replace(Environment.NewLine, String.Empty), String.Empty)
    End Function

    Public Sub SpaceTrim(ByVal target As Models.TextBox)
        If target.Text IsNot Nothing Then
            ' Removes both full-width and half-width spaces anywhere in the text, not only at the
            ' ends.
            target.Text = target.Text.Replace("　", String.Empty).Replace(" ", String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' 単語Wrap関数
    ''' </summary>
    ''' <param name="targetString">対象の文字列</param>
    ''' <param name="lineByte">行長さ</param>
    ''' <remarks>単語Wrap関数</remarks>
    Public Function NewWordWrap(ByVal targetString As String, ByVal lineByte As Integer) As String
        Dim ret As String = String.Empty
        Dim byteCnt As Integer = 0

        If String.IsNullOrEmpty(targetString) Then
            Return ret
        End If

        ' Example: if each character counts 2 and lineByte is 5, the first two characters bring
        ' the count to 4; the third makes it 6, which is over 5, so a line break goes before it
        ' and the count restarts at 2.
        For Each c As Char In targetString

            '文字数カウント
            byteCnt = byteCnt + ByteCount(CStr(c))

            If byteCnt <= lineByte Then
                '対象文字を追加
                ret = ret & CStr(c)
                '改行文字の場合、BYTE数を更新
                If CStr(c) = Environment.NewLine OrElse CStr(c) = vbCrLf OrElse CStr(c) = vbCr OrElse CStr(c) = vbLf Then
                    byteCnt = 0
                End If
            ElseIf CStr(c) = Environment.NewLine OrElse CStr(c) = vbCrLf OrElse CStr(c) = vbCr OrElse CStr(c) = vbLf Then
                ret = ret & CStr(c)
                byteCnt = 0
            Else
                ret = ret & Environment.NewLine & c
                byteCnt = ByteCount(c)
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' 上段の文言を取得する
    ''' </summary>
    ''' <param name="検査機関">検査機関モデル</param>
    ''' <param name="申請区分">申請区分</param>
    ''' <returns>文字列</returns>
    Public Function GetTopText(ByVal 検査機関 As 検査機関,
                               Optional ByVal 申請区分 As Integer = 1) As String

        ' When GetCapsNetEnabled is true, the configured organisation replaces the fixed wording
        ' for every 申請区分.
        If AppSettings.GetCapsNetEnabled Then
            Return AppSettings.UserConfig.Organization
        End If

        If 申請区分 = 1 Then
            Return "指定確認検査機関"
        ElseIf 申請区分 = 2 Then
            Return "建築主事等又は指定確認検査機関"
        End If

        ' A 申請区分 other than 1 or 2 gives an empty heading.
        Return String.Empty
    End Function

    ''' <summary>
    ''' 下段の文言を取得する
    ''' </summary>
    ''' <param name="検査機関">検査機関モデル</param>
    ''' <returns>文字列</returns>
    Public Function GetBottomText(ByVal 検査機関 As 検査機関) As String

        ' When GetCapsNetEnabled is true the representative is addressed with 様; otherwise the
        ' organisation is addressed with 御中. In both cases a missing name gives an empty line.
        If AppSettings.GetCapsNetEnabled Then
            Return If(Not String.IsNullOrEmpty(AppSettings.UserConfig.Representative),
                      AppSettings.UserConfig.Representative & "　　様",
                      String.Empty)
        End If

        Return If(Not String.IsNullOrEmpty(AppSettings.UserConfig.Organization),
                  AppSettings.UserConfig.Organization & "　御中",
                  String.Empty)
    End Function

End Module
End Namespace
