''' <summary>
''' Builds the per-item input controls for additional building entries and passes each one the
''' stored choice list and the copy callback.
''' </summary>
Public Class 入力フォーム_他の一の建築物ごとの内容

    Dim _ItemLista As List(Of String)

    ''' <summary>
    ''' 選択用リストの設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public WriteOnly Property ItemList() As List(Of String)
        Set(ByVal value As List(Of String))
            _ItemLista = value
        End Set
    End Property

    ''' <summary>
    ''' Callback that takes a nullable number and returns a 確認申請書_建築物_建築物別概要; each control created
    ''' afterwards gets the current value, so assign it first.
    ''' </summary>
    Public Event_棟概要の内容をコピー As Func(Of System.Nullable(Of Integer), Entity.確認申請書_建築物_建築物別概要)
    ''' <summary>
    ''' コントロールを作成する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function GetFormControl(ByVal indexNumber As Integer) As EntityMasterControl(Of Entity.建築工事届_一の建築物ごとの内容)
        Dim ctrl As New 入力フォーム_一の建築物ごとの内容
        ctrl.番号 = indexNumber
        ctrl.Button_他の一の建築物ごとの内容を入力.Visible = False

        ' If ItemList was never set, the combo box is left untouched.
        If _ItemLista IsNot Nothing Then
            ctrl.SetItemToSelectComboBox(_ItemLista)
        End If

        ctrl.Event_棟概要の内容をコピー = Me.Event_棟概要の内容をコピー

        Return ctrl
    End Function
End Class
