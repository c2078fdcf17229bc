<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_SELVITOR
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtSchoolDistrict As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFixedFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSchedStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChild As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtParent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents R1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents R3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents R5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents R7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents R2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents R4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents R6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents V7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Age As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Specialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box88 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRegFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line120 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line121 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRegPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRegRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVacRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line170 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line179 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label181 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
