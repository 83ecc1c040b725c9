''' <summary>
''' Form page for the first sheet of an interim inspection application, built around one shared
''' application entity. The constructor hooks two callbacks into the nested applicant form and fills
''' the cover form and the other-applicants form from the entity's first sheet. The owner-copy
''' callback pulls owners from the second sheet into the first sheet, and each tab's Leave handler
''' writes form values back into the entity.
''' </summary>
Public Class 申請書作成画面_中間検査申請書_第一面
  Inherits MasterControl

#Region " 変数宣言 "

  '申請書オブジェクト
  Public Property 申請書_中間検査申請書 As Entity.申請書_中間検査申請書

#End Region

#Region " コンストラクタ "

  Public Sub New()
    ' Delegates with a new empty entity, so both constructors share one setup path.
    Me.New(New Entity.申請書_中間検査申請書())
  End Sub

  Public Sub New(ByVal entity As Entity.申請書_中間検査申請書)

    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
    申請書_中間検査申請書 = entity

    ' The callbacks are wired before SetValues, so any event raised while filling already reaches
    ' this page.
    Me.入力フォーム_表紙.入力フォーム_申請者.Event_建築主の内容を一括反映 = AddressOf Event_建築主の内容を一括反映
    Me.入力フォーム_表紙.入力フォーム_申請者.Event_その他の申請者を入力 = AddressOf Event_その他の申請者を入力

    Me.入力フォーム_表紙.SetValues(申請書_中間検査申請書, 申請書_中間検査申請書.中間検査申請書.第一面)

    Me.入力フォーム_その他の申請者.申請書 = 申請書_中間検査申請書
    Me.入力フォーム_その他の申請者.SetValues(申請書_中間検査申請書.中間検査申請書.第一面.その他の申請者)

    ' When 申請区分 is 2, only the tab caption and FormName change; the data stays the same.
    If 申請書_中間検査申請書.基本情報.申請区分 = 2 Then
      TabPage_その他の申請者.Text = "その他の通知者官職"
      Me.入力フォーム_その他の申請者.FormName = "その他の通知者官職"
    End If


  End Sub

#End Region

#Region " フォームロード "

  Private Sub 申請書作成画面_中間検査申請書_第一面_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      Me.ActiveControl = 入力フォーム_表紙.JapaneseCalendarControl_申請日.CalendarJpTextBox
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

#End Region

#Region " 表紙入力欄 "

  Private Sub Event_建築主の内容を一括反映()
    Try
      '建築主の内容を一括反映
      Dim applicant As New Entity.申請者()
      applicant.会社名 = 申請書_中間検査申請書.中間検査申請書.第二面.建築主_設置者又は築造主.会社名
      applicant.氏名 = 申請書_中間検査申請書.中間検査申請書.第二面.建築主_設置者又は築造主.氏名
      申請書_中間検査申請書.中間検査申請書.第一面.申請者 = applicant
      Me.入力フォーム_表紙.入力フォーム_申請者.SetValues(applicant)

      Dim applicants As New List(Of Entity.申請者)
      Dim number As Integer = 1
      ' Only owners with 番号 2 to 6 are copied, renumbered from 1; e.g. 番号 2, 4 and 7 give
      ' applicants 1 and 2, and a null 番号 is skipped.
      For Each other In 申請書_中間検査申請書.中間検査申請書.第二面.その他の建築主_設置者又は築造主.Where(Function(p) p.番号.HasValue AndAlso p.番号.Value >= 2 AndAlso p.番号.Value <= 6)
        Dim applicantX As New Entity.申請者()
        applicantX.番号 = number
        applicantX.会社名 = other.会社名
        applicantX.氏名 = other.氏名
        applicants.Add(applicantX)
        number += 1
      Next
      申請書_中間検査申請書.中間検査申請書.第一面.その他の申請者 = applicants

      Me.入力フォーム_その他の申請者.SetValues(applicants)
      Me.入力フォーム_その他の申請者.ResetControls()
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

  Private Sub Event_その他の申請者を入力()
    Try
      TabControl_中間検査申請書_第一面.SelectTab(TabPage_その他の申請者.Name)
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

#End Region

#Region " 編集していないコントロールにフォーカスがあたった場合の処理 "

  Private Sub TabPage_表紙_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_表紙.Leave
    Try
      申請書_中間検査申請書.中間検査申請書.第一面 = 入力フォーム_表紙.GetValues()
      申請書_中間検査申請書.中間検査申請書.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

  Private Sub TabPage_その他の申請者_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage_その他の申請者.Leave
    Try
      申請書_中間検査申請書.中間検査申請書.第一面.その他の申請者 = 入力フォーム_その他の申請者.GetValues()
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

  Private Sub Button_クリア_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_クリア.Click
    Try
      ' Only the form is cleared; the entity keeps its old list until a Leave handler reads the
      ' form back.
      Me.入力フォーム_その他の申請者.Clear()
    Catch ex As Exception
      OnError(ex, True)
    End Try
  End Sub

#End Region

End Class
