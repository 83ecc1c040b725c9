''' <summary>
''' Creates one 入力フォーム_申請者 per index for the extra-applicant list, sharing this 申請書 and hiding the
''' child's copy and add-applicant buttons.
''' </summary>
Public Class 入力フォーム_その他の申請者

    Private _申請書 As Entity.申請書

    Public Event_建築主の内容を一括反映 As Func(Of Entity.申請者)

    Public Property 申請書 As Entity.申請書
        Get
            Return _申請書
        End Get
        Set(value As Entity.申請書)
            _申請書 = value
        End Set
    End Property

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.申請者)
        Dim inputForm As New 入力フォーム_申請者
        inputForm.番号 = indexNumber
        inputForm.申請書 = _申請書
        inputForm.FlowLayoutPanel_コピーボタン.Visible = False
        inputForm.Button_その他の申請者を入力.Visible = False

        ' With no 申請書 there is no 申請区分 to choose a label from, so the child keeps its default
        ' label.
        If _申請書 Is Nothing Then
            Return inputForm
        End If

        ' 申請区分 2 selects the notifier-official wording, so index 3 gives その他の通知者官職3, and any other
        ' value gives その他の申請者3.
        If _申請書.基本情報.申請区分 = 2 Then
            inputForm.Label_申請者.Text = "　その他の通知者官職" & CStr(indexNumber)
        Else
            inputForm.Label_申請者.Text = "　その他の申請者" & CStr(indexNumber)
        End If

        Return inputForm
    End Function

End Class
