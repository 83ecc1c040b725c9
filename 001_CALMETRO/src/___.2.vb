''' <summary>
''' 第四面入力クラス
''' </summary>
''' <remarks></remarks>
Public Class 申請書作成画面_中間検査申請書_第四面
    Inherits CALMETRO.入力フォーム_工事監理の状況

    ''' <summary>
    ''' Entity edited by this form; the constructor reads its 中間検査申請書.第四面 and the Leave handler
    ''' writes that same member back.
    ''' </summary>
    Public Property 申請書_中間検査申請書 As CALMETRO.Entity.申請書_中間検査申請書

    Public Sub New()
        ' Starts from a new, empty entity so that the other constructor always receives an entity
        ' instance.
        Me.New(New CALMETRO.Entity.申請書_中間検査申請書())
    End Sub

    ''' <summary>
    ''' Binds the form to the given entity: its 第四面 is kept in 中間完了検査申請書_第四面 and pushed into the
    ''' controls before the form loads.
    ''' </summary>
    Public Sub New(ByVal entity As CALMETRO.Entity.申請書_中間検査申請書)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        申請書_中間検査申請書 = entity
        中間完了検査申請書_第四面 = _申請書_中間検査申請書.中間検査申請書.第四面
        CreateEntityList() '展開
        SetValues(中間完了検査申請書_第四面) 'エンティティの値を各コントロールに設定する　ロード時にやらないとプルダウンに値が設定できないケース用
    End Sub

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 申請書作成画面_中間検査申請書_第四面_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Gives initial focus to the 工事監理の状況 combo box when the form is shown.
        Try
            'ユーザーコントロールのタブオーダー設定
            Me.ActiveControl = ComboBox_工事監理の状況
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' フォームを離れるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 申請書作成画面_中間検査申請書_第四面_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            ' Replaces the entity's 第四面 with the current control values each time focus leaves the
            ' form.
            _申請書_中間検査申請書.中間検査申請書.第四面 = GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 他物件から複写ボタンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_他物件から工事監理の状況を複写_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_他物件から工事監理の状況を複写.Click
        Try

            '申請書データ読込ダイアログを開く。
            Using dialog As New 申請書データ読込ダイアログ(_申請書_中間検査申請書, 2)
            dialog.ShowDialog()
            ' Controls are reloaded only when the dialog reports a change; otherwise the handler
            ' returns and the Using block disposes the dialog.
            If dialog.ChangeInfo = False Then
                Exit Sub
            Else
                dialog.Dispose()
                SetValues(中間完了検査申請書_第四面) 'エンティティの値を各コントロールに設定する
            End If
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
