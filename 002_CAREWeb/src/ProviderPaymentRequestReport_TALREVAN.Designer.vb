<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderPaymentRequestReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
