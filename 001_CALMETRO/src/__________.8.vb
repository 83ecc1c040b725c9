''' <summary>
''' Edits a 委任状 entity through checkboxes, text boxes and a calendar control. SetValues keeps the
''' given 申請書 and 委任状 and loads the controls from the 委任状. GetValues then writes the controls back
''' into that same 委任状 object and returns it, so SetValues must run first. The copy, clear, preview
''' and other-委任者 buttons each call a public delegate field that is set from outside the class, and
''' do nothing while that field is Nothing. The 計画変更確認申請 checkbox is enabled and disabled by the
''' 確認申請 checkbox.
''' </summary>
Public Class 入力フォーム_委任状
    Inherits MasterControl
    Public Property 申請書 As Entity.申請書
    Public Property 委任状 As Entity.委任状
    Public Sub New()
        Try
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            CheckBox_委任する業務_計画変更確認申請.Enabled = False '初期表示では無効とする

            ' The notes button is hidden whenever GetCapsNetEnabled returns True. The 計画変更確認申請
            ' checkbox stays disabled until 確認申請 becomes checked, either by the user or by
            ' SetValues.
            If AppSettings.GetCapsNetEnabled() Then
                Me.Button_注意事項.Visible = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Changes the 委任状 instance given to SetValues in place rather than building a new one. If
    ''' SetValues has not run, Me.委任状 is Nothing and the first member access throws.
    ''' </summary>
    Public Function GetValues() As Entity.委任状
        With Me.委任状
            .委任する業務.確認申請業務 = CheckBox_委任する業務_確認申請.Checked
            .委任する業務.計画変更確認申請業務 = CheckBox_委任する業務_計画変更確認申請.Checked
            .委任する業務.中間検査申請業務 = CheckBox_委任する業務_中間検査申請.Checked
            .委任する業務.完了検査申請業務 = CheckBox_委任する業務_完了検査申請.Checked
            .委任する業務.仮使用認定申請業務 = CheckBox_委任する業務_仮使用認定申請.Checked

            .委任する業務.工事施工者届 = CheckBox_委任する業務_工事施工者届.Checked
            .委任する業務.工事監理者届 = CheckBox_委任する業務_工事監理者届.Checked
            .委任する業務.軽微な変更説明書 = CheckBox_委任する業務_軽微な変更説明書.Checked

            .建築物等の名称 = TextBox_建築物等の名称.Text
            .敷地の地名地番 = TextBox_敷地の地名地番.Text
            .委任先.氏名 = TextBox_委任先_氏名.Text
            .委任先.会社名 = TextBox_委任先_会社名.Text
            .委任先.住所 = TextBox_委任先_住所.Text
            .委任者.日付 = JapaneseCalendarControl_委任者_日付.GetValue
            .委任者.住所 = TextBox_委任者_住所.Text
            .委任者.氏名 = TextBox_委任者_氏名.Text

        End With
        Return Me.委任状
    End Function
    ''' <summary>
    ''' The 申請書 is stored, but this class reads it only for 申請区分.
    ''' </summary>
    Public Sub SetValues(申請書 As Entity.申請書, 委任状 As Entity.委任状)
        Me.申請書 = 申請書

        Me.委任状 = 委任状

        '申請区分が計画通知の場合は文言を置き換える
        If 申請書.基本情報.申請区分 = 2 Then
            CheckBox_委任する業務_確認申請.Text = "計画通知"
            CheckBox_委任する業務_計画変更確認申請.Text = "計画変更通知"
            CheckBox_委任する業務_中間検査申請.Text = "特定工程工事終了通知"
            CheckBox_委任する業務_完了検査申請.Text = "工事完了通知"
            CheckBox_委任する業務_仮使用認定申請.Text = "仮使用認定申請"
        End If

        With Me.委任状
            ' If(x, False) shows a Nothing value as unchecked. 確認申請 is set first: if the new value
            ' differs from the current one, its CheckedChanged handler runs and sets the Enabled
            ' state of 計画変更確認申請 before the next line assigns that box's stored value.
            CheckBox_委任する業務_確認申請.Checked = If(.委任する業務.確認申請業務, False)
            CheckBox_委任する業務_計画変更確認申請.Checked = If(.委任する業務.計画変更確認申請業務, False)
            CheckBox_委任する業務_中間検査申請.Checked = If(.委任する業務.中間検査申請業務, False)
            CheckBox_委任する業務_完了検査申請.Checked = If(.委任する業務.完了検査申請業務, False)
            CheckBox_委任する業務_仮使用認定申請.Checked = If(.委任する業務.仮使用認定申請業務, False)

            CheckBox_委任する業務_工事施工者届.Checked = If(.委任する業務.工事施工者届, False)
            CheckBox_委任する業務_工事監理者届.Checked = If(.委任する業務.工事監理者届, False)
            CheckBox_委任する業務_軽微な変更説明書.Checked = If(.委任する業務.軽微な変更説明書, False)

            TextBox_建築物等の名称.Text = .建築物等の名称
            TextBox_敷地の地名地番.Text = .敷地の地名地番
            TextBox_委任先_氏名.Text = .委任先.氏名
            TextBox_委任先_会社名.Text = .委任先.会社名
            TextBox_委任先_住所.Text = .委任先.住所
            JapaneseCalendarControl_委任者_日付.SetValue(.委任者.日付)
            TextBox_委任者_住所.Text = .委任者.住所
            TextBox_委任者_氏名.Text = .委任者.氏名
        End With
    End Sub

    ''' <summary>
    ''' Set from outside the class. The returned string replaces the name box text, and Nothing as a
    ''' result leaves the box empty.
    ''' </summary>
    Public Event_申請書の建築物等の名称の内容をコピー As Func(Of String)
    Private Sub Button_申請書の建築物等の名称の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_申請書の建築物等の名称の内容をコピー.Click
        Try
            If Event_申請書の建築物等の名称の内容をコピー IsNot Nothing Then
                TextBox_建築物等の名称.Text = Event_申請書の建築物等の名称の内容をコピー.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Event_申請書の地名地番の内容をコピー As Func(Of String)
    Private Sub Button_申請書の地名地番の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_申請書の地名地番の内容をコピー.Click
        Try
            If Event_申請書の地名地番の内容をコピー IsNot Nothing Then
                TextBox_敷地の地名地番.Text = Event_申請書の地名地番の内容をコピー.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Event_申請書の代理者の内容をコピー As Func(Of Entity.代理者_設計者_工事監理者)
    Private Sub Button_申請書の代理者の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_申請書の代理者の内容をコピー.Click
        Try
            If Event_申請書の代理者の内容をコピー IsNot Nothing Then

                ' If the delegate returns Nothing, reading its members throws and OnError handles
                ' the exception.
                With Event_申請書の代理者の内容をコピー.Invoke()

                    TextBox_委任先_会社名.Text = .建築士事務所名_事務所名
                    TextBox_委任先_氏名.Text = .氏名

                    ' The address parts are joined with no separator, for example "東京都" & "" &
                    ' "千代田区" & "1-1".
                    TextBox_委任先_住所.Text = .所在地_都道府県 & .所在地_市区郡 & .所在地_区町村 & .所在地_番地
                End With

            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Event_申請書の建築主等の内容をコピー As Func(Of Entity.建築主_設置者_築造主)
    Private Sub Button_申請書の建築主等の内容をコピー_Click(sender As Object, e As EventArgs) Handles Button_申請書の建築主等の内容をコピー.Click
        Try
            If Event_申請書の建築主等の内容をコピー IsNot Nothing Then
                With Event_申請書の建築主等の内容をコピー.Invoke()
                    TextBox_委任者_氏名.Text = .会社名
                    ' A space is added only when both parts are non-empty. For example, 会社名 "A社"
                    ' and 氏名 "B" give "A社 B", while only "B" gives "B".
                    TextBox_委任者_氏名.Text &= If(Not String.IsNullOrEmpty(.氏名) AndAlso Not String.IsNullOrEmpty(.会社名), " ", String.Empty)
                    TextBox_委任者_氏名.Text &= .氏名

                    TextBox_委任者_住所.Text = .住所_都道府県 & .住所_市区郡 & .住所_区町村 & .住所_番地

                End With
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Event_その他の委任者を入力 As Action
    Private Sub Button_その他の委任者を入力_Click(sender As Object, e As EventArgs) Handles Button_その他の委任者を入力.Click
        Try
            If Event_その他の委任者を入力 IsNot Nothing Then
                Event_その他の委任者を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    Public Event_クリア As Action
    Private Sub Button_クリア_Click(sender As Object, e As EventArgs) Handles Button_クリア.Click
        Try
            ' AndAlso short-circuits, so the confirmation appears only when a handler is set.
            ' Button2 (No) is the default button, so pressing Enter does not clear the data.
            If Event_クリア IsNot Nothing _
                AndAlso MessageBox.Show("データをクリアします。よろしいですか？", "委任状", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Event_クリア.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Event_プレビュー As Action
    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try
            If Event_プレビュー IsNot Nothing Then
                Event_プレビュー.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_注意事項_Click(sender As Object, e As EventArgs) Handles Button_注意事項.Click
        Try
            ' Opens the PDF with the shell's default program.
            Dim filename = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), "委任状_注意事項.pdf")
            Try
                System.Diagnostics.Process.Start(filename)
            Catch ex As Exception
                ' The inner catch turns any failure to start the file into a warning. Only errors
                ' from building the path reach OnError.
                MessageBox.Show("PDFファイルを開くことができません。", "委任状_注意事項", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps 計画変更確認申請 usable only while 確認申請 is checked. Unchecking 確認申請 disables it and also
    ''' clears it, so the cleared value is what GetValues reads.
    ''' </summary>
    Private Sub CheckBox_委託する業務_確認申請業務_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_委任する業務_確認申請.CheckedChanged
        If CheckBox_委任する業務_確認申請.Checked Then
            CheckBox_委任する業務_計画変更確認申請.Enabled = True
        Else
            CheckBox_委任する業務_計画変更確認申請.Enabled = False
            CheckBox_委任する業務_計画変更確認申請.Checked = False
        End If
    End Sub
End Class
