<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_中間検査申請書_第四面
    Inherits 入力フォーム_工事監理の状況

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_他物件から工事監理の状況を複写 = New CALMETRO.NormalButton()
        Me.SuspendLayout()
        '
        'Button_他物件から工事監理の状況を複写
        '
        Me.Button_他物件から工事監理の状況を複写.Location = New System.Drawing.Point(721, 8)
        Me.Button_他物件から工事監理の状況を複写.Name = "Button_他物件から工事監理の状況を複写"
        Me.Button_他物件から工事監理の状況を複写.Size = New System.Drawing.Size(113, 58)
        Me.Button_他物件から工事監理の状況を複写.TabIndex = 11
        Me.Button_他物件から工事監理の状況を複写.Text = "他物件から工事監理の状況を複写"
        Me.Button_他物件から工事監理の状況を複写.UseVisualStyleBackColor = True
        '
        '申請書作成画面_中間検査申請書_第四面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button_他物件から工事監理の状況を複写)
        Me.Name = "申請書作成画面_中間検査申請書_第四面"
        Me.Size = New System.Drawing.Size(850, 637)
        Me.Controls.SetChildIndex(Me.Button_他物件から工事監理の状況を複写, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_他物件から工事監理の状況を複写 As NormalButton
End Class
