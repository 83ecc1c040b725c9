' Loads application form data from an Excel workbook into the dialog's entity objects, after
' checking that the workbook fits the current form. GetVersionAndTitle compares the workbook title
' from GetTitleGenre with the form's 申請書種別 and 区分, shows an error box on any mismatch, and reads a
' version string from a layout-specific cell. ReadExcel walks an XML mapping element and uses
' reflection to match each child element to an entity property of the same name. Values come from
' the cells named by Sheet/Row/Column attributes, or from the element text or a default. Lists are
' rebuilt through TypeListToEntity_Excel, which creates items and recurses back into ReadExcel.
' All cell access goes through the shared _excelLibrary field, which must already point at the
' workbook.
Imports System.Reflection

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    ''' <summary>
    ''' Returns False after showing an error box for the first failed check, and True otherwise;
    ''' version is written only on the layout branches that read a version cell.
    ''' </summary>
    Private Function GetVersionAndTitle(ByRef version As String, ByRef title As String) As Boolean

        ' Assigning to the function name sets the default result, so reaching End Function without
        ' a Return gives True.
        GetVersionAndTitle = True

        'タイトル取得
        title = GetTitleGenre()

        ' An empty title means the workbook could not be recognised, so the kind and category
        ' checks are not attempted.
        If String.IsNullOrEmpty(title) Then
            MessageBox.Show("指定したファイルを読み込むことができません。" + vbCrLf + "旧作成プログラムEXCELファイルから出力したファイルであるか確認してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '申請書種別によるチェック
        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            '計画通知、着工通知
            If (title = GlobalConst.Get検査業務名(2)) OrElse (title = GlobalConst.Get検査業務名(3)) Then
                ' For 確認申請書 and 計画変更確認申請書, titles equal to Get検査業務名(2) or (3) are rejected before
                ' the category comparison.
                MessageBox.Show("指定したEXCELファイルが読み込み対象ではありません。" + vbCrLf + "確認申請書のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            ' Any remaining title must equal the category name of the form's own 区分.
            If title <> GlobalConst.Get区分名(_申請書.基本情報.区分) Then
                MessageBox.Show("指定したEXCELファイルと区分が一致しません。" + vbCrLf + "区分が同一のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
            '確認中間
            If (title = GlobalConst.Get検査業務名(3)) Then
                ' For 中間検査申請書, only the Get検査業務名(3) title is rejected outright.
                MessageBox.Show("指定したEXCELファイルが読み込み対象ではありません。" + vbCrLf + "確認申請書又は中間検査申請書のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            ' A Get検査業務名(2) title passes whatever the 区分; any other title must equal the category
            ' name.
            If (title <> GlobalConst.Get検査業務名(2)) AndAlso (title <> GlobalConst.Get区分名(_申請書.基本情報.区分)) Then
                MessageBox.Show("指定したEXCELファイルと区分が一致しません。" + vbCrLf + "区分が同一のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
            '完了検査
            If (title <> GlobalConst.Get検査業務名(2)) AndAlso (title <> GlobalConst.Get検査業務名(3)) Then
                ' For 完了検査申請書, both inspection-work titles pass and only other titles are compared
                ' with the category name; any other 申請書種別 skips the title checks entirely.
                If title <> GlobalConst.Get区分名(_申請書.基本情報.区分) Then
                    MessageBox.Show("指定したEXCELファイルと区分が一致しません。" + vbCrLf + "区分が同一のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        End If

        '旧申請書の場合
        If _申請書.基本情報.区分.Value = GlobalConst.区分.建築物 AndAlso _excelLibrary.SheetSerch("建築物及びその敷地に関する事項") Then
            ' The old layout is recognised by a category-specific sheet. Its version sits in row
            ' 2, column 1 for 建築物 and in row 4, column 2 for the other categories.
            version = _excelLibrary.CellRead("建築物及びその敷地に関する事項", 2, 1)
        ElseIf _申請書.基本情報.区分.Value = GlobalConst.区分.昇降機 AndAlso _excelLibrary.SheetSerch("設置者等の概要") Then
            version = _excelLibrary.CellRead("設置者等の概要", 4, 2)
        ElseIf _申請書.基本情報.区分.Value = GlobalConst.区分.工作物 AndAlso _excelLibrary.SheetSerch("築造主等の概要") Then
            version = _excelLibrary.CellRead("築造主等の概要", 4, 2)
        ElseIf _申請書.基本情報.区分.Value = GlobalConst.区分.工作物２ AndAlso _excelLibrary.SheetSerch("築造主等の概要") Then
            ' 工作物２ uses the same sheet and cell as 工作物.
            version = _excelLibrary.CellRead("築造主等の概要", 4, 2)
        ElseIf _申請書.基本情報.区分.Value = GlobalConst.区分.昇降機以外の建築設備 AndAlso _excelLibrary.SheetSerch("設置者等の概要") Then
            version = _excelLibrary.CellRead("設置者等の概要", 4, 2)
            '新申請書の場合
        ElseIf _excelLibrary.SheetSerch("建築主、設置者又は築造主等の概要") Then
            ' For this title the version is at row 4, column 7, and the cell for the form's own
            ' category must hold "■". 工作物２ has no cell in this list, so a 工作物２ form ends in the
            ' mismatch error here.
            If title = GlobalConst.Get検査業務名(2) Then
                version = _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 4, 7)
                If (_申請書.基本情報.区分 = GlobalConst.区分.建築物 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 8, 5) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.昇降機 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 8, 14) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.工作物 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 9, 14) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.昇降機以外の建築設備 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 8, 23) = "■") Then
                Else
                    MessageBox.Show("指定したEXCELファイルと区分が一致しません。" + vbCrLf + "区分が同一のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            ElseIf title = GlobalConst.Get検査業務名(3) Then
                ' For this title the version is at row 4, column 8, and 工作物２ is also accepted
                ' through row 9, column 23.
                version = _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 4, 8)
                If (_申請書.基本情報.区分 = GlobalConst.区分.建築物 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 8, 5) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.昇降機 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 8, 14) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.工作物 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 9, 14) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.工作物２ AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 9, 23) = "■") OrElse
                   (_申請書.基本情報.区分 = GlobalConst.区分.昇降機以外の建築設備 AndAlso _excelLibrary.CellRead("建築主、設置者又は築造主等の概要", 8, 23) = "■") Then
                Else
                    MessageBox.Show("指定したEXCELファイルと区分が一致しません。" + vbCrLf + "区分が同一のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Else
            ' A workbook with neither the category sheets nor the common sheet is treated as a
            ' category mismatch.
            MessageBox.Show("指定したEXCELファイルと区分が一致しません。" + vbCrLf + "区分が同一のEXCELファイルのみ読み込むことができます。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Child elements with no matching property are ignored. The branch is chosen by the property's
    ''' declared type, and other values are handled by the runtime value (list, nested entity).
    ''' </summary>
    Private Sub ReadExcel(ByVal rootElement As XElement, ByVal entity As Object)
        ' The type is looked up by its short name in CALMETRO.Entity. Entities whose type is not
        ' found there are skipped without any message.
        Dim pt = Type.GetType("CALMETRO.Entity." + TypeName(entity))
        If pt Is Nothing = False Then
            For Each eltPty As XElement In rootElement.Elements
                Dim pi As PropertyInfo = pt.GetProperty(eltPty.Name.LocalName)
                If pi Is Nothing = False Then
                    Dim piValue = pi.GetValue(entity, Nothing)
                    '要素のセル情報を持っているか否か
                    Dim ealm As Boolean = True
                    ' ealm is True only when Sheet, Row and Column are all non-empty; otherwise
                    ' the value comes from the element text or a fixed default.
                    If String.IsNullOrEmpty(GetAttributeValue(eltPty, "Sheet")) _
                    OrElse String.IsNullOrEmpty(GetAttributeValue(eltPty, "Row")) _
                    OrElse String.IsNullOrEmpty(GetAttributeValue(eltPty, "Column")) Then
                        ealm = False
                    End If
                    If pi.PropertyType Is GetType(String) Then
                        'String型
                        Dim pValue As String
                        If ealm Then
                            pValue = TypeStringToValue(eltPty)
                        ElseIf eltPty.Name.LocalName = "階種別" Then
                            'ない場合地上階で設定
                            pValue = "F"
                        Else
                            ' Without cell attributes, the element's own text is used as a literal
                            ' value.
                            pValue = eltPty.Value
                        End If
                        pi.SetValue(entity, pValue, Nothing)
                    ElseIf pi.PropertyType Is GetType(Integer?) Then
                        'Integer？型
                        Dim pValue As Integer?
                        If ealm Then
                            pValue = TypeIntegerToValue(eltPty)
                        ElseIf eltPty.Parent.Name.LocalName = "建築物の階別概要" AndAlso eltPty.Name.LocalName = "棟番号" Then
                            'ない場合１で設定
                            pValue = 1
                        Else
                            ' Without cell attributes, the element text is converted with ValInt.
                            pValue = ValInt(eltPty.Value)
                        End If
                        pi.SetValue(entity, pValue, Nothing)
                    ElseIf pi.PropertyType Is GetType(Decimal?) Then
                        'Decimal?型
                        Dim pValue As Decimal?
                        If ealm Then
                            ' A Decimal? property without cell attributes is set to Nothing, so
                            ' element text is never used for decimals.
                            pValue = TypeDecimalToValue(eltPty)
                        End If
                        pi.SetValue(entity, pValue, Nothing)
                    ElseIf pi.PropertyType Is GetType(Boolean?) Then
                        'Boolean?型
                        Dim pValue As Boolean?
                        If Not ealm Then
                            pValue = ValBoolean(eltPty.Value)
                        Else
                            pValue = TypeBooleanToValue(eltPty)
                        End If

                        pi.SetValue(entity, pValue, Nothing)

                        ' With IF="工事種別" and a True value, the siblings act as one exclusive
                        ' group. Every other sibling's property is set to False and reading stops.
                        ' For example, with siblings A, B and C where B is checked, A and C become
                        ' False and C is never read from the sheet. A Nothing value does not
                        ' trigger this.
                        If String.IsNullOrEmpty(GetAttributeValue(eltPty, "IF")) = False Then
                            If GetAttributeValue(eltPty, "IF") = "工事種別" AndAlso pValue Then
                                'チェックが取れているもののみ処理
                                For Each rooteltMenbers As XElement In rootElement.Elements
                                    Dim pi_chk As PropertyInfo = pt.GetProperty(rooteltMenbers.Name.LocalName)
                                    If eltPty Is rooteltMenbers = False Then
                                        pi_chk.SetValue(entity, False, Nothing)
                                    End If
                                Next
                                ' Leaving here skips all elements after the checked one, so their
                                ' cell values are not read.
                                Exit Sub
                            End If
                        End If
                    ElseIf pi.PropertyType Is GetType(Date?) Then
                        'Date？型
                        Dim pValue As Date?
                        If Not ealm Then
                            pValue = ValDate(eltPty.Value)
                        Else
                            pValue = TypeDateToValue(eltPty)
                        End If

                        pi.SetValue(entity, pValue, Nothing)

                    ElseIf TypeOf piValue Is IList Then
                        'リスト型
                        Dim IEle As IList = piValue
                        ' The list is emptied before refilling, so items already in it are
                        ' discarded.
                        IEle.Clear()

                        TypeListToEntity_Excel(eltPty, IEle)

                        'Entity型
                    ElseIf TypeOf piValue Is Object Then

                        ' Any other non-null property value is treated as a nested entity and
                        ' filled from this element's children. A Nothing value fails TypeOf ... Is
                        ' Object and falls to the message below.
                        ReadExcel(eltPty, piValue)

                    Else
                        Dim pSheet As String = GetAttributeValue(eltPty, "Sheet")
                        Dim pRow As String = GetAttributeValue(eltPty, "Row")
                        Dim pColumn As String = GetAttributeValue(eltPty, "Column")
                        ' Reports a property whose type has no handler, showing its cell position
                        ' and type name.
                        MessageBox.Show(pSheet.ToString + "の" + pRow.ToString + "行," + pColumn.ToString + "列セルが型検出せず" + Environment.NewLine + pi.PropertyType.ToString)
                    End If
                End If
            Next eltPty
        End If
    End Sub

    ''' <summary>
    ''' リスト追加。IIndexableを持つ場合Entityリストへに追加
    ''' </summary>
    ''' <param name="rootElement"></param>
    ''' <param name="list"></param>
    ''' <remarks></remarks>
    Private Sub TypeListToEntity_Excel(ByVal rootElement As XElement, ByVal list As IList)
        ' With no child elements, the list is left as it is; ReadExcel has already cleared it.
        If rootElement.Elements.Count = 0 Then
            Exit Sub
        End If
        ' TypeName gives e.g. "List(Of X)", which becomes "CALMETRO.Entity.X". An unresolved type
        ' leaves the list unchanged.
        Dim pt As Type = _
            Type.GetType("CALMETRO.Entity." + TypeName(list).Replace("List(Of ", "").Replace(")", ""))
        If pt Is Nothing Then
            Exit Sub
        End If

        '入力のない既存行を追加してしまう事への対策
        Dim removeList As New List(Of Object)
        ' Items that implement IIndexable and report IsEmpty are removed, so only rows with
        ' content remain before new rows are added.
        For Each d In list
            If (TypeOf d Is Entity.IIndexable) AndAlso DirectCast(d, Entity.IIndexable).IsEmpty Then
                removeList.Add(d)
            End If
        Next
        For Each d In removeList
            list.Remove(d)
        Next

        '要素分ループ
        For Each eltCat As XElement In rootElement.Elements

            '新規に作成
            Dim piItem = pt.GetConstructor(New Type() {}).Invoke(Nothing)
            '中身セット
            ReadExcel(eltCat, piItem)
            ' Each item comes from the element type's parameterless constructor. It is kept if it
            ' is IIndexable and not empty, or if the list element has Clear="False", in which case
            ' even empty or non-IIndexable items are added.
            If ((TypeOf piItem Is Entity.IIndexable) AndAlso _
                Not DirectCast(piItem, Entity.IIndexable).IsEmpty) OrElse _
                GetAttributeValue(rootElement, "Clear") = "False" Then
                'リストに追加
                list.Add(piItem)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Row and Column hold parallel comma-separated lists, read pair by pair and joined with
    ''' Environment.NewLine. A newline is added only when the text so far is non-empty. For example,
    ''' cells "", "A", "", "C" give "A", newline, newline, "C", with no leading blank line. Column
    ''' needs at least as many entries as Row.
    ''' </summary>
    Private Function TypeStringToValue(ByVal element As XElement) As String
        Dim pSheet As String = GetAttributeValue(element, "Sheet")
        Dim pRow As String = GetAttributeValue(element, "Row")
        Dim pColumn As String = GetAttributeValue(element, "Column")
        Dim pRowList As New List(Of String)(pRow.Split(","c))
        Dim pColumnList As New List(Of String)(pColumn.Split(","c))
        Dim result As String = String.Empty
        For index As Integer = 0 To pRowList.Count - 1
            result &= _excelLibrary.CellRead(pSheet, ValInt(pRowList(index)), ValInt(pColumnList(index)))
            If index <> pRowList.Count - 1 AndAlso _
                Not String.IsNullOrEmpty(result) Then
                result &= Environment.NewLine
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Reads one cell only. An empty cell gives Nothing; anything else goes through ValInt.
    ''' </summary>
    Private Function TypeIntegerToValue(ByVal element As XElement) As Integer?
        Dim pSheet As String = GetAttributeValue(element, "Sheet")
        Dim pRow As Integer = ValInt(GetAttributeValue(element, "Row"))
        Dim pColumn As Integer = ValInt(GetAttributeValue(element, "Column"))
        If Not String.IsNullOrEmpty(_excelLibrary.CellRead(pSheet, pRow, pColumn)) Then
            Return ValInt(_excelLibrary.CellRead(pSheet, pRow, pColumn))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same pattern as the integer reader, converting with ValDecimal.
    ''' </summary>
    Private Function TypeDecimalToValue(ByVal element As XElement) As Decimal?
        Dim pSheet As String = GetAttributeValue(element, "Sheet")
        Dim pRow As Integer = ValInt(GetAttributeValue(element, "Row"))
        Dim pColumn As Integer = ValInt(GetAttributeValue(element, "Column"))
        If Not String.IsNullOrEmpty(_excelLibrary.CellRead(pSheet, pRow, pColumn)) Then
            Return ValDecimal(_excelLibrary.CellRead(pSheet, pRow, pColumn))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' EXCEL空白空でない場合、内部情報２つある場合true
    ''' </summary>
    ''' <param name="element"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function TypeBooleanToValue(ByVal element As XElement) As Boolean?
        ' With one cell, the result is True for "■" and False otherwise, never Nothing. With two
        ' cells, "■" then "□" gives True, "□" then "■" gives False, and any other combination,
        ' such as both ticked or both blank, gives Nothing. Pairs after the second are ignored.
        Dim pSheet As String = GetAttributeValue(element, "Sheet")
        Dim pRow As String = GetAttributeValue(element, "Row")
        Dim pColumn As String = GetAttributeValue(element, "Column")
        Dim pRowList As New List(Of String)(pRow.Split(","c))
        Dim pColumnList As New List(Of String)(pColumn.Split(","c))
        If pRowList.Count = 1 Then
            If _excelLibrary.CellRead(pSheet, ValInt(pRowList(0)), ValInt(pColumnList(0))) = "■" Then
                Return True
            Else
                Return False
            End If
        Else
            If _excelLibrary.CellRead(pSheet, ValInt(pRowList(0)), ValInt(pColumnList(0))) = "■" AndAlso _
                _excelLibrary.CellRead(pSheet, ValInt(pRowList(1)), ValInt(pColumnList(1))) = "□" Then
                Return True
            ElseIf _excelLibrary.CellRead(pSheet, ValInt(pRowList(1)), ValInt(pColumnList(1))) = "■" AndAlso _
                _excelLibrary.CellRead(pSheet, ValInt(pRowList(0)), ValInt(pColumnList(0))) = "□" Then
                Return False
            Else
                Return Nothing
            End If
        End If
    End Function

End Class
