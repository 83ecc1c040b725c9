''' <summary>
''' 完了検査申請書の作成画面(第四面)
''' </summary>
Public Class 申請書作成画面_完了検査申請書_第四面
    Inherits CALMETRO.入力フォーム_工事監理の状況

    ''' <summary>
    ''' This is the application whose fourth page this panel edits. Leave writes the page back into
    ''' it.
    ''' </summary>
    Private _申請書_完了検査申請書 As Entity.申請書_完了検査申請書

    ''' <summary>保持している申請書（完了検査申請書）を設定します。</summary>
    Public Property 申請書_完了検査申請書 As Entity.申請書_完了検査申請書
        Get
            Return _申請書_完了検査申請書
        End Get
        Set(ByVal value As Entity.申請書_完了検査申請書)
            _申請書_完了検査申請書 = value
        End Set
    End Property

    ''' <summary>
    ''' 初期化処理です。
    ''' </summary>
    Public Sub New()
        Me.New(New Entity.申請書_完了検査申請書)
    End Sub

    ''' <summary>
    ''' 初期化処理です。
    ''' </summary>
    Public Sub New(ByVal entity As Entity.申請書_完了検査申請書)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._申請書_完了検査申請書 = entity

        ' The fourth page is handed to the base form before CreateEntityList and SetValues fill
        ' the controls from it.
        Me.中間完了検査申請書_第四面 = _申請書_完了検査申請書.完了検査申請書.第四面

        Me.CreateEntityList()
        Me.SetValues(中間完了検査申請書_第四面)
    End Sub

    ''' <summary>
    ''' 初期処理です。
    ''' </summary>
    Private Sub 申請書作成画面_完了検査申請書_第四面_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The status combo box gets focus when the panel first loads.
            Me.ActiveControl = ComboBox_工事監理の状況
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 画面から離れる時（ドッキングされたウィンドウからも離れる時）に、値を反映します。
    ''' </summary>
    Private Sub 申請書作成画面_完了検査申請書_第四面_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Try
            ' Leaving the panel replaces the stored fourth page with what GetValues reads from the
            ' controls. Without this, edits would stay only on screen.
            Me._申請書_完了検査申請書.完了検査申請書.第四面 = Me.GetValues()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' （ボタン）の押下時処理です。
    ''' </summary>
    Private Sub Button_他物件から工事監理の状況を複写_Click(sender As Object, e As EventArgs) Handles Button_他物件から工事監理の状況を複写.Click
        Try
            ' The load dialog receives the application and the value 2. A false ChangeInfo means
            ' nothing was loaded, and the dialog is disposed on both paths.
            Dim dialog As New 申請書データ読込ダイアログ(Me._申請書_完了検査申請書, 2)
            dialog.ShowDialog()
            If Not dialog.ChangeInfo Then
                dialog.Dispose()
                Return
            End If
            dialog.Dispose()

            ' The controls are refilled from 中間完了検査申請書_第四面, the base-form object assigned in the
            ' constructor.
            Me.SetValues(中間完了検査申請書_第四面)

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


End Class
