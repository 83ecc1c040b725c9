''' <summary>
''' 日付を和暦（元号）の文字列に変換する。
''' The eras come from Templates\元号マスタ.xml (AppSettings.GetFilePath_元号マスタ), read once:
''' <code>
''' &lt;元号マスタ&gt;
'''   &lt;元号&gt;&lt;名称&gt;令和&lt;/名称&gt;&lt;開始年月日&gt;20190501&lt;/開始年月日&gt;&lt;終了年月日&gt;99991231&lt;/終了年月日&gt;&lt;/元号&gt;
''' &lt;/元号マスタ&gt;
''' </code>
''' An empty 終了年月日 means the era has not ended. The first year of an era is written 元年.
''' </summary>
Public Module EraTools

    Private _元号リスト As List(Of Entity.元号)

    ''' <summary>
    ''' 元号マスタを読み込む（初回のみ）
    ''' </summary>
    Private Function Get元号リスト() As List(Of Entity.元号)
        If _元号リスト Is Nothing Then
            _元号リスト = XElement.Load(AppSettings.GetFilePath_元号マスタ()).Elements("元号").Select(
                Function(x) New Entity.元号(x.<名称>.Value, CommonTools.ValDate(x.<開始年月日>.Value),
                                          If(CommonTools.ValDate(x.<終了年月日>.Value) = Date.MinValue, Date.MaxValue, CommonTools.ValDate(x.<終了年月日>.Value)))).ToList()
        End If
        Return _元号リスト
    End Function

    ''' <summary>
    ''' 日付が属する元号を返す。該当がない場合は Nothing
    ''' </summary>
    Private Function Get元号(ByVal targetDate As Date) As Entity.元号
        Return Get元号リスト().FirstOrDefault(Function(g) g.開始年月日 <= targetDate.Date AndAlso targetDate.Date <= g.終了年月日)
    End Function

    ''' <summary>
    ''' 元号の年（1年は「元」）を返す
    ''' </summary>
    Private Function Get和暦年(ByVal era As Entity.元号, ByVal targetDate As Date) As String
        Dim year As Integer = targetDate.Year - era.開始年月日.Year + 1
        Return If(year = 1, "元", year.ToString())
    End Function

    ''' <summary>
    ''' 日付を「令和元年5月1日」の形式に変換する。元号がない場合は空文字
    ''' </summary>
    Public Function DateToEraFormString(ByVal targetDate As Date) As String
        Dim era = Get元号(targetDate)
        If era Is Nothing Then Return String.Empty
        Return String.Format("{0}{1}年{2}月{3}日", era.名称, Get和暦年(era, targetDate), targetDate.Month, targetDate.Day)
    End Function

    ''' <summary>
    ''' 帳票用に、年月日を桁揃えした「令和 元年  5月  1日」の形式に変換する。元号がない場合は空文字
    ''' </summary>
    Public Function DateToEraReportString2(ByVal targetDate As Date) As String
        Dim era = Get元号(targetDate)
        If era Is Nothing Then Return String.Empty
        Return String.Format("{0}{1,3}年{2,3}月{3,3}日", era.名称, Get和暦年(era, targetDate), targetDate.Month, targetDate.Day)
    End Function

    ''' <summary>
    ''' 日付の元号名のみを返す。元号がない場合は空文字
    ''' </summary>
    Public Function DateToEraOnlyString(ByVal targetDate As Date) As String
        Dim era = Get元号(targetDate)
        Return If(era Is Nothing, String.Empty, era.名称)
    End Function

End Module
