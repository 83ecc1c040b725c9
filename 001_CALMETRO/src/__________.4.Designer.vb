<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 階概要入力ダイアログ
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(階概要入力ダイアログ))
        Me.入力フォーム_他の階概要 = New CALMETRO.入力フォーム_他の階概要
        Me.SuspendLayout()
        '
        '入力フォーム_他の階概要
        '
        Me.入力フォーム_他の階概要.CurrentIndex = 0
        Me.入力フォーム_他の階概要.Current階種別 = ""
        Me.入力フォーム_他の階概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の階概要.EndNumber = 10
        Me.入力フォーム_他の階概要.IndexCount = 10
        Me.入力フォーム_他の階概要.IndexSize = 1
        Me.入力フォーム_他の階概要.InputInfo = False
        Me.入力フォーム_他の階概要.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の階概要.Name = "入力フォーム_他の階概要"
        Me.入力フォーム_他の階概要.Size = New System.Drawing.Size(759, 801)
        Me.入力フォーム_他の階概要.StartNumber = 1
        Me.入力フォーム_他の階概要.TabIndex = 0
        '
        '階概要入力ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 801)
        Me.Controls.Add(Me.入力フォーム_他の階概要)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "階概要入力ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "第五面（建築物の階別概要）"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 入力フォーム_他の階概要 As CALMETRO.入力フォーム_他の階概要
End Class
