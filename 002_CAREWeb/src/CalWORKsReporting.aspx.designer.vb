Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '''<summary>
    '''PageHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents PageHeader As Global.GrapeCity.ActiveReports.SectionReportModel.PageHeader

    '''<summary>
    '''Detail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Detail As Global.GrapeCity.ActiveReports.SectionReportModel.Detail

    '''<summary>
    '''PageFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents PageFooter As Global.GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
