' Shows the version dialog: on load it writes the application version into a label and, when
' AppSettings reports the CAPS NET flag enabled, replaces the logo image; the OK button closes it.
' Exceptions in either handler are passed to OnError.
Imports CALMETRO.Util.Error

Public NotInheritable Class バージョン情報ダイアログ
    Inherits MasterDialog

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "イベントハンドラ"
    ''' <summary>
    ''' ダイアログの Loadイベントを処理します。
    ''' </summary>
    ''' <param name="sender">イベントの発生元を表す <see cref="Object"/>。</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs"/> 。</param>
    ''' <remarks></remarks>
    Private Sub VersionInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LabelVersion.Text = String.Format("バージョン {0}", GlobalConst.ApplicationVersion)
            If AppSettings.GetCapsNetEnabled() Then
                Using splash As Bitmap = My.Resources.CAPS_NET_Splash
                    Dim oldImage As Image = LogoPictureBox.Image
                    ' A copy is assigned because the Using block disposes splash when it ends. The
                    ' old logo is disposed only after it has been replaced, so the picture box
                    ' never holds a disposed image.
                    LogoPictureBox.Image = New Bitmap(splash)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End Using
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンをクリック時、ダイアログを閉じます。
    ''' </summary>
    ''' <param name="sender">イベントの発生元を表す <see cref="Object"/>。</param>
    ''' <param name="e">イベントデータを格納している <see cref="EventArgs"/> 。</param>
    ''' <remarks></remarks>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region
End Class
