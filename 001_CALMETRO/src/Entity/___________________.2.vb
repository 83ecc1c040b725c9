Namespace Entity
''' <summary>
''' Ten fixed 区分/概要 pairs, matched by their suffix number. An eleventh entry needs two new
''' properties, not a list change.
''' </summary>
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_用途
    ''' <summary>
    ''' Each property starts as String.Empty rather than Nothing, so an unfilled pair reads as empty
    ''' text without a null check.
    ''' </summary>
    Public Property 区分1() As String = String.Empty
    ''' <summary>
    ''' 概要1 is tied to 区分1 only by the shared suffix, and nothing here requires both halves of a
    ''' pair to be filled together.
    ''' </summary>
    Public Property 概要1() As String = String.Empty
    Public Property 区分2() As String = String.Empty
    Public Property 概要2() As String = String.Empty
    Public Property 区分3() As String = String.Empty
    Public Property 概要3() As String = String.Empty
    Public Property 区分4() As String = String.Empty
    Public Property 概要4() As String = String.Empty
    Public Property 区分5() As String = String.Empty
    Public Property 概要5() As String = String.Empty
    ''' <summary>
    ''' The class is Serializable, so the auto-property backing fields (such as _区分5) are what get
    ''' serialized, and renaming a property renames its stored field.
    ''' </summary>
    Public Property 区分6() As String = String.Empty
    Public Property 概要6() As String = String.Empty
    Public Property 区分7() As String = String.Empty
    Public Property 概要7() As String = String.Empty
    Public Property 区分8() As String = String.Empty
    Public Property 概要8() As String = String.Empty
    Public Property 区分9() As String = String.Empty
    Public Property 概要9() As String = String.Empty
    Public Property 区分10() As String = String.Empty
    Public Property 概要10() As String = String.Empty
End Class
End Namespace
