' Copies the application date, and for application category 2 the plan notification number,
' between the loaded application's first page and the dialog's own fields, in both directions.
' SaveRequestDay reads them off the first page and RewriteRequestDay writes the same fields back,
' so calling them in that order restores what was captured. Both pick the concrete application
' subclass the same way: by application type, and for types 1 and 4 also by division. ReadXml
' loads an XML file and hands its root element to another ReadXml overload.
Imports CALMETRO.Entity

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    ''' <summary>
    ''' 申請日情報を変数に記憶する関数
    ''' </summary>
    Private Sub SaveRequestDay()
        '申請書種別がわかるように
        Dim kind As Integer? = _申請書.基本情報.申請書種別
        ' If the nullable type is Nothing, the comparisons yield Nothing, which If treats as
        ' False. Control then reaches the Else branch, where Select Case matches no case, so no
        ' field is touched.
        If kind = 1 OrElse
           kind = 4 Then
            '申請書種別：確認申請書 または 特例省令に基づく３号建築物認定
            Select Case _申請書.基本情報.区分
                ' Division values outside 1 to 5 match no case and leave _申請日 and _計画通知番号
                ' unchanged. The CType in each case throws InvalidCastException if _申請書 is not the
                ' subclass that case expects.
                Case 1
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第一面
                    _申請日 = page1.申請日
                    ' The notification number is captured only when the application category is 2.
                    ' Otherwise _計画通知番号 keeps whatever it held before.
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
                Case 2
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_昇降機).確認申請書_昇降機.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
                Case 3
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_工作物).確認申請書_工作物.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
                Case 4
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_工作物2).確認申請書_工作物2.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
                Case 5
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
            End Select
        Else
            '申請書種別：中間検査申請書、完了検査申請書 または 仮使用認定申請書
            Select Case kind
                Case 2
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
                Case 3
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
                Case 5
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_仮使用認定申請書).仮使用認定申請書.第一面
                    _申請日 = page1.申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        _計画通知番号 = page1.計画通知番号
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' 申請日情報を書き直す関数
    ''' </summary>
    Private Sub RewriteRequestDay()
        '申請書種別がわかるように
        Dim kind As Integer? = _申請書.基本情報.申請書種別
        ' The branching mirrors SaveRequestDay case for case, so a value is written back to the
        ' same first page it was read from. If this runs without a prior save, the first page
        ' receives whatever the fields currently hold.
        If kind = 1 OrElse
           kind = 4 Then
            '申請書種別：確認申請書 または 特例省令に基づく３号建築物認定
            Select Case _申請書.基本情報.区分
                Case 1
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第一面
                    page1.申請日 = _申請日
                    ' The number is written back only for category 2, matching the condition used
                    ' when it was captured. For other categories the page's own number is left as
                    ' it is.
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
                Case 2
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_昇降機).確認申請書_昇降機.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
                Case 3
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_工作物).確認申請書_工作物.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
                Case 4
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_工作物2).確認申請書_工作物2.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
                Case 5
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
            End Select
        Else
            '申請書種別：中間検査申請書、完了検査申請書 または 仮使用認定申請書
            Select Case kind
                Case 2
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
                Case 3
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
                Case 5
                    Dim page1 As 申請書_表紙 = CType(_申請書, 申請書_仮使用認定申請書).仮使用認定申請書.第一面
                    page1.申請日 = _申請日
                    If _申請書.基本情報.申請区分 = 2 Then
                        page1.計画通知番号 = _計画通知番号
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' XElement.Load throws if the file is missing or is not well-formed XML, and nothing is read
    ''' in that case. On success, the root element and both optional flags are passed to the
    ''' element-based overload, with False as its fourth argument.
    ''' </summary>
    Public Overloads Sub ReadXml(ByVal filePath As String, Optional ByVal readCALMETRO As Boolean = False, Optional ByVal importMode As Boolean = False)
        Dim root As XElement = XElement.Load(filePath)
        ReadXml(root, readCALMETRO, importMode, False)
    End Sub

End Class
