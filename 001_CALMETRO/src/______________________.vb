''' <summary>
''' Serves as the input form for one minor-change summary entry. GetValues builds a fresh entity
''' from the two text boxes and the stored number, and SetValues writes an entity's values back into
''' them. The number has no text box, so it is held in a field to survive the round trip.
''' </summary>
Public Class 入力フォーム_他の確認以降の軽微な変更の概要
    Inherits 入力フォーム_他の確認以降の軽微な変更の概要_Base

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Public Overrides Function GetValues() As Entity.中間完了検査申請書_第三面_確認以降の軽微な変更の概要
        ' A new entity is built on each call, so later edits to the text boxes do not change an
        ' entity already returned.
        Return New Entity.中間完了検査申請書_第三面_確認以降の軽微な変更の概要() With {
        .番号 = Me._番号,
        .変更された設計図書の種類 = Me.TextBox_変更された設計図書の種類.Text,
        .変更の概要 = Me.TextBox_変更の概要.Text
                }
    End Function

    Public Overrides Sub SetValues(entity As Entity.中間完了検査申請書_第三面_確認以降の軽微な変更の概要)
        With entity
            Me.番号 = .番号
            Me.TextBox_変更された設計図書の種類.Text = .変更された設計図書の種類
            Me.TextBox_変更の概要.Text = .変更の概要
        End With

    End Sub

    Private _番号 As Integer?
    Public Property 番号 As Integer?
        Get
            Return Me._番号
        End Get
        Set(value As Integer?)
            Me._番号 = value
        End Set
    End Property
End Class
Public Class 入力フォーム_他の確認以降の軽微な変更の概要_Base
    Inherits EntityMasterControl(Of Entity.中間完了検査申請書_第三面_確認以降の軽微な変更の概要)
End Class
