' Shows the change-summary label, text box and explanation only when the assigned building
' record's application type is 4, and hides them otherwise, widening the notes explanation's
' bottom margin while they are visible.
Option Strict On


Imports ZalviDor
Imports CALMETRO.Util
Imports CALMETRO.CODEMST.Template
Imports System.Windows.Forms
Imports ZalviDor.MessageBoxUtil
Imports CALMETRO.ChangeControlColor

Partial Public Class 入力フォーム_棟概要
    Inherits CALMETRO.入力フォーム_棟概要_Base

#Region "Utility"

#Region " properties "

    Public Property 番号 As Integer?

    ''' <summary>
    ''' 入力データ
    ''' </summary>
    Public Property 独立部分の数 As Integer?

    ''' <summary>
    ''' Holds the notes label's margin from before the first time the change-summary controls are
    ''' shown, and stays Nothing until then, so later shows never overwrite it.
    ''' </summary>
    Private _備考_説明_既定Margin As Padding?

    ''' <summary>
    ''' 入力データ
    ''' </summary>
    Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物
        Get

            Return _申請書_確認申請書_建築物
        End Get
        Set(ByVal value As Entity.申請書_確認申請書_建築物)
            _申請書_確認申請書_建築物 = value

            ' A missing record or missing basic information takes the same hide path as any other
            ' type.
            If (_申請書_確認申請書_建築物 IsNot Nothing AndAlso _申請書_確認申請書_建築物.基本情報 IsNot Nothing) Then
                Dim 申請種別 As Integer? = 申請書_確認申請書_建築物.基本情報.申請書種別

                ' A Nothing type makes this comparison Nothing, which If treats as False, so the
                ' controls are hidden.
                If (申請種別 = 4) Then
                    Label_変更概要.Visible = True
                    TextBox_変更概要.Visible = True

                    Label_変更概要_説明.Visible = True
                    ' Gives the notes explanation a 10-pixel bottom margin (left 3, top 0, right
                    ' 3) when the change-summary controls appear. Both Else branches restore the
                    ' margin the label had before.
                    If Not _備考_説明_既定Margin.HasValue Then _備考_説明_既定Margin = Label_備考_説明.Margin
                    Label_備考_説明.Margin = New Padding(3, 0, 3, 10)

                Else
                    Label_変更概要.Visible = False
                    TextBox_変更概要.Visible = False

                    Label_変更概要_説明.Visible = False
                    ' If the controls were never shown, nothing was saved and the margin is left
                    ' untouched.
                    If _備考_説明_既定Margin.HasValue Then Label_備考_説明.Margin = _備考_説明_既定Margin.Value
                End If
            Else

                Label_変更概要.Visible = False
                TextBox_変更概要.Visible = False

                Label_変更概要_説明.Visible = False
                If _備考_説明_既定Margin.HasValue Then Label_備考_説明.Margin = _備考_説明_既定Margin.Value
            End If

        End Set
    End Property

#End Region


#End Region

End Class
