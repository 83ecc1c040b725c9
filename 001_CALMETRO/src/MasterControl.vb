' Base user control for input screens and forms. Reading InputInfo first runs the overridable
' InputCheck, so subclasses refresh the flag there before it is returned. OnError writes the
' exception to the error log, shows its message titled with the control's Name, and by default
' exits the application. When running on Mono, scaling also multiplies Absolute column widths and
' row heights of this control's tables, leaving nested container controls to scale their own.
Imports System.Windows.Forms

''' <summary>
''' 画面、入力フォームの基底コントロール（MasterDialogと同じエラー処理、入力チェック済フラグを持つ）
''' </summary>
Public Class MasterControl
  Inherits UserControl

  '入力チェック済フラグ
  Private _inputCheck As Boolean

  Public Property InputInfo() As Boolean
    Get
      ' The getter runs the check on every read; the setter only stores the value and runs no
      ' check.
      Call InputCheck()
      Return _inputCheck
    End Get
    Set(ByVal Value As Boolean)
      _inputCheck = Value
    End Set
  End Property

  Public Overridable Sub InputCheck()
    'オーバーライド側で実装する
  End Sub

  ''' <summary>
  ''' エラーを記録して表示する。AppExitがTrueならアプリケーションを終了する。
  ''' </summary>
  Public Sub OnError(ByVal Ex As Exception, Optional ByVal AppExit As Boolean = True)
    Dim t As TraceSourceManager = New TraceSourceManager()
    t.WriteErrorLog(Ex)
    MessageBox.Show(Ex.Message.ToString, Me.Name.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
    ' AppExit defaults to True, so a caller must pass False to keep the application running.
    If AppExit = True Then
      Application.Exit()
    End If

  End Sub

  ''' <summary>
  ''' Mono の TableLayoutPanel は自動スケーリングで Absolute の列幅・行高を変えない（.NET は変える）ため、
  ''' このフォームの表（入れ子のフォームの表はそのフォームが行う）の Absolute の列幅・行高に同じ倍率を掛ける。
  ''' </summary>
  Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
    MyBase.ScaleControl(factor, specified)
    ' Calls that scale only the Location change no sizes, so the tables are left alone.
    If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso specified <> BoundsSpecified.Location Then ScaleTableStyles(Me, factor)
  End Sub

  Private Shared Sub ScaleTableStyles(ByVal parent As Control, ByVal factor As SizeF)
    For Each c As Control In parent.Controls
      If TypeOf c Is ContainerControl Then Continue For
      If TypeOf c Is TableLayoutPanel Then
        For Each cs As ColumnStyle In DirectCast(c, TableLayoutPanel).ColumnStyles
          ' For example, a factor of 1.25 turns an Absolute width of 80 into 100.
          If cs.SizeType = SizeType.Absolute Then cs.Width *= factor.Width
        Next
        For Each rs As RowStyle In DirectCast(c, TableLayoutPanel).RowStyles
          If rs.SizeType = SizeType.Absolute Then rs.Height *= factor.Height
        Next
      End If
      ' The recursion reaches tables inside panels and group boxes, not only direct children.
      ScaleTableStyles(c, factor)
    Next
  End Sub
End Class
