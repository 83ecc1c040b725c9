''' <summary>
''' 物件のロックを持つ画面（メインメニューが物件IDでロックの付与、解除を行う）
''' </summary>
Public Interface 物件更新IF

    ''' <summary>
    ''' 物件ID
    ''' </summary>
    ReadOnly Property 物件ID As String

End Interface
