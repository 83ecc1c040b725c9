''' <summary>
''' Edits the 第四面 list of a shared 申請書_確認申請書_建築物 one building entry at a time. Each form built by
''' GetFormControl gets the same document, its index as 番号, and SaveCurrentFormValues as a callback,
''' which reads the panel's first form back into that list.
''' </summary>
Public Class 入力フォーム_他の棟概要
    Inherits 入力フォーム_他の棟概要_Base

    Private _申請書_確認申請書_建築物 As New Entity.申請書_確認申請書_建築物
    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
        Get
            Return _申請書_確認申請書_建築物
        End Get
        Set(value As Entity.申請書_確認申請書_建築物)
            _申請書_確認申請書_建築物 = value
        End Set
    End Property

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.確認申請書_建築物_建築物別概要)
        If _申請書_確認申請書_建築物 IsNot Nothing Then
            _entityList = _申請書_確認申請書_建築物.確認申請書_建築物.第四面
        End If
        Return New 入力フォーム_棟概要 With {
            .申請書_確認申請書_建築物 = Me.申請書_確認申請書_建築物,
            .番号 = indexNumber,
            .SaveCurrentFormValues = AddressOf Me.SaveCurrentFormValues
            }
    End Function

    Protected Overrides Sub SaveCurrentFormValues()
        Dim 新しいエンティティ As Entity.確認申請書_建築物_建築物別概要
        _entityList = _申請書_確認申請書_建築物.確認申請書_建築物.第四面
        With DirectCast(Me.InputFlowLayoutPanel.Controls(0), 入力フォーム_棟概要)
            新しいエンティティ = .GetValues()
            ' Matches only when both 番号 values exist, e.g. a new 番号 3 replaces an existing 3,
            ' while an entry without a 番号 is always appended.
            Dim 既存_index = _entityList.Find(Function(p) p.番号.HasValue AndAlso 新しいエンティティ.番号.HasValue AndAlso p.番号.Value = 新しいエンティティ.番号.Value)
            If 既存_index IsNot Nothing Then
                _entityList.Remove(既存_index)
            End If
            _entityList.Add(新しいエンティティ)
        End With
    End Sub

End Class
