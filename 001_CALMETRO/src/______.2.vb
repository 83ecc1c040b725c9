''' <summary>
''' Declares an empty public class with no members, state or behavior.
''' </summary>
Public Class 入力フォーム_工作物の概要_Base

End Class
