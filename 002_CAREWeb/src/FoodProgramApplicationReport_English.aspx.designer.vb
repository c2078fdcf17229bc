Option Strict Off
Option Explicit On

Partial Public Class FoodProgramApplicationReport_English
    Inherits GrapeCity.ActiveReports.SectionReport
    
    Friend WithEvents txtWorkIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtChildSupportIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtSSIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtOtherIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtDetailTypeDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents Box499 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents txtChildLastNameTop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtChildFirstNameTop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box508 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box515 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box516 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box517 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box518 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    
    Friend WithEvents Label380 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label381 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Text384 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents Label385 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label388 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Line389 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Friend WithEvents Line390 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Friend WithEvents Label402 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Line403 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Box463 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    
    Friend WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label408 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label411 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents DetailTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    
    Friend WithEvents txtDetailTypeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Box54 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box56 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box69 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box70 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Box71 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Label392 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label393 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Box468 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Box469 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents txtCalWORKsID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents Box470 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Friend WithEvents txtFDPIRID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents DetailTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    
    Friend WithEvents txtDetailTypeFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    
    Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
