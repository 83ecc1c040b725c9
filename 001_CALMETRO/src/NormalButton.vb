''' <summary>
''' 標準ボタン
''' </summary>
''' <remarks>The base of the search and file buttons (AddressSearchButton, PostSearchButton, FileOpenButton, FolderSearchButton).</remarks>
Public Class NormalButton
    Inherits Button
End Class
