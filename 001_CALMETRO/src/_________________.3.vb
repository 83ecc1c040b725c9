Partial Public Class 印刷ダイアログ_確認申請書_建築物
    Inherits 印刷ダイアログ

    ''' <summary>
    ''' Returns at most three types, always in this order: confirmation application, power of
    ''' attorney, building plan summary. If nothing is ticked, the list is empty.
    ''' </summary>
    Protected Overrides Function GetSelectedTypes() As List(Of GlobalConst.申請書出力種別)
        Dim ret As New List(Of GlobalConst.申請書出力種別)()
        ' A new page checkbox must be added to the matching list, or ticking it alone will never
        ' select its document. The order within the list does not matter because only Any is
        ' tested.
        Dim CheckList_確認申請書_建築物 As New List(Of NormalCheckBox)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_第一面)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_第二面)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_第三面)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_第四面)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_第五面)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_第六面)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_昇降機の概要)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_他の建築主)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_その他の設計者)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日)
        CheckList_確認申請書_建築物.Add(Me.CheckBox_確認申請書_建築物_別紙_他の床面積)

        ' All ticked pages collapse into one entry per document type, so ticking three pages still
        ' adds only one item.
        If CheckList_確認申請書_建築物.Any(Function(p As NormalCheckBox) p.Checked) Then
            ' The saved project XML is loaded only when a confirmation-application page is ticked,
            ' and on every such call. A value of exactly "4" (計画変更確認申請書) picks 計画変更確認申請書. If
            ' the element is missing, Value is Nothing and the standard form is used. A missing or
            ' malformed file throws here.
            Dim 申請書種別 As GlobalConst.申請書出力種別 =
                               If(XElement.Load(Me._xmlPath).<基本情報>.<申請書種別>.Value = Convert.ToString(4),
                                GlobalConst.申請書出力種別.計画変更確認申請書,
                                GlobalConst.申請書出力種別.確認申請書)
            ret.Add(申請書種別)
        End If

        Dim CheckList_委任状 As New List(Of NormalCheckBox)
        CheckList_委任状.Add(Me.CheckBox_委任状)
        CheckList_委任状.Add(Me.CheckBox_委任状_別紙_その他の委任者)

        If CheckList_委任状.Any(Function(p As NormalCheckBox) p.Checked) Then
            ret.Add(GlobalConst.申請書出力種別.委任状)
        End If


        Dim CheckList_建築計画概要書 As New List(Of NormalCheckBox)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_第一面)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_第二面)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_第三面)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_他の建築主)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_その他の設計者)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_その他の工事監理者)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_他の工事施工者)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_他の許可認定等)
        CheckList_建築計画概要書.Add(Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日)

        If CheckList_建築計画概要書.Any(Function(p As NormalCheckBox) p.Checked) Then
            ret.Add(GlobalConst.申請書出力種別.建築計画概要書)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' 追加の出力ファイル生成処理があればここに実装する
    ''' </summary>
    ''' <param name="outputPath">出力先パス</param>
    ''' <remarks></remarks>
    Protected Overrides Sub OutputOtherFile(outputPath As String)
        ' Only the 建築工事届 checkbox decides this; the pages ticked in this dialog do not.
        If Me.CheckBox_建築工事届.Checked Then Me.Output_建築工事届(outputPath)
    End Sub
End Class
