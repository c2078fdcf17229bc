' Designer-generated part of an ActiveReports section report that declares its page header and
' footer sections and a private flag.
Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FoodProgramApplicationReport_1
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers bind to these sections' events through Handles clauses.
    ''' </summary>
    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Private noCaseNumberEntered As Boolean

End Class
