Namespace Reports
''' <summary>
''' 建築計画概要書の別紙（他の建築主）。確認申請書（建築物）の別紙と同じ様式で、見出しの様式名だけが違う。
''' </summary>
Public Class 建築計画概要書_別紙_他の建築主
    Inherits 確認申請書_建築物_別紙_他の建築主

    ''' <summary>
    ''' Replaces the heading's form name, so the inherited layout prints the outline document's form
    ''' instead.
    ''' </summary>
    Protected Overrides Function 様式名(ByVal Kikan As CALMETRO.Entity.検査機関) As String
        Return Kikan.確認申請書_建築物_建築計画概要書様式
    End Function
End Class
End Namespace
