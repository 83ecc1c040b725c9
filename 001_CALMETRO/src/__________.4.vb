''' <summary>
''' Dialog that closes on Escape and, while closing, commits grid edits in 入力フォーム_他の階概要's first
''' input control, then asks before discarding changes when apply was not clicked and CheckInput
''' reports changes.
''' </summary>
Public Class 階概要入力ダイアログ
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#Region "フォーム操作"
    Private Sub 階概要入力ダイアログ_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub 階概要入力ダイアログ_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' If the panel is empty or holds another type, this throws, so the confirmation is
            ' skipped.
            CType(入力フォーム_他の階概要.InputFlowLayoutPanel.Controls(0), 入力フォーム_階概要).DatagridCommit()
            If 入力フォーム_他の階概要._適用ボタンクリック = False Then
                If 入力フォーム_他の階概要.CheckInput = True Then    '変更がある場合は、
                    ' Button2 makes "No" the default, so pressing Enter keeps the dialog open.
                    Dim re As DialogResult = MessageBox.Show("変更された情報があります。保存せずに破棄しますか？", "変更確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If re = Windows.Forms.DialogResult.No Then
                        e.Cancel = True
                    End If
                End If
            End If
        Catch ex As Exception
            ' After an error, e.Cancel stays unset, so the dialog still closes.
            ErrorCatch.ErrorCall(ex, True)
        End Try

    End Sub
#End Region

End Class
