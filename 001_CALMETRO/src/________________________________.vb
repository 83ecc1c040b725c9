Public Class 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要
    Inherits 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要_Base

    Public Enum Enum_種別
        構造_設計
        構造_法適合
        設備_設計
        設備_法適合
    End Enum

    Public Property 番号 As Integer?
    Public Property CanSet As Boolean
    ''' <summary>
    ''' Backing list whose order matches the combo box items, so an index selected in ComboBox_氏名
    ''' picks the same entry here.
    ''' </summary>
    Private _設計者リスト As List(Of Entity.代理者_設計者_工事監理者)
    Public Property 設計者リスト As List(Of Entity.代理者_設計者_工事監理者)
        Get
            Return _設計者リスト
        End Get
        Set(ByVal value As List(Of Entity.代理者_設計者_工事監理者))
            ' The list is stored even when it is Nothing, but in that case the combo items are
            ' left as they were.
            _設計者リスト = value
            If value Is Nothing Then
                Return
            End If
            ' The typed text is saved and restored because clearing and refilling Items would
            ' otherwise lose the name currently shown.
            Dim s = Me.ComboBox_氏名.Text
            Me.ComboBox_氏名.Items.Clear()
            For Each n In _設計者リスト
                Me.ComboBox_氏名.Items.Add(n.氏名)
            Next
            Me.ComboBox_氏名.Text = s
        End Set
    End Property

    ''' <summary>
    ''' 氏名 is read from the combo text, so a name typed by hand that is not in the list is returned
    ''' as it is.
    ''' </summary>
    Public Overrides Function GetValues() As Entity.構造設備設計一級建築士である旨の表示をした者_概要
        Return New Entity.構造設備設計一級建築士である旨の表示をした者_概要 With {
            .番号 = _番号,
            .氏名 = Me.ComboBox_氏名.Text,
            .資格 = Me.TextBox_資格.Text
            }
    End Function

    Public Overrides Sub SetValues(entity As Entity.構造設備設計一級建築士である旨の表示をした者_概要)
        ' 番号 is not shown in any control here, and GetValues hands it back, so a row keeps its
        ' number through a round trip.
        _番号 = entity.番号
        Me.ComboBox_氏名.Text = entity.氏名
        Me.TextBox_資格.Text = entity.資格
    End Sub

    ''' <summary>
    ''' Setting the kind also relabels the form, and the selection handler later uses it to choose
    ''' which qualification number to copy.
    ''' </summary>
    Public Property 種別 As Enum_種別
        Get
            Return _種別
        End Get
        Set(value As Enum_種別)
            _種別 = value
            Select Case _種別
                Case Enum_種別.構造_設計
                    Label_種別.Text = "構造-設計"
                    Label_構造設計一級建築士交付第.Text = "構造設計一級建築士交付第"
                Case Enum_種別.構造_法適合
                    Label_種別.Text = "構造-法適合"
                    Label_構造設計一級建築士交付第.Text = "構造設計一級建築士交付第"
                Case Enum_種別.設備_設計
                    Label_種別.Text = "設備-設計"
                    Label_構造設計一級建築士交付第.Text = "設備設計一級建築士交付第"
                Case Enum_種別.設備_法適合
                    Label_種別.Text = "設備-法適合"
                    Label_構造設計一級建築士交付第.Text = "設備設計一級建築士交付第"
            End Select
        End Set
    End Property
    Private _種別 As Enum_種別

    Public Sub New()
        MyClass.New(New List(Of Entity.代理者_設計者_工事監理者))
    End Sub
    ''' <summary>
    ''' A Nothing list leaves the combo box empty, and the selection handler then does nothing.
    ''' </summary>
    Public Sub New(ByVal entityList As List(Of Entity.代理者_設計者_工事監理者))
        Me.InitializeComponent()
        _設計者リスト = entityList
        Me.ComboBox_氏名.Items.Clear()
        If _設計者リスト Is Nothing Then
            Return
        End If
        For Each n In entityList
            Me.ComboBox_氏名.Items.Add(n.氏名)
        Next
    End Sub

    Private Sub ComboBox_氏名_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_氏名.SelectedIndexChanged
        Try
            'ちょっと誰の下にいるか探す
            Dim p = Me.Parent
            While Not TypeOf p Is 入力フォーム_構造設備設計一級建築士である旨の表示をした者
                p = p.Parent
            End While
            ' Fills only when the parent allows it, a list exists and an entry after the first is
            ' chosen; for example, selecting index 2 under 設備_設計 copies _設計者リスト(2).設備設計資格番号.
            If CType(p, 入力フォーム_構造設備設計一級建築士である旨の表示をした者).CanSet AndAlso _設計者リスト IsNot Nothing AndAlso Me.ComboBox_氏名.SelectedIndex > 0 Then
                Select Case _種別
                    Case Enum_種別.構造_設計, Enum_種別.構造_法適合
                        Me.TextBox_資格.Text = _設計者リスト(Me.ComboBox_氏名.SelectedIndex).構造設計資格番号
                    Case Enum_種別.設備_設計, Enum_種別.設備_法適合
                        Me.TextBox_資格.Text = _設計者リスト(Me.ComboBox_氏名.SelectedIndex).設備設計資格番号
                End Select
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

End Class
''' <summary>
''' Closes the generic EntityMasterControl over this entity type, so the class above can override
''' GetValues and SetValues.
''' </summary>
Public Class 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要_Base
    Inherits EntityMasterControl(Of Entity.構造設備設計一級建築士である旨の表示をした者_概要)
End Class
