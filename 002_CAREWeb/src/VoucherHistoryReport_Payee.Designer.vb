Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VoucherHistoryReport_Payee
    Inherits SectionReport

    Friend WithEvents ProgramID As TextBox
    Friend WithEvents LedgerDate As TextBox
    Friend WithEvents PaymentTypeID As TextBox
    Friend WithEvents RateTypeID As TextBox
    Friend WithEvents CareTimeID As TextBox
    Friend WithEvents Rate As TextBox
    Friend WithEvents Units As TextBox
    Friend WithEvents Text58 As TextBox
    Friend WithEvents Current As TextBox
    Friend WithEvents Prior As TextBox
    Friend WithEvents Text77 As TextBox
    Friend WithEvents Text113 As TextBox
    Friend WithEvents Text114 As TextBox
    Friend WithEvents BatchID As TextBox
    Friend WithEvents VoucherID As TextBox
    Friend WithEvents ChildName As TextBox
    Friend WithEvents Text139 As TextBox
    Friend WithEvents lblTitle As Label
    Friend WithEvents txtReportDate As TextBox
    Friend WithEvents Label86 As Label
    Friend WithEvents Line44 As Line
    Friend WithEvents Label80 As Label
    Friend WithEvents Text82 As TextBox
    Friend WithEvents Text83 As TextBox
    Friend WithEvents Text84 As TextBox
    Friend WithEvents Text119 As TextBox
    Friend WithEvents Text120 As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Text107 As TextBox
    Friend WithEvents Label144 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label69 As Label
    Friend WithEvents TextBox25 As TextBox
End Class
