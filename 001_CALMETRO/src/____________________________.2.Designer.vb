<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_その他の建築設備の設計に関し意見を聴いた者
    Inherits CALMETRO.入力フォーム_その他の建築設備の設計に関し意見を聴いた者_Base

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'AutoScaleDimensions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        '
        '入力フォーム_他の建築設備の設計に関し意見を聴いた者
        '
        Me.Name = "入力フォーム_他の建築設備の設計に関し意見を聴いた者"
        Me.ResumeLayout(False)

    End Sub

End Class
