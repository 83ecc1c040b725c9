' Fills entity objects from XML by reflection, matching each child element's local name to a
' public property of the entity and converting its text to that property's type. SetXmlToEntity
' handles one object. For list properties it calls SetXmlToListEntity, which builds one new entity
' per child element, fills it through SetXmlToEntity and appends it. Nested objects recurse the
' same way, so any depth of elements maps onto the existing object graph.
Option Strict On
Option Explicit On

Imports System.Reflection
Imports CALMETRO.Entity

Partial Public Class RequestInputControl : Inherits MasterControl
    Implements 物件更新IF

#Region "共通処理"

    ''' <summary>
    ''' XElementを各Entityにセットする（単項目）
    ''' </summary>
    Private Sub SetXmlToEntity(ByVal rootElement As XElement, ByVal entity As Object, Optional ByVal listClear As Boolean = False)
        ' Only resolves types in CALMETRO.Entity that Type.GetType can find from this assembly by
        ' short name; otherwise nothing is set.
        Dim tempType As Type = System.Type.GetType("CALMETRO.Entity." & TypeName(entity))
        If tempType Is Nothing = False Then
            ' Elements whose name matches no property are skipped silently.
            For Each lElement As XElement In rootElement.Elements
                Dim tempProperty As PropertyInfo = tempType.GetProperty(lElement.Name.LocalName)
                If tempProperty Is Nothing = False Then
                    ' The current value is read first so that list and object properties are
                    ' filled in place rather than replaced.
                    Dim col As Object = tempProperty.GetValue(entity, Nothing)

                    ' XElement.Value joins all descendant text, so a container element whose
                    ' children hold no text is skipped as a whole, and an empty element leaves the
                    ' property unchanged.
                    If String.IsNullOrEmpty(lElement.Value) = False Then
                        If tempProperty.PropertyType Is GetType(String) Then
                            'データ型が文字列の場合、改行文字を変換する
                            Dim tempStr As String = lElement.Value.Replace(vbLf, Environment.NewLine)
                            tempProperty.SetValue(entity, tempStr, Nothing)

                        ElseIf tempProperty.PropertyType Is GetType(System.Nullable(Of Integer)) Then
                            '文字列をIntegerに変換
                            Dim tempNum As Integer = Convert.ToInt32(lElement.Value)
                            tempProperty.SetValue(entity, tempNum, Nothing)

                        ElseIf tempProperty.PropertyType Is GetType(System.Nullable(Of Decimal)) Then
                            '文字列をDecimalに変換
                            Dim tempNum As Decimal = Convert.ToDecimal(lElement.Value)
                            tempProperty.SetValue(entity, tempNum, Nothing)

                        ElseIf tempProperty.PropertyType Is GetType(System.Nullable(Of Boolean)) Then
                            '文字列をBooleanに変換
                            Dim tempBool As Boolean = If(lElement.Value = "1", True, False)
                            tempProperty.SetValue(entity, tempBool, Nothing)

                        ElseIf tempProperty.PropertyType Is GetType(System.Nullable(Of Date)) Then
                            '文字列をDateTimeに変換
                            Dim tempDate As DateTime = CommonTools.ValDate(lElement.Value)
                            tempProperty.SetValue(entity, tempDate, Nothing)

                        ElseIf TypeOf col Is IList Then
                            'XElementデータをセット
                            If listClear = True Then
                                DirectCast(col, IList).Clear()
                            End If
                            SetXmlToListEntity(lElement, DirectCast(col, IList))

                        ElseIf TypeOf col Is Object Then
                            'XElementデータをセット
                            SetXmlToEntity(lElement, col, listClear)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' XElementをEntityのリストにセットする
    ''' </summary>
    Private Sub SetXmlToListEntity(ByVal rootElement As XElement, ByVal list As IList)
        'XElementが存在しない場合、終了
        If rootElement.Elements.Count = 0 Then
            Return
        End If

        ' For a list whose TypeName is "List(Of Item)", this looks up "CALMETRO.Entity.Item".
        Dim tempType As Type = System.Type.GetType("CALMETRO.Entity." & TypeName(list).Replace("List(Of ", "").Replace(")", ""))
        If tempType Is Nothing = False Then
            For Each lElement As XElement In rootElement.Elements
                'XElementから新たなEntityを生成
                Dim tempEntity As Object = tempType.GetConstructor(New Type() {}).Invoke(Nothing)
                SetXmlToEntity(lElement, tempEntity)
                list.Add(tempEntity)
            Next
        End If
    End Sub

#End Region

End Class
