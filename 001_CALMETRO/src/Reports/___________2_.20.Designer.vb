Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReport デザイナで生成されたコード "


#End Region

End Class
End Namespace
