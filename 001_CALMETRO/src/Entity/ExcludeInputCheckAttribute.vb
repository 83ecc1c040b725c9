' Declares an empty marker attribute with no members, so applying it only tags a target.
Namespace Entity
Public Class ExcludeInputCheckAttribute
    Inherits Attribute
End Class
End Namespace
