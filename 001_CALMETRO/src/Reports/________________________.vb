' Report class: the constructor builds its components and detail formatting does nothing extra.
Namespace Reports
Partial Public Class 中間検査申請書_別紙_確認以降の軽微な変更の概要

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Empty handler: detail rows print exactly as designed.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
    End Sub
End Class
End Namespace
