''' <summary>
'''  ActiveReport1 의 요약 설명입니다.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyFeeStatementReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: 다음 프로시저는 ActiveReport 디자이너에 필요합니다.
    'ActiveReport 디자이너를 사용하여 수정할 수 있습니다.  
    'Code Editor에서는 수정하지 마십시오.
    'Do not modify the following procedure using the code editor.
    Public Sub New()
        MyBase.New()
        'Required for ActiveReports Designer support
        InitializeComponent()
    End Sub

    'ActiveReport이 Windows.Forms.Form을 정리하는 프로시저를 재정의합니다.
    'ActiveReports Clean-up code for Windows.Forms.Form.
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: 다음 프로시저는 ActiveReport 디자이너에 필요합니다.
    'NOTE: The following procedure is required by the ActiveReports designer
    'It can be modified using the ActiveReports designer.  
    'Do not modify it using the code editor.
    Private WithEvents hdrPageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ftrPageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStatementPeriodEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStatementPeriodSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStatementHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents fid As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PPlan As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblPPlanSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPlan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentPlanDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkSpanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents groupFooterFamilyID As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Block As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line129 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyNameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilynameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyIdF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPDueBySpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtBalanceDueDate_DorreRix As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblBalanceDueBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPlanDueBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPVerbage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpanish_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
