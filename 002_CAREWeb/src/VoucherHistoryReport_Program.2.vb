' Declares the header, footer and group sections of a section report, and the labels, text boxes,
' report info and line controls inside them, as WithEvents fields so that event handlers in the
' class can bind to them by name through Handles clauses.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class VoucherHistoryReport_Program
    Inherits SectionReport

    ''' <summary>
    ''' The report header and footer sections print once per report rather than once per group.
    ''' </summary>
    Private WithEvents ReportHeader As ReportHeader
    Private WithEvents ReportFooter As ReportFooter
    ''' <summary>
    ''' Group sections are declared as header and footer pairs, one pair for each grouping level,
    ''' such as criteria, labels, program, program name, voucher and batch.
    ''' </summary>
    Private WithEvents CriteriaHeader As GroupHeader
    ''' <summary>
    ''' A GroupFooter prints after the last record of the group opened by its paired header, so
    ''' closing text or totals for that level belong in the footer.
    ''' </summary>
    Private WithEvents CriteriaFooter As GroupFooter
    Private WithEvents LabelHeader As GroupHeader
    Private WithEvents LabelFooter As GroupFooter
    ''' <summary>
    ''' ReportInfo controls show values the report engine supplies while it runs, such as page
    ''' numbers or print time, rather than values from data fields.
    ''' </summary>
    Private WithEvents ReportInfo1 As ReportInfo
    Private WithEvents ReportInfo2 As ReportInfo
    Private WithEvents Label1 As Label
    Private WithEvents Label2 As Label
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Label26 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label24 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label22 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label21 As Label
    Private WithEvents Label5 As Label
    ''' <summary>
    ''' A GroupHeader starts a new group each time the value of its DataField changes from one
    ''' record to the next, so records must arrive sorted by every grouping field or the same group
    ''' prints more than once.
    ''' </summary>
    Private WithEvents ProgramIDHeader As GroupHeader
    Private WithEvents ProgramIDFooter As GroupFooter
    Private WithEvents Label30 As Label
    Private WithEvents TextBox5 As TextBox
    Private WithEvents TextBox6 As TextBox
    Private WithEvents Label31 As Label
    Private WithEvents TextBox11 As TextBox
    Private WithEvents TextBox21 As TextBox
    Private WithEvents TextBox22 As TextBox
    Private WithEvents TextBox23 As TextBox
    Private WithEvents TextBox24 As TextBox
    Private WithEvents Label6 As Label
    Private WithEvents VoucherIDHeader As GroupHeader
    Private WithEvents VoucherIDFooter As GroupFooter
    Private WithEvents TextBox19 As TextBox
    Private WithEvents Label36 As Label
    Private WithEvents TextBox18 As TextBox
    Private WithEvents Label37 As Label
    Private WithEvents TextBox17 As TextBox
    Private WithEvents Label38 As Label
    Private WithEvents TextBox16 As TextBox
    Private WithEvents Label39 As Label
    Private WithEvents TextBox15 As TextBox
    Private WithEvents TextBox1 As TextBox
    Private WithEvents Label7 As Label
    Private WithEvents Line1 As Line
    Private WithEvents TextBox30 As TextBox
    ''' <summary>
    ''' Declaring a field does not place a section in the report, because layout order follows the
    ''' report's Sections collection.
    ''' </summary>
    Private WithEvents ProgramNameHeader As GroupHeader
    Private WithEvents ProgramNameFooter As GroupFooter
    Private WithEvents BatchIDHeader As GroupHeader
    Private WithEvents BatchIDFooter As GroupFooter
    Private WithEvents Label8 As Label
    ''' <summary>
    ''' Renaming any of these fields breaks every Handles clause that refers to the old name.
    ''' </summary>
    Private WithEvents txtVoucherDateStart As TextBox
    Private WithEvents Label11 As Label
    Private WithEvents Label12 As Label
End Class
