' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' the bands (sections) of a section report.
Namespace GrapeCity.ActiveReports.SectionReportModel

    ''' <summary>A band of a report: its controls, its height (inches) and its events.</summary>
    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean
        Public Property KeepTogether As Boolean
        Public Property NewColumn As NewColumn
        Public ReadOnly Property Controls As New List(Of ARControl)

        ''' <summary>Raised before the band is laid out (after its TextBoxes are bound).</summary>
        Public Event Format As EventHandler
        ''' <summary>Raised after Format, right before the band goes onto the page.</summary>
        Public Event BeforePrint As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        ''' <summary>OnPage/OnColumn: the header is repeated at the top of each new page.</summary>
        Public Property RepeatStyle As RepeatStyle
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        Public Property ColumnDirection As ColumnDirection
        Public Property ColumnSpacing As Single
    End Class

    Public Enum RepeatStyle
        None
        OnPage
        OnColumn
    End Enum

    Public Enum ColumnDirection
        DownAcross
        AcrossDown
    End Enum

    Public Enum NewColumn
        None
        Before
    End Enum
End Namespace
