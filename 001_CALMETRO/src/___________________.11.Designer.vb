<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class プレビューダイアログ
    Inherits Global.CALMETRO.MasterDialog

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
        Me.ActiveReportsViewer = New GrapeCity.ActiveReports.Viewer.Win.Viewer()
        Me.SuspendLayout()
        '
        'ActiveReportsViewer
        '
        Me.ActiveReportsViewer.BackColor = System.Drawing.SystemColors.Control
        Me.ActiveReportsViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActiveReportsViewer.Document = New GrapeCity.ActiveReports.Document.SectionDocument("ARNet Document")
        Me.ActiveReportsViewer.Location = New System.Drawing.Point(0, 0)
        Me.ActiveReportsViewer.Name = "ActiveReportsViewer"
        Me.ActiveReportsViewer.ReportViewer.CurrentPage = 0
        Me.ActiveReportsViewer.ReportViewer.MultiplePageCols = 3
        Me.ActiveReportsViewer.ReportViewer.MultiplePageRows = 2
        Me.ActiveReportsViewer.ReportViewer.ViewType = GrapeCity.Viewer.Common.Model.ViewType.Normal
        Me.ActiveReportsViewer.Size = New System.Drawing.Size(1000, 559)
        Me.ActiveReportsViewer.TabIndex = 0
        Me.ActiveReportsViewer.TableOfContents.Text = "見出し一覧"
        CType(Me.ActiveReportsViewer.TableOfContents, GrapeCity.ActiveReports.Viewer.Win.SidebarPanel).Width = 200
        Me.ActiveReportsViewer.Toolbar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'プレビューダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1000, 559)
        Me.Controls.Add(Me.ActiveReportsViewer)
        Me.Name = "プレビューダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "プレビュー"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ActiveReportsViewer As GrapeCity.ActiveReports.Viewer.Win.Viewer
End Class
