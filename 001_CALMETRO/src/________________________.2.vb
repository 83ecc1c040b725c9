''' <summary>
''' Holds one building application and edits its elevator overview list, loading it into the
''' embedded form on construction and writing it back whenever the tab is left.
''' </summary>
Public Class 申請書作成画面_確認申請書_建築物_昇降機の概要
    Inherits MasterControl

    Public Sub New()
        Me.New(New Entity.申請書_確認申請書_建築物)
    End Sub

    Public Sub New(ByVal entity As Entity.申請書_確認申請書_建築物)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        申請書_確認申請書_建築物 = entity

        入力フォーム_複数台設置の機種概要.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.昇降機の概要リスト)

    End Sub

    ''' <summary>
    ''' Leaving the tab stores the form's values into the entity.
    ''' </summary>
    Private Sub TabPage_昇降機の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_昇降機の概要.Leave
        Try
            申請書_確認申請書_建築物.確認申請書_建築物.昇降機の概要リスト = 入力フォーム_複数台設置の機種概要.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
End Class
