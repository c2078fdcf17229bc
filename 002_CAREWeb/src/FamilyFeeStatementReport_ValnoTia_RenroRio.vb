Imports System.Drawing.Printing
Imports System.Security.Policy
Imports CAREWeb.StringUtil
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export
Imports GrapeCity.ActiveReports.Export.Pdf.Page
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports log4net

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyFeeStatementReport_ValnoTia_RenroRio
  Inherits GrapeCity.ActiveReports.SectionReport

End Class
