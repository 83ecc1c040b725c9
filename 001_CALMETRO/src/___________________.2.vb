' Builds one minor-change summary sub-control per index, stamping that index into its 番号 and
' caption.
Imports CALMETRO.Entity

Public Class 入力フォーム_他の確認以降の軽微な変更


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of 中間完了検査申請書_第三面_確認以降の軽微な変更の概要)
        Dim control As New 入力フォーム_他の確認以降の軽微な変更の概要() With { _
                        .番号 = indexNumber _
                    }
        ' Index 3 gives the caption ending in 3.
        control.Label_他の確認以降の軽微な変更の概要.Text = "　他の確認以降の軽微な変更の概要" & indexNumber
        Return control
    End Function

End Class
