''' <summary>
''' Builds one 代理者_設計者_工事監理者 input form per index for additional designers or construction
''' supervisors. Each form gets this control's 種別, 区分, 申請書種別 and 構造設備設計一級建築士である旨の表示をした者 values, and
''' its label and buttons are reconfigured. The copy-from-representative callback is passed through
''' to every generated form. The other copy buttons and the extra input panel are hidden. ClearEx
''' prunes the structural/equipment architect lists so that only entries numbered 1 remain.
''' </summary>
Public Class 入力フォーム_その他の設計者_工事監理者

    ''' <summary>
    ''' 種別（設計者・工事監理者）
    ''' </summary>
    Public Property 種別 As 入力フォーム_代理者_設計者_工事監理者.Enum_種別
    ''' <summary>
    ''' 区分（委任の場合、ここを上書きする）
    ''' </summary>
    Public Property 区分 As GlobalConst.区分
    ''' <summary>
    ''' 申請書種別
    ''' </summary>
    Public Property 申請書種別 As 入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別
    ''' <summary>
    ''' 構造設備設計一級建築士である旨の表示をした者
    ''' </summary>
    Public Property 構造設備設計一級建築士である旨の表示をした者 As Entity.構造設備設計一級建築士である旨の表示をした者
    Public Event_代表となる設計者_工事監理者の内容をコピー As Func(Of Entity.代理者_設計者_工事監理者)

    Protected Overrides Function GetFormControl(ByVal indexNumber As Integer) As EntityMasterControl(Of Entity.代理者_設計者_工事監理者)
        Dim result As New 入力フォーム_代理者_設計者_工事監理者

        result.種別 = Me.種別
        ' 区分 is copied only when it is nonzero, so a zero value leaves the generated form's own 区分
        ' in place.
        If Me.区分 <> 0 Then
            result.区分 = Me.区分
        End If
        result.番号 = indexNumber '背景色を決定する。
        result.申請書種別 = 申請書種別
        result.構造設備設計一級建築士である旨の表示をした者 = Me.構造設備設計一級建築士である旨の表示をした者
        ' With 種別 = 設計者 and index 2, the label reads "(その他の設計者2)"; a 種別 matching neither case
        ' leaves the label unchanged.
        Select Case 種別
            Case 入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
                result.Label_代理者_設計者_工事監理者.Text = "　(その他の設計者" & indexNumber & ")"
            Case 入力フォーム_代理者_設計者_工事監理者.Enum_種別.工事監理者
                result.Label_代理者_設計者_工事監理者.Text = "　(その他の工事監理者" & indexNumber & ")"
                result.CheckBox_未定.Visible = False
        End Select
        result.Button_代表となる設計者_工事監理者の内容をコピー.Visible = True
        result.Event_代表となる設計者_工事監理者の内容をコピー = Me.Event_代表となる設計者_工事監理者の内容をコピー
        result.Button_代理者の内容を設計者にコピー.Visible = False
        result.Button_代理者の内容を工事監理者にコピー.Visible = False
        result.Button_設計者の内容を工事監理者にコピー.Visible = False
        result.OtherInputFlowLayoutPanel.Visible = False '工事監理者にはより詳しい内容あり

        Return result
    End Function

    Public Overrides Sub ClearEx()
        ' When no entity has been assigned, nothing is cleared; otherwise each of the four lists
        ' is pruned in place, dropping entries whose 番号 is missing or not 1.
        If Me.構造設備設計一級建築士である旨の表示をした者 IsNot Nothing Then
            Me.Clear_構造設備設計一級建築士である旨の表示をした者_概要(Me.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者)
            Me.Clear_構造設備設計一級建築士である旨の表示をした者_概要(Me.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者)
            Me.Clear_構造設備設計一級建築士である旨の表示をした者_概要(Me.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者)
            Me.Clear_構造設備設計一級建築士である旨の表示をした者_概要(Me.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者)
        End If
    End Sub
    ''' <summary>
    ''' 構造設備設計一級建築士である旨の表示をした者のクリア
    ''' </summary>
    ''' <param name="構造設備設計一級建築士である旨の表示をした者リスト"></param>
    Private Sub Clear_構造設備設計一級建築士である旨の表示をした者_概要(ByVal 構造設備設計一級建築士である旨の表示をした者リスト As List(Of Entity.構造設備設計一級建築士である旨の表示をした者_概要))
        構造設備設計一級建築士である旨の表示をした者リスト.RemoveAll(Function(x) x.番号.HasValue = False OrElse x.番号.Value <> 1)
    End Sub
End Class

Public Class 入力フォーム_その他の設計者_工事監理者_Base
    Inherits RequestInputIndexControl(Of Entity.代理者_設計者_工事監理者)
End Class
