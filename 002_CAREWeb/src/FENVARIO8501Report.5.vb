' Declares the controls and group sections of a GrapeCity ActiveReports SectionReport as private
' WithEvents fields. None has an initializer, so each field stays Nothing until the class assigns
' it, and using one earlier raises a NullReferenceException. Because they are WithEvents, methods
' of the class can handle these controls' events through Handles clauses on the field names.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FENVARIO8501Report
    Inherits SectionReport

#Region "Page Header"
    ''' <summary>
    ''' TextBox, Label, Shape and Line resolve to the SectionReportModel types through the Imports
    ''' above; adding an import that brings in another type of the same name would make these
    ''' declarations ambiguous.
    ''' </summary>
    Private WithEvents txtCurrentPeriodCertTotal As TextBox
    Private WithEvents txtPriorPeriodCertTotal As TextBox
    Private WithEvents txtAdjNonCertDaysTotal As TextBox
    Private WithEvents txtAdjCertDaysTotal As TextBox
    Private WithEvents TextBox84 As TextBox
    Private WithEvents TextBox85 As TextBox
    Private WithEvents TextBox86 As TextBox
    Private WithEvents TextBox87 As TextBox
    Private WithEvents TextBox128 As TextBox
    Private WithEvents TextBox142 As TextBox
    Private WithEvents TextBox143 As TextBox
    Private WithEvents TextBox144 As TextBox
    Private WithEvents TextBox145 As TextBox
    Private WithEvents TextBox146 As TextBox
    Private WithEvents TextBox147 As TextBox
    Private WithEvents TextBox148 As TextBox
    Private WithEvents TextBox149 As TextBox
    Private WithEvents TextBox150 As TextBox
    Private WithEvents TextBox151 As TextBox
    Private WithEvents TextBox152 As TextBox
    Private WithEvents TextBox153 As TextBox
    Private WithEvents TextBox155 As TextBox
    Private WithEvents TextBox156 As TextBox
    Private WithEvents TextBox157 As TextBox
    Private WithEvents TextBox158 As TextBox
    Private WithEvents txtHeaderTittle As TextBox
#End Region
#Region "Detail"
    Private WithEvents txtGroupHeader As TextBox
    Private WithEvents txtChildHeader As TextBox
    Private WithEvents txtSectionIPartII As TextBox
    Private WithEvents Box1066 As Shape
    Private WithEvents Shape50 As Shape
    Private WithEvents Shape51 As Shape
    Private WithEvents Shape52 As Shape
    Private WithEvents Shape53 As Shape
    Private WithEvents Label301 As Label
    Private WithEvents Label299 As Label
    Private WithEvents Label295 As Label
    Private WithEvents Label300 As Label
    Private WithEvents Label298 As Label
    Private WithEvents txtSectionFlag As TextBox
    Private WithEvents txtSectionIIPartII As TextBox
    Private WithEvents lblDayOfEnroll As Label
    Private WithEvents Box277 As Shape
    Private WithEvents txtCert_Header As TextBox
    Private WithEvents Shape29 As Shape
    Private WithEvents Label80 As Label
    Private WithEvents Line7 As Line
    Private WithEvents txtPriorPeriod As TextBox
    Private WithEvents txtCurrentPeriod As TextBox
    Private WithEvents txtFiscalYear As TextBox
    Private WithEvents txtTotal As TextBox
    Private WithEvents Line17 As Line
    Private WithEvents Line19 As Line
    Private WithEvents Line31 As Line
    Private WithEvents Line32 As Line
    Private WithEvents TextBox154 As TextBox
    Private WithEvents TextBox159 As TextBox
    ''' <summary>
    ''' Each GroupHeader and GroupFooter is a report section, not a control. They sit in the Detail
    ''' region only as a listing choice, so the region label does not place them inside the detail
    ''' section. Each group is declared as a matching header and footer pair.
    ''' </summary>
    Private WithEvents DaysOfAttendanceHeader As GroupHeader
    Private WithEvents DaysOfAttendanceFooter As GroupFooter
    Private WithEvents DaysOfOperationHeader As GroupHeader
    Private WithEvents DaysOfOperationFooter As GroupFooter
    Private WithEvents DaysOfEnrollmentHeader As GroupHeader
    Private WithEvents DaysOfEnrollmentFooter As GroupFooter
    Private WithEvents Label1052 As Label
    Private WithEvents Label1405 As Label
    ''' <summary>
    ''' Renaming any of these fields also means renaming every Handles clause and reference that
    ''' uses the old name, since WithEvents binding is by field name.
    ''' </summary>
    Private WithEvents txtPriorPeriodDaysOfAttendance As TextBox
    Private WithEvents txtCurrentDaysOfAttendance As TextBox
#End Region
End Class
