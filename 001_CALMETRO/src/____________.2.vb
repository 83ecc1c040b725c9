''' <summary>
''' Dialog on MasterDialog that shows a given message, can relabel its Yes and No buttons, and gives
''' the No button focus when loaded.
''' </summary>
Public Class 確認メッセージダイアログ
    Inherits MasterDialog

    Sub New(ByVal message As String)
        InitializeComponent()
        MessageLabel.Text = message
    End Sub

    Sub New(ByVal message As String, ByVal yesButtonLabel As String, ByVal noButtonLabel As String)
        MyClass.New(message)
        YesButton.Text = yesButtonLabel
        NoButton.Text = noButtonLabel
    End Sub

    Private Sub 確認メッセージダイアログ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NoButton.Focus()
    End Sub

End Class
