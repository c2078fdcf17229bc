Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportHeader As ReportHeader
    Private WithEvents ReportFooter As ReportFooter
    Private WithEvents GroupDesignationHeader As GroupHeader
    Private WithEvents Label21 As Label
    Private WithEvents Label22 As Label
    Private WithEvents TextBox80 As TextBox
    Private WithEvents GroupDesignationFooter As GroupFooter
    Private WithEvents Label3 As Label
    Private WithEvents lblGroupDesignationTotalAdjustedDays As Label
    Private WithEvents TextBox13 As TextBox
    Private WithEvents TextBox14 As TextBox
    Private WithEvents TextBox15 As TextBox
    Private WithEvents TextBox16 As TextBox
    Private WithEvents TextBox17 As TextBox
    Private WithEvents TextBox18 As TextBox
    Private WithEvents TextBox19 As TextBox
    Private WithEvents TextBox20 As TextBox
    Private WithEvents txtGroupDesignationFullTimePlusAdjustedDaysTotal As TextBox
    Private WithEvents txtGroupDesignationFullTimeAdjustedDaysTotal As TextBox
    Private WithEvents txtGroupDeThreeQuartersAdjustedDaysTotal As TextBox
    Private WithEvents txtGroupDesignationHalfTimeAdjustedDaysTotal As TextBox
    Private WithEvents lblAdjustmentFactor As Label
    Private WithEvents txtFullTimePlusAdjustmentFactor As TextBox
    Private WithEvents txtFullTimeAdjustmentFactor As TextBox
    Private WithEvents txtThreeQuarterTimeAdjustmentFactor As TextBox
    Private WithEvents txtHalfTimeAdjustmentFactor As TextBox
    Private WithEvents ChildIDHeader As GroupHeader
    Private WithEvents Label23 As Label
    Private WithEvents Label24 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label26 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Label28 As Label
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents Label34 As Label
    Private WithEvents Label35 As Label
    Private WithEvents ChildIDFooter As GroupFooter
    Private WithEvents Label1 As Label
    Private WithEvents lblChildTotalAdjustedDays As Label
    Private WithEvents txtChildNameFooter As TextBox
    Private WithEvents TextBox2 As TextBox
    Private WithEvents TextBox3 As TextBox
    Private WithEvents TextBox4 As TextBox
    Private WithEvents TextBox5 As TextBox
End Class
