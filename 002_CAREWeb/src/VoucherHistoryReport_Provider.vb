' Declares the typed control fields of a GrapeCity ActiveReports section report; the class derives
' from SectionReport and holds text boxes, labels and one line. The shown code creates, positions
' and binds none of these controls, so each field stays Nothing until something assigns it. Every
' field is WithEvents, so a handler declared with a Handles clause on a field is attached or
' detached automatically whenever that field is reassigned.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoucherHistoryReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Friend scope makes these controls reachable from any code in the same assembly, not only
    ''' from the report itself. Renaming a field breaks every Handles clause or reference that names
    ''' it.
    ''' </summary>
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents LedgerDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTimeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Rate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Units As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Current As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Prior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text76 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text77 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text114 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' lblTitle is typed as a Label, unlike the text boxes around it. Label and TextBox are
    ''' distinct ActiveReports control types, so code that reads or sets this field must use Label
    ''' members.
    ''' </summary>
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line44 is the only field of the Line control type in this class.
    ''' </summary>
    Friend WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text119 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text120 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
