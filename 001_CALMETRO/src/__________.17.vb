' Edits one 申請者 record. GetValues builds a new entity from the 番号 property and two text boxes, and
' SetValues fills the boxes back without touching 番号. Assigning 申請書 rewrites label and button
' captions from its 申請区分, 申請書種別 and 区分. Both buttons only call caller-assigned Action fields and
' pass any exception to OnError.
Imports CALMETRO.Entity

Public Class 入力フォーム_申請者

    Public Overrides Function GetValues() As 申請者

        Return New 申請者 With {
            .番号 = 番号,
            .会社名 = TextBox_会社名.Text,
            .氏名 = TextBox_氏名.Text
        }
    End Function

    Public Overrides Sub SetValues(ByVal entity As 申請者)
        With entity
            TextBox_会社名.Text = .会社名
            TextBox_氏名.Text = .氏名
        End With
    End Sub

    ''' <summary>
    ''' SetValues never copies 番号, so the caller must set it before GetValues, or the new entity
    ''' carries whatever number was left here.
    ''' </summary>
    Public Property 番号 As Integer?

    Private _申請書 As 申請書

    Public Property 申請書 As 申請書
        Get
            Return _申請書
        End Get
        Set(ByVal value As 申請書)
            _申請書 = value
            ' Nothing is stored, but the captions keep their current text.
            If _申請書 Is Nothing Then
                Return
            End If


            With _申請書

                ' Only 申請区分 2 renames the applicant captions, and nothing resets them, so the text
                ' from an earlier assignment stays for any other value.
                If .基本情報.申請区分 = 2 Then

                    Select Case .基本情報.申請書種別
                        Case 5
                            Label_申請者.Text = "　申請者官職"
                            Label_会社名.Text = "官職名"
                            Button_その他の申請者を入力.Text = "「その他の申請者官職」を入力"
                        Case Else
                            Label_申請者.Text = "　通知者官職"
                            Label_会社名.Text = "官職名"
                            Button_その他の申請者を入力.Text = "「その他の通知者官職」を入力"
                    End Select
                End If


                ' Types 1 and 4 pick the caption from 区分. A 区分 outside 1 to 5, or a type outside 1
                ' to 5, leaves the button text unchanged.
                Select Case .基本情報.申請書種別
                    Case 1, 4
                        '建築主
                        Select Case .基本情報.区分
                            Case 1 : Button_建築主の内容を一括反映.Text = "「建築主」の内容を一括反映"
                            Case 2, 5 : Button_建築主の内容を一括反映.Text = "「設置者」の内容を一括反映"
                            Case 3, 4 : Button_建築主の内容を一括反映.Text = "「築造主」の内容を一括反映"
                        End Select
                    Case 2, 3, 5
                        '複数
                        ' case 4じゃないのは指定道路重複部だけなので　工事完了検査申請書なんかはcase1,4
                        Button_建築主の内容を一括反映.Text = "「建築主、設置者又は築造主」の内容を一括反映"
                End Select
            End With
        End Set
    End Property


    ''' <summary>
    ''' These are plain delegate fields rather than events, so each one holds a single handler and a
    ''' new assignment replaces it.
    ''' </summary>
    Public Event_建築主の内容を一括反映 As Action
    Public Event_その他の申請者を入力 As Action

    Private Sub Button_建築主の内容を一括反映_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_建築主の内容を一括反映.Click
        Try
            If Event_建築主の内容を一括反映 IsNot Nothing Then Event_建築主の内容を一括反映.Invoke()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_その他の申請者を入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_その他の申請者を入力.Click
        Try
            If Event_その他の申請者を入力 IsNot Nothing Then Event_その他の申請者を入力.Invoke()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
