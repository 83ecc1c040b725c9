' Six nullable flags marking which kinds of building, equipment or structure an inspection covers;
' each may also be Nothing.
Option Strict On

Namespace Entity

Public Class 検査を申請する建築物等
    Public Property 建築物() As Nullable(Of Boolean)
    Public Property 建築設備_昇降機() As Nullable(Of Boolean)
    Public Property 建築設備_昇降機以外() As Nullable(Of Boolean)
    Public Property 工作物_昇降機() As Nullable(Of Boolean)
    Public Property 工作物_法第88条第1項() As Nullable(Of Boolean)
    Public Property 工作物_法第88条第2項() As Nullable(Of Boolean)
End Class

End Namespace
