Option Strict Off
Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature

    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport Designer generated code"

#End Region

End Class
