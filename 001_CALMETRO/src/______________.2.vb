''' <summary>
''' Builds one 入力フォーム_工事施工者 per index for the additional-contractor list, numbering it, labelling it
''' and showing only its copy-from-representative button. The copy callback held here at build time
''' is copied into each child form.
''' </summary>
Public Class 入力フォーム_他の工事施工者

    Private _区分 As GlobalConst.区分

    Public Event_代表となる工事施工者の内容をコピー As Func(Of Entity.工事施工者)

    Public Property 区分 As GlobalConst.区分
        Get
            Return _区分
        End Get
        Set(value As GlobalConst.区分)
            _区分 = value
        End Set
    End Property

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.工事施工者)
        Dim inputForm As New 入力フォーム_工事施工者
        inputForm.番号 = indexNumber
        ' A 区分 of 0 counts as unset, so nothing is passed to the child.
        If _区分 <> 0 Then
            inputForm.区分 = _区分
        End If

        Dim 項番 As String = "4"
        ' The item number is 6 for 建築物 and 4 for any other 区分; for example, index 2 under 建築物
        ' gives 【6.工事施工者】(2).
        If 区分 = GlobalConst.区分.建築物 Then
            項番 = "6"
        End If

        inputForm.Label_工事施工者.Text = "　【" & 項番 & ".工事施工者】(" & CStr(indexNumber) & ")"
        inputForm.Button_代表となる工事施工者の内容をコピー.Visible = True
        inputForm.Button_代理者の内容を工事施工者にコピー.Visible = False
        inputForm.Button_設計者の内容を工事施工者にコピー.Visible = False
        inputForm.Event_代表となる工事施工者の内容をコピー = Event_代表となる工事施工者の内容をコピー
        inputForm.Button_他の工事施工者.Visible = False

        Return inputForm
    End Function

End Class
