Public Partial Class EntityMasterControl(Of T As {Entity.IIndexable, New})
    Inherits CALMETRO.MasterControl

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Viewの内容をEntityにセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Function GetValues() As T
        ' Callers get Nothing unless a derived control overrides this.
        Return Nothing
    End Function

    ''' <summary>
    ''' Viewの内容をListでEntityにセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Function GetValuesList(entityList As List(Of T)) As List(Of T)
        ' The argument is not read here, and the base version returns Nothing.
        Return Nothing
    End Function


    ''' <summary>
    ''' EntityのデータをViewにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub SetValues(values As T)

    End Sub


    ''' <summary>
    ''' EntityのリストデータをViewにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub SetValues(values As List(Of T))

    End Sub
End Class
