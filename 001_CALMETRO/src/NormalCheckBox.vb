''' <summary>
''' 標準チェックボックス
''' </summary>
Public Class NormalCheckBox
    Inherits CheckBox
End Class
