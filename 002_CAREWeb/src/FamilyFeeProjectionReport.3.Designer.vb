Partial Public Class FamilyFeeProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeProjectionReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblJul = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblAug = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblSep = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblOct = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblNov = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblDec = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblJan = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFeb = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblMar = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblApr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblMay = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblJun = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line68 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblProgramID = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text293 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJulActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAugActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSepActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOctActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtNovActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDecActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJanActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFebActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMarActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAprActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMayActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJunActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJulActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAugActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSepActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOctActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtNovActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDecActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJanActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFebActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMarActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAprActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMayActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJunActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblActual = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblProj = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtJulProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAugProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSepProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOctProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtNovProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDecProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJanProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFebProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMarProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAprProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMayProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJunProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtTotalProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJulProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAugProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSepProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOctProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtNovProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDecProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJanProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFebProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMarProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAprProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMayProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJunProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtOverallProgramCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblOverallActual = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblOverallProj = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtOverallJulActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallJulProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallAugActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallAugProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallSepActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallSepProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallOctActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallOctProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallNovActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallNovProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallDecActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallDecProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallJanActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallJanProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallFebActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallFebProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallMarActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallMarProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallAprActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallAprProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallMayActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallMayProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallJunActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallJunProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOverallTotalProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtProgramCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.PendingProgramTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.PendingProgramTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtFamilyCountLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramJulActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramJulProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildCountLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramAugActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramAugProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramSepActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramSepProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramOctActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramOctProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramNovActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramNovProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramDecActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramDecProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramJanActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramJanProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramFebActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramFebProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramMarActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramMarProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramAprActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramAprProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramMayActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramMayProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramJunActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramJunProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProgramTotalProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblProgramActual = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblProgramProj = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.PendingHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.PendingFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAug, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblApr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJulActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAugActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSepActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOctActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNovActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJanActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFebActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMayActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJunActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJulActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAugActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSepActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOctActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNovActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJanActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFebActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMayActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJunActualErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJulProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAugProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSepProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOctProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNovProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJanProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFebProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMayProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJunProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJulProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAugProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSepProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOctProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNovProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJanProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFebProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMayProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJunProjErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallProgramCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOverallActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOverallProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJulActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJulProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAugActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAugProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallSepActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallSepProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallOctActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallOctProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallNovActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallNovProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallDecActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallDecProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJanActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJanProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallFebActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallFebProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMarActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMarProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAprActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAprProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMayActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMayProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJunActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJunProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCountLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJulActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJulProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCountLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAugActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAugProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramSepActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramSepProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramOctActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramOctProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramNovActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramNovProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDecActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDecProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJanActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJanProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramFebActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramFebProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMarActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMarProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAprActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAprProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMayActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMayProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJunActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJunProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramTotalActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramTotalProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgramActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgramProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line67, Me.Label57, Me.Line58, Me.Line59, Me.lblJul, Me.lblAug, Me.lblSep, Me.lblOct, Me.lblNov, Me.lblDec, Me.lblJan, Me.lblFeb, Me.lblMar, Me.lblApr, Me.lblMay, Me.lblJun, Me.lblTotal, Me.Line68, Me.lblProgramID, Me.Text293, Me.TextBox1})
        Me.PageHeader.Height = 0.8402777!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line67
        '
        Me.Line67.Height = 0!
        Me.Line67.Left = 0.04166667!
        Me.Line67.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line67.LineWeight = 1.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 0.5!
        Me.Line67.Width = 11.95833!
        Me.Line67.X1 = 0.04166667!
        Me.Line67.X2 = 12.0!
        Me.Line67.Y1 = 0.5!
        Me.Line67.Y2 = 0.5!
        '
        'Label57
        '
        Me.Label57.Height = 0.4270833!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.08333334!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" & _
            " 24pt; font-weight: bold; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Family Fee Projection Report"
        Me.Label57.Top = 0.0!
        Me.Label57.Width = 5.925667!
        '
        'Line58
        '
        Me.Line58.Height = 0!
        Me.Line58.Left = 0!
        Me.Line58.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line58.LineWeight = 2.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 0.5!
        Me.Line58.Width = 13.375!
        Me.Line58.X1 = 0!
        Me.Line58.X2 = 13.375!
        Me.Line58.Y1 = 0.5!
        Me.Line58.Y2 = 0.5!
        '
        'Line59
        '
        Me.Line59.Height = 0!
        Me.Line59.Left = 0!
        Me.Line59.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line59.LineWeight = 2.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 0.5416667!
        Me.Line59.Width = 13.375!
        Me.Line59.X1 = 0!
        Me.Line59.X2 = 13.375!
        Me.Line59.Y1 = 0.5416667!
        Me.Line59.Y2 = 0.5416667!
        '
        'lblJul
        '
        Me.lblJul.Height = 0.1666667!
        Me.lblJul.HyperLink = Nothing
        Me.lblJul.Left = 2.340278!
        Me.lblJul.Name = "lblJul"
        Me.lblJul.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblJul.Tag = "DetachedLabel"
        Me.lblJul.Text = "July"
        Me.lblJul.Top = 0.5833333!
        Me.lblJul.Width = 0.5729167!
        '
        'lblAug
        '
        Me.lblAug.Height = 0.1666667!
        Me.lblAug.HyperLink = Nothing
        Me.lblAug.Left = 3.125!
        Me.lblAug.Name = "lblAug"
        Me.lblAug.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblAug.Tag = "DetachedLabel"
        Me.lblAug.Text = "August"
        Me.lblAug.Top = 0.5833333!
        Me.lblAug.Width = 0.5729167!
        '
        'lblSep
        '
        Me.lblSep.Height = 0.1666667!
        Me.lblSep.HyperLink = Nothing
        Me.lblSep.Left = 3.871528!
        Me.lblSep.Name = "lblSep"
        Me.lblSep.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblSep.Tag = "DetachedLabel"
        Me.lblSep.Text = "September"
        Me.lblSep.Top = 0.5833333!
        Me.lblSep.Width = 0.6666667!
        '
        'lblOct
        '
        Me.lblOct.Height = 0.1666667!
        Me.lblOct.HyperLink = Nothing
        Me.lblOct.Left = 4.798611!
        Me.lblOct.Name = "lblOct"
        Me.lblOct.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblOct.Tag = "DetachedLabel"
        Me.lblOct.Text = "October"
        Me.lblOct.Top = 0.5833333!
        Me.lblOct.Width = 0.5729167!
        '
        'lblNov
        '
        Me.lblNov.Height = 0.1666667!
        Me.lblNov.HyperLink = Nothing
        Me.lblNov.Left = 5.631945!
        Me.lblNov.Name = "lblNov"
        Me.lblNov.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblNov.Tag = "DetachedLabel"
        Me.lblNov.Text = "November"
        Me.lblNov.Top = 0.5833333!
        Me.lblNov.Width = 0.5729167!
        '
        'lblDec
        '
        Me.lblDec.Height = 0.1666667!
        Me.lblDec.HyperLink = Nothing
        Me.lblDec.Left = 6.465278!
        Me.lblDec.Name = "lblDec"
        Me.lblDec.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblDec.Tag = "DetachedLabel"
        Me.lblDec.Text = "December"
        Me.lblDec.Top = 0.5833333!
        Me.lblDec.Width = 0.5729167!
        '
        'lblJan
        '
        Me.lblJan.Height = 0.1666667!
        Me.lblJan.HyperLink = Nothing
        Me.lblJan.Left = 7.298611!
        Me.lblJan.Name = "lblJan"
        Me.lblJan.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblJan.Tag = "DetachedLabel"
        Me.lblJan.Text = "January"
        Me.lblJan.Top = 0.5833333!
        Me.lblJan.Width = 0.5729167!
        '
        'lblFeb
        '
        Me.lblFeb.Height = 0.1666667!
        Me.lblFeb.HyperLink = Nothing
        Me.lblFeb.Left = 8.131945!
        Me.lblFeb.Name = "lblFeb"
        Me.lblFeb.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblFeb.Tag = "DetachedLabel"
        Me.lblFeb.Text = "February"
        Me.lblFeb.Top = 0.5833333!
        Me.lblFeb.Width = 0.5729167!
        '
        'lblMar
        '
        Me.lblMar.Height = 0.1666667!
        Me.lblMar.HyperLink = Nothing
        Me.lblMar.Left = 8.965278!
        Me.lblMar.Name = "lblMar"
        Me.lblMar.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblMar.Tag = "DetachedLabel"
        Me.lblMar.Text = "March"
        Me.lblMar.Top = 0.5833333!
        Me.lblMar.Width = 0.5729167!
        '
        'lblApr
        '
        Me.lblApr.Height = 0.1666667!
        Me.lblApr.HyperLink = Nothing
        Me.lblApr.Left = 9.798611!
        Me.lblApr.Name = "lblApr"
        Me.lblApr.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblApr.Tag = "DetachedLabel"
        Me.lblApr.Text = "April"
        Me.lblApr.Top = 0.5833333!
        Me.lblApr.Width = 0.5729167!
        '
        'lblMay
        '
        Me.lblMay.Height = 0.1666667!
        Me.lblMay.HyperLink = Nothing
        Me.lblMay.Left = 10.63194!
        Me.lblMay.Name = "lblMay"
        Me.lblMay.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblMay.Tag = "DetachedLabel"
        Me.lblMay.Text = "May"
        Me.lblMay.Top = 0.5833333!
        Me.lblMay.Width = 0.5729167!
        '
        'lblJun
        '
        Me.lblJun.Height = 0.1666667!
        Me.lblJun.HyperLink = Nothing
        Me.lblJun.Left = 11.46528!
        Me.lblJun.Name = "lblJun"
        Me.lblJun.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblJun.Tag = "DetachedLabel"
        Me.lblJun.Text = "June"
        Me.lblJun.Top = 0.5833333!
        Me.lblJun.Width = 0.5729167!
        '
        'lblTotal
        '
        Me.lblTotal.Height = 0.1666667!
        Me.lblTotal.HyperLink = Nothing
        Me.lblTotal.Left = 12.25!
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" & _
            "ight"
        Me.lblTotal.Tag = "DetachedLabel"
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Top = 0.5833333!
        Me.lblTotal.Width = 1.083333!
        '
        'Line68
        '
        Me.Line68.Height = 0!
        Me.Line68.Left = 0!
        Me.Line68.LineWeight = 1.0!
        Me.Line68.Name = "Line68"
        Me.Line68.Tag = ""
        Me.Line68.Top = 0.8333333!
        Me.Line68.Width = 13.375!
        Me.Line68.X1 = 0!
        Me.Line68.X2 = 13.375!
        Me.Line68.Y1 = 0.8333333!
        Me.Line68.Y2 = 0.8333333!
        '
        'lblProgramID
        '
        Me.lblProgramID.Height = 0.1666667!
        Me.lblProgramID.HyperLink = Nothing
        Me.lblProgramID.Left = 0.04166667!
        Me.lblProgramID.Name = "lblProgramID"
        Me.lblProgramID.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" & _
            "eft"
        Me.lblProgramID.Tag = ""
        Me.lblProgramID.Text = "Program/Family/Child"
        Me.lblProgramID.Top = 0.5833333!
        Me.lblProgramID.Width = 2.125!
        '
        'Text293
        '
        Me.Text293.DataField = "DateRange"
        Me.Text293.Height = 0.3333333!
        Me.Text293.Left = 4.666!
        Me.Text293.Name = "Text293"
        Me.Text293.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" & _
            " 16pt; font-weight: bold; text-align: left"
        Me.Text293.Tag = ""
        Me.Text293.Text = "=[Forms]![frptFamilyFeeProjection]![txtStartDate] & "" - "" & [Forms]![frptFamilyFeeP" & _
            "rojection]![txtStopDate]"
        Me.Text293.Top = 0.094!
        Me.Text293.Width = 7.041667!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildID, Me.txtJulActual, Me.txtAugActual, Me.txtSepActual, Me.txtOctActual, Me.txtNovActual, Me.txtDecActual, Me.txtJanActual, Me.txtFebActual, Me.txtMarActual, Me.txtAprActual, Me.txtMayActual, Me.txtJunActual, Me.txtTotalActual, Me.txtChildName, Me.txtJulActualErr, Me.txtAugActualErr, Me.txtSepActualErr, Me.txtOctActualErr, Me.txtNovActualErr, Me.txtDecActualErr, Me.txtJanActualErr, Me.txtFebActualErr, Me.txtMarActualErr, Me.txtAprActualErr, Me.txtMayActualErr, Me.txtJunActualErr, Me.lblActual, Me.lblProj, Me.txtJulProj, Me.txtAugProj, Me.txtSepProj, Me.txtOctProj, Me.txtNovProj, Me.txtDecProj, Me.txtJanProj, Me.txtFebProj, Me.txtMarProj, Me.txtAprProj, Me.txtMayProj, Me.txtJunProj, Me.txtTotalProj, Me.txtJulProjErr, Me.txtAugProjErr, Me.txtSepProjErr, Me.txtOctProjErr, Me.txtNovProjErr, Me.txtDecProjErr, Me.txtJanProjErr, Me.txtFebProjErr, Me.txtMarProjErr, Me.txtAprProjErr, Me.txtMayProjErr, Me.txtJunProjErr})
        Me.Detail.Height = 0.4583333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "=""Child ID: "" + [ChildID]"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.04166667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" & _
            " nowrap"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "=""Child ID: "" & [ChildID]"
        Me.txtChildID.Top = 0.25!
        Me.txtChildID.Width = 1.166667!
        '
        'txtJulActual
        '
        Me.txtJulActual.DataField = "JulActual"
        Me.txtJulActual.Height = 0.1666667!
        Me.txtJulActual.Left = 2.291667!
        Me.txtJulActual.Name = "txtJulActual"
        Me.txtJulActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtJulActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtJulActual.Tag = ""
        Me.txtJulActual.Text = "JulActual"
        Me.txtJulActual.Top = 0.04166667!
        Me.txtJulActual.Width = 0.6215278!
        '
        'txtAugActual
        '
        Me.txtAugActual.DataField = "AugActual"
        Me.txtAugActual.Height = 0.1666667!
        Me.txtAugActual.Left = 3.125!
        Me.txtAugActual.Name = "txtAugActual"
        Me.txtAugActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtAugActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtAugActual.Tag = ""
        Me.txtAugActual.Text = "AugActual"
        Me.txtAugActual.Top = 0.04166667!
        Me.txtAugActual.Width = 0.5729167!
        '
        'txtSepActual
        '
        Me.txtSepActual.DataField = "SepActual"
        Me.txtSepActual.Height = 0.1666667!
        Me.txtSepActual.Left = 3.916667!
        Me.txtSepActual.Name = "txtSepActual"
        Me.txtSepActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtSepActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtSepActual.Tag = ""
        Me.txtSepActual.Text = "SepActual"
        Me.txtSepActual.Top = 0.04166667!
        Me.txtSepActual.Width = 0.6215278!
        '
        'txtOctActual
        '
        Me.txtOctActual.DataField = "OctActual"
        Me.txtOctActual.Height = 0.1666667!
        Me.txtOctActual.Left = 4.75!
        Me.txtOctActual.Name = "txtOctActual"
        Me.txtOctActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOctActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtOctActual.Tag = ""
        Me.txtOctActual.Text = "OctActual"
        Me.txtOctActual.Top = 0.04166667!
        Me.txtOctActual.Width = 0.6215278!
        '
        'txtNovActual
        '
        Me.txtNovActual.DataField = "NovActual"
        Me.txtNovActual.Height = 0.1666667!
        Me.txtNovActual.Left = 5.583333!
        Me.txtNovActual.Name = "txtNovActual"
        Me.txtNovActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtNovActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtNovActual.Tag = ""
        Me.txtNovActual.Text = "NovActual"
        Me.txtNovActual.Top = 0.04166667!
        Me.txtNovActual.Width = 0.6215278!
        '
        'txtDecActual
        '
        Me.txtDecActual.DataField = "DecActual"
        Me.txtDecActual.Height = 0.1666667!
        Me.txtDecActual.Left = 6.416667!
        Me.txtDecActual.Name = "txtDecActual"
        Me.txtDecActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtDecActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtDecActual.Tag = ""
        Me.txtDecActual.Text = "DecActual"
        Me.txtDecActual.Top = 0.04166667!
        Me.txtDecActual.Width = 0.6215278!
        '
        'txtJanActual
        '
        Me.txtJanActual.DataField = "JanActual"
        Me.txtJanActual.Height = 0.1666667!
        Me.txtJanActual.Left = 7.25!
        Me.txtJanActual.Name = "txtJanActual"
        Me.txtJanActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtJanActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtJanActual.Tag = ""
        Me.txtJanActual.Text = "JanActual"
        Me.txtJanActual.Top = 0.04166667!
        Me.txtJanActual.Width = 0.6215278!
        '
        'txtFebActual
        '
        Me.txtFebActual.DataField = "FebActual"
        Me.txtFebActual.Height = 0.1666667!
        Me.txtFebActual.Left = 8.083333!
        Me.txtFebActual.Name = "txtFebActual"
        Me.txtFebActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtFebActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtFebActual.Tag = ""
        Me.txtFebActual.Text = "FebActual"
        Me.txtFebActual.Top = 0.04166667!
        Me.txtFebActual.Width = 0.6215278!
        '
        'txtMarActual
        '
        Me.txtMarActual.DataField = "MarActual"
        Me.txtMarActual.Height = 0.1666667!
        Me.txtMarActual.Left = 8.916667!
        Me.txtMarActual.Name = "txtMarActual"
        Me.txtMarActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtMarActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtMarActual.Tag = ""
        Me.txtMarActual.Text = "MarActual"
        Me.txtMarActual.Top = 0.04166667!
        Me.txtMarActual.Width = 0.6215278!
        '
        'txtAprActual
        '
        Me.txtAprActual.DataField = "AprActual"
        Me.txtAprActual.Height = 0.1666667!
        Me.txtAprActual.Left = 9.75!
        Me.txtAprActual.Name = "txtAprActual"
        Me.txtAprActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtAprActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtAprActual.Tag = ""
        Me.txtAprActual.Text = "AprActual"
        Me.txtAprActual.Top = 0.04166667!
        Me.txtAprActual.Width = 0.6215278!
        '
        'txtMayActual
        '
        Me.txtMayActual.DataField = "MayActual"
        Me.txtMayActual.Height = 0.1666667!
        Me.txtMayActual.Left = 10.58333!
        Me.txtMayActual.Name = "txtMayActual"
        Me.txtMayActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtMayActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtMayActual.Tag = ""
        Me.txtMayActual.Text = "MayActual"
        Me.txtMayActual.Top = 0.04166667!
        Me.txtMayActual.Width = 0.6215278!
        '
        'txtJunActual
        '
        Me.txtJunActual.DataField = "JunActual"
        Me.txtJunActual.Height = 0.1666667!
        Me.txtJunActual.Left = 11.41667!
        Me.txtJunActual.Name = "txtJunActual"
        Me.txtJunActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtJunActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right"
        Me.txtJunActual.Tag = ""
        Me.txtJunActual.Text = "JunActual"
        Me.txtJunActual.Top = 0.04166667!
        Me.txtJunActual.Width = 0.6215278!
        '
        'txtTotalActual
        '
        Me.txtTotalActual.DataField = "TotalActual"
        Me.txtTotalActual.Height = 0.1666667!
        Me.txtTotalActual.Left = 12.25!
        Me.txtTotalActual.Name = "txtTotalActual"
        Me.txtTotalActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtTotalActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtTotalActual.Tag = ""
        Me.txtTotalActual.Text = "TotalActual"
        Me.txtTotalActual.Top = 0.04166667!
        Me.txtTotalActual.Width = 1.083333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.04166667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: " & _
            "nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 1.166667!
        '
        'txtJulActualErr
        '
        Me.txtJulActualErr.DataField = "JulErr"
        Me.txtJulActualErr.Height = 0.1666667!
        Me.txtJulActualErr.Left = 2.916667!
        Me.txtJulActualErr.Name = "txtJulActualErr"
        Me.txtJulActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJulActualErr.Tag = ""
        Me.txtJulActualErr.Text = "JulErr"
        Me.txtJulActualErr.Top = 0.04166667!
        Me.txtJulActualErr.Width = 0.2152778!
        '
        'txtAugActualErr
        '
        Me.txtAugActualErr.DataField = "AugErr"
        Me.txtAugActualErr.Height = 0.1666667!
        Me.txtAugActualErr.Left = 3.708333!
        Me.txtAugActualErr.Name = "txtAugActualErr"
        Me.txtAugActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAugActualErr.Tag = ""
        Me.txtAugActualErr.Text = "AugErr"
        Me.txtAugActualErr.Top = 0.04166667!
        Me.txtAugActualErr.Width = 0.2083333!
        '
        'txtSepActualErr
        '
        Me.txtSepActualErr.DataField = "SepErr"
        Me.txtSepActualErr.Height = 0.1666667!
        Me.txtSepActualErr.Left = 4.541667!
        Me.txtSepActualErr.Name = "txtSepActualErr"
        Me.txtSepActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtSepActualErr.Tag = ""
        Me.txtSepActualErr.Text = "SepErr"
        Me.txtSepActualErr.Top = 0.04166667!
        Me.txtSepActualErr.Width = 0.2152778!
        '
        'txtOctActualErr
        '
        Me.txtOctActualErr.DataField = "OctErr"
        Me.txtOctActualErr.Height = 0.1666667!
        Me.txtOctActualErr.Left = 5.375!
        Me.txtOctActualErr.Name = "txtOctActualErr"
        Me.txtOctActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtOctActualErr.Tag = ""
        Me.txtOctActualErr.Text = "OctErr"
        Me.txtOctActualErr.Top = 0.04166667!
        Me.txtOctActualErr.Width = 0.2152778!
        '
        'txtNovActualErr
        '
        Me.txtNovActualErr.DataField = "NovErr"
        Me.txtNovActualErr.Height = 0.1666667!
        Me.txtNovActualErr.Left = 6.208333!
        Me.txtNovActualErr.Name = "txtNovActualErr"
        Me.txtNovActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtNovActualErr.Tag = ""
        Me.txtNovActualErr.Text = "NovErr"
        Me.txtNovActualErr.Top = 0.04166667!
        Me.txtNovActualErr.Width = 0.2152778!
        '
        'txtDecActualErr
        '
        Me.txtDecActualErr.DataField = "DecErr"
        Me.txtDecActualErr.Height = 0.1666667!
        Me.txtDecActualErr.Left = 7.041667!
        Me.txtDecActualErr.Name = "txtDecActualErr"
        Me.txtDecActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtDecActualErr.Tag = ""
        Me.txtDecActualErr.Text = "DecErr"
        Me.txtDecActualErr.Top = 0.04166667!
        Me.txtDecActualErr.Width = 0.2152778!
        '
        'txtJanActualErr
        '
        Me.txtJanActualErr.DataField = "JanErr"
        Me.txtJanActualErr.Height = 0.1666667!
        Me.txtJanActualErr.Left = 7.875!
        Me.txtJanActualErr.Name = "txtJanActualErr"
        Me.txtJanActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJanActualErr.Tag = ""
        Me.txtJanActualErr.Text = "JanErr"
        Me.txtJanActualErr.Top = 0.04166667!
        Me.txtJanActualErr.Width = 0.2152778!
        '
        'txtFebActualErr
        '
        Me.txtFebActualErr.DataField = "FebErr"
        Me.txtFebActualErr.Height = 0.1666667!
        Me.txtFebActualErr.Left = 8.708333!
        Me.txtFebActualErr.Name = "txtFebActualErr"
        Me.txtFebActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtFebActualErr.Tag = ""
        Me.txtFebActualErr.Text = "FebErr"
        Me.txtFebActualErr.Top = 0.04166667!
        Me.txtFebActualErr.Width = 0.2152778!
        '
        'txtMarActualErr
        '
        Me.txtMarActualErr.DataField = "MarErr"
        Me.txtMarActualErr.Height = 0.1666667!
        Me.txtMarActualErr.Left = 9.541667!
        Me.txtMarActualErr.Name = "txtMarActualErr"
        Me.txtMarActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMarActualErr.Tag = ""
        Me.txtMarActualErr.Text = "MarErr"
        Me.txtMarActualErr.Top = 0.04166667!
        Me.txtMarActualErr.Width = 0.2152778!
        '
        'txtAprActualErr
        '
        Me.txtAprActualErr.DataField = "AprErr"
        Me.txtAprActualErr.Height = 0.1666667!
        Me.txtAprActualErr.Left = 10.375!
        Me.txtAprActualErr.Name = "txtAprActualErr"
        Me.txtAprActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAprActualErr.Tag = ""
        Me.txtAprActualErr.Text = "AprErr"
        Me.txtAprActualErr.Top = 0.04166667!
        Me.txtAprActualErr.Width = 0.2152778!
        '
        'txtMayActualErr
        '
        Me.txtMayActualErr.DataField = "MayErr"
        Me.txtMayActualErr.Height = 0.1666667!
        Me.txtMayActualErr.Left = 11.20833!
        Me.txtMayActualErr.Name = "txtMayActualErr"
        Me.txtMayActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMayActualErr.Tag = ""
        Me.txtMayActualErr.Text = "MayErr"
        Me.txtMayActualErr.Top = 0.04166667!
        Me.txtMayActualErr.Width = 0.2152778!
        '
        'txtJunActualErr
        '
        Me.txtJunActualErr.DataField = "JunErr"
        Me.txtJunActualErr.Height = 0.1666667!
        Me.txtJunActualErr.Left = 12.04167!
        Me.txtJunActualErr.Name = "txtJunActualErr"
        Me.txtJunActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJunActualErr.Tag = ""
        Me.txtJunActualErr.Text = "JunErr"
        Me.txtJunActualErr.Top = 0.04166667!
        Me.txtJunActualErr.Width = 0.2152778!
        '
        'lblActual
        '
        Me.lblActual.Height = 0.1666667!
        Me.lblActual.HyperLink = Nothing
        Me.lblActual.Left = 1.25!
        Me.lblActual.Name = "lblActual"
        Me.lblActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblActual.Tag = ""
        Me.lblActual.Text = "Actual"
        Me.lblActual.Top = 0.04166667!
        Me.lblActual.Width = 0.8333333!
        '
        'lblProj
        '
        Me.lblProj.Height = 0.15625!
        Me.lblProj.HyperLink = Nothing
        Me.lblProj.Left = 1.25!
        Me.lblProj.Name = "lblProj"
        Me.lblProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblProj.Tag = ""
        Me.lblProj.Text = "Projected"
        Me.lblProj.Top = 0.25!
        Me.lblProj.Width = 0.8333333!
        '
        'txtJulProj
        '
        Me.txtJulProj.CanGrow = False
        Me.txtJulProj.DataField = "JulProj"
        Me.txtJulProj.Height = 0.1666667!
        Me.txtJulProj.Left = 2.291667!
        Me.txtJulProj.Name = "txtJulProj"
        Me.txtJulProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtJulProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtJulProj.Tag = ""
        Me.txtJulProj.Text = "JulProj"
        Me.txtJulProj.Top = 0.25!
        Me.txtJulProj.Width = 0.6215278!
        '
        'txtAugProj
        '
        Me.txtAugProj.CanGrow = False
        Me.txtAugProj.DataField = "AugProj"
        Me.txtAugProj.Height = 0.1666667!
        Me.txtAugProj.Left = 3.125!
        Me.txtAugProj.Name = "txtAugProj"
        Me.txtAugProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtAugProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtAugProj.Tag = ""
        Me.txtAugProj.Text = "AugProj"
        Me.txtAugProj.Top = 0.25!
        Me.txtAugProj.Width = 0.5729167!
        '
        'txtSepProj
        '
        Me.txtSepProj.CanGrow = False
        Me.txtSepProj.DataField = "SepProj"
        Me.txtSepProj.Height = 0.1666667!
        Me.txtSepProj.Left = 3.916667!
        Me.txtSepProj.Name = "txtSepProj"
        Me.txtSepProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtSepProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtSepProj.Tag = ""
        Me.txtSepProj.Text = "SepProj"
        Me.txtSepProj.Top = 0.25!
        Me.txtSepProj.Width = 0.6215278!
        '
        'txtOctProj
        '
        Me.txtOctProj.CanGrow = False
        Me.txtOctProj.DataField = "OctProj"
        Me.txtOctProj.Height = 0.1666667!
        Me.txtOctProj.Left = 4.75!
        Me.txtOctProj.Name = "txtOctProj"
        Me.txtOctProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOctProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtOctProj.Tag = ""
        Me.txtOctProj.Text = "OctProj"
        Me.txtOctProj.Top = 0.25!
        Me.txtOctProj.Width = 0.6215278!
        '
        'txtNovProj
        '
        Me.txtNovProj.CanGrow = False
        Me.txtNovProj.DataField = "NovProj"
        Me.txtNovProj.Height = 0.1666667!
        Me.txtNovProj.Left = 5.583333!
        Me.txtNovProj.Name = "txtNovProj"
        Me.txtNovProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtNovProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtNovProj.Tag = ""
        Me.txtNovProj.Text = "NovProj"
        Me.txtNovProj.Top = 0.25!
        Me.txtNovProj.Width = 0.6215278!
        '
        'txtDecProj
        '
        Me.txtDecProj.CanGrow = False
        Me.txtDecProj.DataField = "DecProj"
        Me.txtDecProj.Height = 0.1666667!
        Me.txtDecProj.Left = 6.416667!
        Me.txtDecProj.Name = "txtDecProj"
        Me.txtDecProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtDecProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtDecProj.Tag = ""
        Me.txtDecProj.Text = "DecProj"
        Me.txtDecProj.Top = 0.25!
        Me.txtDecProj.Width = 0.6215278!
        '
        'txtJanProj
        '
        Me.txtJanProj.CanGrow = False
        Me.txtJanProj.DataField = "JanProj"
        Me.txtJanProj.Height = 0.1666667!
        Me.txtJanProj.Left = 7.25!
        Me.txtJanProj.Name = "txtJanProj"
        Me.txtJanProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtJanProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtJanProj.Tag = ""
        Me.txtJanProj.Text = "JanProj"
        Me.txtJanProj.Top = 0.25!
        Me.txtJanProj.Width = 0.6215278!
        '
        'txtFebProj
        '
        Me.txtFebProj.CanGrow = False
        Me.txtFebProj.DataField = "FebProj"
        Me.txtFebProj.Height = 0.1666667!
        Me.txtFebProj.Left = 8.083333!
        Me.txtFebProj.Name = "txtFebProj"
        Me.txtFebProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtFebProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtFebProj.Tag = ""
        Me.txtFebProj.Text = "FebProj"
        Me.txtFebProj.Top = 0.25!
        Me.txtFebProj.Width = 0.6215278!
        '
        'txtMarProj
        '
        Me.txtMarProj.CanGrow = False
        Me.txtMarProj.DataField = "MarProj"
        Me.txtMarProj.Height = 0.1666667!
        Me.txtMarProj.Left = 8.916667!
        Me.txtMarProj.Name = "txtMarProj"
        Me.txtMarProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtMarProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtMarProj.Tag = ""
        Me.txtMarProj.Text = "MarProj"
        Me.txtMarProj.Top = 0.25!
        Me.txtMarProj.Width = 0.6215278!
        '
        'txtAprProj
        '
        Me.txtAprProj.CanGrow = False
        Me.txtAprProj.DataField = "AprProj"
        Me.txtAprProj.Height = 0.1666667!
        Me.txtAprProj.Left = 9.75!
        Me.txtAprProj.Name = "txtAprProj"
        Me.txtAprProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtAprProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtAprProj.Tag = ""
        Me.txtAprProj.Text = "AprProj"
        Me.txtAprProj.Top = 0.25!
        Me.txtAprProj.Width = 0.6215278!
        '
        'txtMayProj
        '
        Me.txtMayProj.CanGrow = False
        Me.txtMayProj.DataField = "MayProj"
        Me.txtMayProj.Height = 0.1666667!
        Me.txtMayProj.Left = 10.58333!
        Me.txtMayProj.Name = "txtMayProj"
        Me.txtMayProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtMayProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtMayProj.Tag = ""
        Me.txtMayProj.Text = "MayProj"
        Me.txtMayProj.Top = 0.25!
        Me.txtMayProj.Width = 0.6215278!
        '
        'txtJunProj
        '
        Me.txtJunProj.CanGrow = False
        Me.txtJunProj.DataField = "JunProj"
        Me.txtJunProj.Height = 0.1666667!
        Me.txtJunProj.Left = 11.41667!
        Me.txtJunProj.Name = "txtJunProj"
        Me.txtJunProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtJunProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" & _
            "xt-align: right; white-space: nowrap"
        Me.txtJunProj.Tag = ""
        Me.txtJunProj.Text = "JunProj"
        Me.txtJunProj.Top = 0.25!
        Me.txtJunProj.Width = 0.6215278!
        '
        'txtTotalProj
        '
        Me.txtTotalProj.CanGrow = False
        Me.txtTotalProj.DataField = "TotalProj"
        Me.txtTotalProj.Height = 0.1666667!
        Me.txtTotalProj.Left = 12.25!
        Me.txtTotalProj.Name = "txtTotalProj"
        Me.txtTotalProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtTotalProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap"
        Me.txtTotalProj.Tag = ""
        Me.txtTotalProj.Text = "TotalProj"
        Me.txtTotalProj.Top = 0.25!
        Me.txtTotalProj.Width = 1.083333!
        '
        'txtJulProjErr
        '
        Me.txtJulProjErr.DataField = "JulErr"
        Me.txtJulProjErr.Height = 0.1666667!
        Me.txtJulProjErr.Left = 2.916667!
        Me.txtJulProjErr.Name = "txtJulProjErr"
        Me.txtJulProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJulProjErr.Tag = ""
        Me.txtJulProjErr.Text = "JulErr"
        Me.txtJulProjErr.Top = 0.25!
        Me.txtJulProjErr.Width = 0.2152778!
        '
        'txtAugProjErr
        '
        Me.txtAugProjErr.DataField = "AugErr"
        Me.txtAugProjErr.Height = 0.1666667!
        Me.txtAugProjErr.Left = 3.708333!
        Me.txtAugProjErr.Name = "txtAugProjErr"
        Me.txtAugProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAugProjErr.Tag = ""
        Me.txtAugProjErr.Text = "AugErr"
        Me.txtAugProjErr.Top = 0.25!
        Me.txtAugProjErr.Width = 0.2083333!
        '
        'txtSepProjErr
        '
        Me.txtSepProjErr.DataField = "SepErr"
        Me.txtSepProjErr.Height = 0.1666667!
        Me.txtSepProjErr.Left = 4.541667!
        Me.txtSepProjErr.Name = "txtSepProjErr"
        Me.txtSepProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtSepProjErr.Tag = ""
        Me.txtSepProjErr.Text = "SepErr"
        Me.txtSepProjErr.Top = 0.25!
        Me.txtSepProjErr.Width = 0.2152778!
        '
        'txtOctProjErr
        '
        Me.txtOctProjErr.DataField = "OctErr"
        Me.txtOctProjErr.Height = 0.1666667!
        Me.txtOctProjErr.Left = 5.375!
        Me.txtOctProjErr.Name = "txtOctProjErr"
        Me.txtOctProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtOctProjErr.Tag = ""
        Me.txtOctProjErr.Text = "OctErr"
        Me.txtOctProjErr.Top = 0.25!
        Me.txtOctProjErr.Width = 0.2152778!
        '
        'txtNovProjErr
        '
        Me.txtNovProjErr.DataField = "NovErr"
        Me.txtNovProjErr.Height = 0.1666667!
        Me.txtNovProjErr.Left = 6.208333!
        Me.txtNovProjErr.Name = "txtNovProjErr"
        Me.txtNovProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtNovProjErr.Tag = ""
        Me.txtNovProjErr.Text = "NovErr"
        Me.txtNovProjErr.Top = 0.25!
        Me.txtNovProjErr.Width = 0.2152778!
        '
        'txtDecProjErr
        '
        Me.txtDecProjErr.DataField = "DecErr"
        Me.txtDecProjErr.Height = 0.1666667!
        Me.txtDecProjErr.Left = 7.041667!
        Me.txtDecProjErr.Name = "txtDecProjErr"
        Me.txtDecProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtDecProjErr.Tag = ""
        Me.txtDecProjErr.Text = "DecErr"
        Me.txtDecProjErr.Top = 0.25!
        Me.txtDecProjErr.Width = 0.2152778!
        '
        'txtJanProjErr
        '
        Me.txtJanProjErr.DataField = "JanErr"
        Me.txtJanProjErr.Height = 0.1666667!
        Me.txtJanProjErr.Left = 7.875!
        Me.txtJanProjErr.Name = "txtJanProjErr"
        Me.txtJanProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJanProjErr.Tag = ""
        Me.txtJanProjErr.Text = "JanErr"
        Me.txtJanProjErr.Top = 0.25!
        Me.txtJanProjErr.Width = 0.2152778!
        '
        'txtFebProjErr
        '
        Me.txtFebProjErr.DataField = "FebErr"
        Me.txtFebProjErr.Height = 0.1666667!
        Me.txtFebProjErr.Left = 8.708333!
        Me.txtFebProjErr.Name = "txtFebProjErr"
        Me.txtFebProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtFebProjErr.Tag = ""
        Me.txtFebProjErr.Text = "FebErr"
        Me.txtFebProjErr.Top = 0.25!
        Me.txtFebProjErr.Width = 0.2152778!
        '
        'txtMarProjErr
        '
        Me.txtMarProjErr.DataField = "MarErr"
        Me.txtMarProjErr.Height = 0.1666667!
        Me.txtMarProjErr.Left = 9.541667!
        Me.txtMarProjErr.Name = "txtMarProjErr"
        Me.txtMarProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMarProjErr.Tag = ""
        Me.txtMarProjErr.Text = "MarErr"
        Me.txtMarProjErr.Top = 0.25!
        Me.txtMarProjErr.Width = 0.2152778!
        '
        'txtAprProjErr
        '
        Me.txtAprProjErr.DataField = "AprErr"
        Me.txtAprProjErr.Height = 0.1666667!
        Me.txtAprProjErr.Left = 10.375!
        Me.txtAprProjErr.Name = "txtAprProjErr"
        Me.txtAprProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAprProjErr.Tag = ""
        Me.txtAprProjErr.Text = "AprErr"
        Me.txtAprProjErr.Top = 0.25!
        Me.txtAprProjErr.Width = 0.2152778!
        '
        'txtMayProjErr
        '
        Me.txtMayProjErr.DataField = "MayErr"
        Me.txtMayProjErr.Height = 0.1666667!
        Me.txtMayProjErr.Left = 11.20833!
        Me.txtMayProjErr.Name = "txtMayProjErr"
        Me.txtMayProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMayProjErr.Tag = ""
        Me.txtMayProjErr.Text = "MayErr"
        Me.txtMayProjErr.Top = 0.25!
        Me.txtMayProjErr.Width = 0.2152778!
        '
        'txtJunProjErr
        '
        Me.txtJunProjErr.DataField = "JunErr"
        Me.txtJunProjErr.Height = 0.1666667!
        Me.txtJunProjErr.Left = 12.04167!
        Me.txtJunProjErr.Name = "txtJunProjErr"
        Me.txtJunProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJunProjErr.Tag = ""
        Me.txtJunProjErr.Text = "JunErr"
        Me.txtJunProjErr.Top = 0.25!
        Me.txtJunProjErr.Width = 0.2152778!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 10.205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 6.330059!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04166666!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label96, Me.txtOverallProgramCount, Me.lblOverallActual, Me.lblOverallProj, Me.txtOverallJulActual, Me.txtOverallJulProj, Me.txtOverallAugActual, Me.txtOverallAugProj, Me.txtOverallSepActual, Me.txtOverallSepProj, Me.txtOverallOctActual, Me.txtOverallOctProj, Me.txtOverallNovActual, Me.txtOverallNovProj, Me.txtOverallDecActual, Me.txtOverallDecProj, Me.txtOverallJanActual, Me.txtOverallJanProj, Me.txtOverallFebActual, Me.txtOverallFebProj, Me.txtOverallMarActual, Me.txtOverallMarProj, Me.txtOverallAprActual, Me.txtOverallAprProj, Me.txtOverallMayActual, Me.txtOverallMayProj, Me.txtOverallJunActual, Me.txtOverallJunProj, Me.txtOverallTotalActual, Me.txtOverallTotalProj, Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal, Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal, Me.txtProgramCounter})
        Me.ReportFooter.Height = 0.808333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label96
        '
        Me.Label96.Height = 0.1666667!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.08333334!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" & _
            "eft"
        Me.Label96.Tag = ""
        Me.Label96.Text = "Grand Total:"
        Me.Label96.Top = 0.0!
        Me.Label96.Width = 0.8333333!
        '
        'txtOverallProgramCount
        '
        Me.txtOverallProgramCount.CanGrow = False
        Me.txtOverallProgramCount.DataField = "OverallProgramCount"
        Me.txtOverallProgramCount.Height = 0.1666667!
        Me.txtOverallProgramCount.Left = 1.125!
        Me.txtOverallProgramCount.Name = "txtOverallProgramCount"
        Me.txtOverallProgramCount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallProgramCount.Tag = ""
        Me.txtOverallProgramCount.Text = "=IIf([txtProgramCounter]=1,CStr([txtProgramCounter]) & "" Program"",CStr([txtProgr" & _
            "amCounter]) & "" Programs"")"
        Me.txtOverallProgramCount.Top = 0.0!
        Me.txtOverallProgramCount.Width = 0.875!
        '
        'lblOverallActual
        '
        Me.lblOverallActual.Height = 0.1666667!
        Me.lblOverallActual.HyperLink = Nothing
        Me.lblOverallActual.Left = 1.25!
        Me.lblOverallActual.Name = "lblOverallActual"
        Me.lblOverallActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & _
            "t: 1"
        Me.lblOverallActual.Tag = ""
        Me.lblOverallActual.Text = "Actual"
        Me.lblOverallActual.Top = 0.2083333!
        Me.lblOverallActual.Width = 0.7916667!
        '
        'lblOverallProj
        '
        Me.lblOverallProj.Height = 0.1666667!
        Me.lblOverallProj.HyperLink = Nothing
        Me.lblOverallProj.Left = 1.25!
        Me.lblOverallProj.Name = "lblOverallProj"
        Me.lblOverallProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & _
            "t: 1"
        Me.lblOverallProj.Tag = ""
        Me.lblOverallProj.Text = "Projected"
        Me.lblOverallProj.Top = 0.4166667!
        Me.lblOverallProj.Width = 0.7916667!
        '
        'txtOverallJulActual
        '
        Me.txtOverallJulActual.CanGrow = False
        Me.txtOverallJulActual.DataField = "JulActual"
        Me.txtOverallJulActual.Height = 0.1666667!
        Me.txtOverallJulActual.Left = 2.041667!
        Me.txtOverallJulActual.Name = "txtOverallJulActual"
        Me.txtOverallJulActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallJulActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spa" & _
            "ce: nowrap; ddo-char-set: 1"
        Me.txtOverallJulActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJulActual.Tag = ""
        Me.txtOverallJulActual.Text = "=Sum([JulActual])"
        Me.txtOverallJulActual.Top = 0.2083333!
        Me.txtOverallJulActual.Width = 0.8402778!
        '
        'txtOverallJulProj
        '
        Me.txtOverallJulProj.CanGrow = False
        Me.txtOverallJulProj.DataField = "JulProj"
        Me.txtOverallJulProj.Height = 0.1666667!
        Me.txtOverallJulProj.Left = 2.041667!
        Me.txtOverallJulProj.Name = "txtOverallJulProj"
        Me.txtOverallJulProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallJulProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJulProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJulProj.Tag = ""
        Me.txtOverallJulProj.Text = "=Sum([JulProj])"
        Me.txtOverallJulProj.Top = 0.4166667!
        Me.txtOverallJulProj.Width = 0.8402778!
        '
        'txtOverallAugActual
        '
        Me.txtOverallAugActual.CanGrow = False
        Me.txtOverallAugActual.DataField = "AugActual"
        Me.txtOverallAugActual.Height = 0.1666667!
        Me.txtOverallAugActual.Left = 2.875!
        Me.txtOverallAugActual.Name = "txtOverallAugActual"
        Me.txtOverallAugActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallAugActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spa" & _
            "ce: nowrap; ddo-char-set: 1"
        Me.txtOverallAugActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallAugActual.Tag = ""
        Me.txtOverallAugActual.Text = "=Sum([AugActual])"
        Me.txtOverallAugActual.Top = 0.2083333!
        Me.txtOverallAugActual.Width = 0.8402778!
        '
        'txtOverallAugProj
        '
        Me.txtOverallAugProj.CanGrow = False
        Me.txtOverallAugProj.DataField = "AugProj"
        Me.txtOverallAugProj.Height = 0.1666667!
        Me.txtOverallAugProj.Left = 2.875!
        Me.txtOverallAugProj.Name = "txtOverallAugProj"
        Me.txtOverallAugProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallAugProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallAugProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallAugProj.Tag = ""
        Me.txtOverallAugProj.Text = "=Sum([AugProj])"
        Me.txtOverallAugProj.Top = 0.4166667!
        Me.txtOverallAugProj.Width = 0.8402778!
        '
        'txtOverallSepActual
        '
        Me.txtOverallSepActual.CanGrow = False
        Me.txtOverallSepActual.DataField = "SepActual"
        Me.txtOverallSepActual.Height = 0.1666667!
        Me.txtOverallSepActual.Left = 3.708333!
        Me.txtOverallSepActual.Name = "txtOverallSepActual"
        Me.txtOverallSepActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallSepActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spa" & _
            "ce: nowrap; ddo-char-set: 1"
        Me.txtOverallSepActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallSepActual.Tag = ""
        Me.txtOverallSepActual.Text = "=Sum([SepActual])"
        Me.txtOverallSepActual.Top = 0.2083333!
        Me.txtOverallSepActual.Width = 0.8402778!
        '
        'txtOverallSepProj
        '
        Me.txtOverallSepProj.CanGrow = False
        Me.txtOverallSepProj.DataField = "SepProj"
        Me.txtOverallSepProj.Height = 0.1666667!
        Me.txtOverallSepProj.Left = 3.708333!
        Me.txtOverallSepProj.Name = "txtOverallSepProj"
        Me.txtOverallSepProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallSepProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallSepProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallSepProj.Tag = ""
        Me.txtOverallSepProj.Text = "=Sum([SepProj])"
        Me.txtOverallSepProj.Top = 0.4166667!
        Me.txtOverallSepProj.Width = 0.8402778!
        '
        'txtOverallOctActual
        '
        Me.txtOverallOctActual.CanGrow = False
        Me.txtOverallOctActual.DataField = "OctActual"
        Me.txtOverallOctActual.Height = 0.1666667!
        Me.txtOverallOctActual.Left = 4.541667!
        Me.txtOverallOctActual.Name = "txtOverallOctActual"
        Me.txtOverallOctActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallOctActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallOctActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallOctActual.Tag = ""
        Me.txtOverallOctActual.Text = "=Sum([OctActual])"
        Me.txtOverallOctActual.Top = 0.2083333!
        Me.txtOverallOctActual.Width = 0.8402778!
        '
        'txtOverallOctProj
        '
        Me.txtOverallOctProj.CanGrow = False
        Me.txtOverallOctProj.DataField = "OctProj"
        Me.txtOverallOctProj.Height = 0.1666667!
        Me.txtOverallOctProj.Left = 4.541667!
        Me.txtOverallOctProj.Name = "txtOverallOctProj"
        Me.txtOverallOctProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallOctProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallOctProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallOctProj.Tag = ""
        Me.txtOverallOctProj.Text = "=Sum([OctProj])"
        Me.txtOverallOctProj.Top = 0.4166667!
        Me.txtOverallOctProj.Width = 0.8402778!
        '
        'txtOverallNovActual
        '
        Me.txtOverallNovActual.CanGrow = False
        Me.txtOverallNovActual.DataField = "NovActual"
        Me.txtOverallNovActual.Height = 0.1666667!
        Me.txtOverallNovActual.Left = 5.375!
        Me.txtOverallNovActual.Name = "txtOverallNovActual"
        Me.txtOverallNovActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallNovActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallNovActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallNovActual.Tag = ""
        Me.txtOverallNovActual.Text = "=Sum([NovActual])"
        Me.txtOverallNovActual.Top = 0.2083333!
        Me.txtOverallNovActual.Width = 0.8402778!
        '
        'txtOverallNovProj
        '
        Me.txtOverallNovProj.CanGrow = False
        Me.txtOverallNovProj.DataField = "NovProj"
        Me.txtOverallNovProj.Height = 0.1666667!
        Me.txtOverallNovProj.Left = 5.375!
        Me.txtOverallNovProj.Name = "txtOverallNovProj"
        Me.txtOverallNovProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallNovProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallNovProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallNovProj.Tag = ""
        Me.txtOverallNovProj.Text = "=Sum([NovProj])"
        Me.txtOverallNovProj.Top = 0.4166667!
        Me.txtOverallNovProj.Width = 0.8402778!
        '
        'txtOverallDecActual
        '
        Me.txtOverallDecActual.CanGrow = False
        Me.txtOverallDecActual.DataField = "DecActual"
        Me.txtOverallDecActual.Height = 0.1666667!
        Me.txtOverallDecActual.Left = 6.208333!
        Me.txtOverallDecActual.Name = "txtOverallDecActual"
        Me.txtOverallDecActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallDecActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallDecActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallDecActual.Tag = ""
        Me.txtOverallDecActual.Text = "=Sum([DecActual])"
        Me.txtOverallDecActual.Top = 0.2083333!
        Me.txtOverallDecActual.Width = 0.8402778!
        '
        'txtOverallDecProj
        '
        Me.txtOverallDecProj.CanGrow = False
        Me.txtOverallDecProj.DataField = "DecProj"
        Me.txtOverallDecProj.Height = 0.1666667!
        Me.txtOverallDecProj.Left = 6.208333!
        Me.txtOverallDecProj.Name = "txtOverallDecProj"
        Me.txtOverallDecProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallDecProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallDecProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallDecProj.Tag = ""
        Me.txtOverallDecProj.Text = "=Sum([DecProj])"
        Me.txtOverallDecProj.Top = 0.4166667!
        Me.txtOverallDecProj.Width = 0.8402778!
        '
        'txtOverallJanActual
        '
        Me.txtOverallJanActual.CanGrow = False
        Me.txtOverallJanActual.DataField = "JanActual"
        Me.txtOverallJanActual.Height = 0.1666667!
        Me.txtOverallJanActual.Left = 7.041667!
        Me.txtOverallJanActual.Name = "txtOverallJanActual"
        Me.txtOverallJanActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallJanActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJanActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJanActual.Tag = ""
        Me.txtOverallJanActual.Text = "=Sum([JanActual])"
        Me.txtOverallJanActual.Top = 0.2083333!
        Me.txtOverallJanActual.Width = 0.8402778!
        '
        'txtOverallJanProj
        '
        Me.txtOverallJanProj.CanGrow = False
        Me.txtOverallJanProj.DataField = "JanProj"
        Me.txtOverallJanProj.Height = 0.1666667!
        Me.txtOverallJanProj.Left = 7.041667!
        Me.txtOverallJanProj.Name = "txtOverallJanProj"
        Me.txtOverallJanProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallJanProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJanProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJanProj.Tag = ""
        Me.txtOverallJanProj.Text = "=Sum([JanProj])"
        Me.txtOverallJanProj.Top = 0.4166667!
        Me.txtOverallJanProj.Width = 0.8402778!
        '
        'txtOverallFebActual
        '
        Me.txtOverallFebActual.CanGrow = False
        Me.txtOverallFebActual.DataField = "FebActual"
        Me.txtOverallFebActual.Height = 0.1666667!
        Me.txtOverallFebActual.Left = 7.875!
        Me.txtOverallFebActual.Name = "txtOverallFebActual"
        Me.txtOverallFebActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallFebActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallFebActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallFebActual.Tag = ""
        Me.txtOverallFebActual.Text = "=Sum([FebActual])"
        Me.txtOverallFebActual.Top = 0.2083333!
        Me.txtOverallFebActual.Width = 0.8402778!
        '
        'txtOverallFebProj
        '
        Me.txtOverallFebProj.CanGrow = False
        Me.txtOverallFebProj.DataField = "FebProj"
        Me.txtOverallFebProj.Height = 0.1666667!
        Me.txtOverallFebProj.Left = 7.875!
        Me.txtOverallFebProj.Name = "txtOverallFebProj"
        Me.txtOverallFebProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallFebProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallFebProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallFebProj.Tag = ""
        Me.txtOverallFebProj.Text = "=Sum([FebProj])"
        Me.txtOverallFebProj.Top = 0.4166667!
        Me.txtOverallFebProj.Width = 0.8402778!
        '
        'txtOverallMarActual
        '
        Me.txtOverallMarActual.CanGrow = False
        Me.txtOverallMarActual.DataField = "MarActual"
        Me.txtOverallMarActual.Height = 0.1666667!
        Me.txtOverallMarActual.Left = 8.708333!
        Me.txtOverallMarActual.Name = "txtOverallMarActual"
        Me.txtOverallMarActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallMarActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallMarActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallMarActual.Tag = ""
        Me.txtOverallMarActual.Text = "=Sum([MarActual])"
        Me.txtOverallMarActual.Top = 0.2083333!
        Me.txtOverallMarActual.Width = 0.8402778!
        '
        'txtOverallMarProj
        '
        Me.txtOverallMarProj.CanGrow = False
        Me.txtOverallMarProj.DataField = "MarProj"
        Me.txtOverallMarProj.Height = 0.1666667!
        Me.txtOverallMarProj.Left = 8.708333!
        Me.txtOverallMarProj.Name = "txtOverallMarProj"
        Me.txtOverallMarProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallMarProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallMarProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallMarProj.Tag = ""
        Me.txtOverallMarProj.Text = "=Sum([MarProj])"
        Me.txtOverallMarProj.Top = 0.4166667!
        Me.txtOverallMarProj.Width = 0.8402778!
        '
        'txtOverallAprActual
        '
        Me.txtOverallAprActual.CanGrow = False
        Me.txtOverallAprActual.DataField = "AprActual"
        Me.txtOverallAprActual.Height = 0.1666667!
        Me.txtOverallAprActual.Left = 9.541667!
        Me.txtOverallAprActual.Name = "txtOverallAprActual"
        Me.txtOverallAprActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallAprActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallAprActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallAprActual.Tag = ""
        Me.txtOverallAprActual.Text = "=Sum([AprActual])"
        Me.txtOverallAprActual.Top = 0.2083333!
        Me.txtOverallAprActual.Width = 0.8402778!
        '
        'txtOverallAprProj
        '
        Me.txtOverallAprProj.CanGrow = False
        Me.txtOverallAprProj.DataField = "AprProj"
        Me.txtOverallAprProj.Height = 0.1666667!
        Me.txtOverallAprProj.Left = 9.541667!
        Me.txtOverallAprProj.Name = "txtOverallAprProj"
        Me.txtOverallAprProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallAprProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallAprProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallAprProj.Tag = ""
        Me.txtOverallAprProj.Text = "=Sum([AprProj])"
        Me.txtOverallAprProj.Top = 0.4166667!
        Me.txtOverallAprProj.Width = 0.8402778!
        '
        'txtOverallMayActual
        '
        Me.txtOverallMayActual.CanGrow = False
        Me.txtOverallMayActual.DataField = "MayActual"
        Me.txtOverallMayActual.Height = 0.1666667!
        Me.txtOverallMayActual.Left = 10.375!
        Me.txtOverallMayActual.Name = "txtOverallMayActual"
        Me.txtOverallMayActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallMayActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallMayActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallMayActual.Tag = ""
        Me.txtOverallMayActual.Text = "=Sum([MayActual])"
        Me.txtOverallMayActual.Top = 0.2083333!
        Me.txtOverallMayActual.Width = 0.8402778!
        '
        'txtOverallMayProj
        '
        Me.txtOverallMayProj.CanGrow = False
        Me.txtOverallMayProj.DataField = "MayProj"
        Me.txtOverallMayProj.Height = 0.1666667!
        Me.txtOverallMayProj.Left = 10.375!
        Me.txtOverallMayProj.Name = "txtOverallMayProj"
        Me.txtOverallMayProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallMayProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallMayProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallMayProj.Tag = ""
        Me.txtOverallMayProj.Text = "=Sum([MayProj])"
        Me.txtOverallMayProj.Top = 0.4166667!
        Me.txtOverallMayProj.Width = 0.8402778!
        '
        'txtOverallJunActual
        '
        Me.txtOverallJunActual.CanGrow = False
        Me.txtOverallJunActual.DataField = "JunActual"
        Me.txtOverallJunActual.Height = 0.1666667!
        Me.txtOverallJunActual.Left = 11.20833!
        Me.txtOverallJunActual.Name = "txtOverallJunActual"
        Me.txtOverallJunActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallJunActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJunActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJunActual.Tag = ""
        Me.txtOverallJunActual.Text = "=Sum([JunActual])"
        Me.txtOverallJunActual.Top = 0.2083333!
        Me.txtOverallJunActual.Width = 0.8402778!
        '
        'txtOverallJunProj
        '
        Me.txtOverallJunProj.CanGrow = False
        Me.txtOverallJunProj.DataField = "JunProj"
        Me.txtOverallJunProj.Height = 0.1666667!
        Me.txtOverallJunProj.Left = 11.20833!
        Me.txtOverallJunProj.Name = "txtOverallJunProj"
        Me.txtOverallJunProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallJunProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJunProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJunProj.Tag = ""
        Me.txtOverallJunProj.Text = "=Sum([JunProj])"
        Me.txtOverallJunProj.Top = 0.4166667!
        Me.txtOverallJunProj.Width = 0.8402778!
        '
        'txtOverallTotalActual
        '
        Me.txtOverallTotalActual.CanGrow = False
        Me.txtOverallTotalActual.DataField = "TotalActual"
        Me.txtOverallTotalActual.Height = 0.1666667!
        Me.txtOverallTotalActual.Left = 12.29167!
        Me.txtOverallTotalActual.Name = "txtOverallTotalActual"
        Me.txtOverallTotalActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallTotalActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spa" & _
            "ce: nowrap; ddo-char-set: 1"
        Me.txtOverallTotalActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallTotalActual.Tag = ""
        Me.txtOverallTotalActual.Text = "=Sum([TotalActual])"
        Me.txtOverallTotalActual.Top = 0.2083333!
        Me.txtOverallTotalActual.Width = 1.038194!
        '
        'txtOverallTotalProj
        '
        Me.txtOverallTotalProj.CanGrow = False
        Me.txtOverallTotalProj.DataField = "TotalProj"
        Me.txtOverallTotalProj.Height = 0.1666667!
        Me.txtOverallTotalProj.Left = 12.29167!
        Me.txtOverallTotalProj.Name = "txtOverallTotalProj"
        Me.txtOverallTotalProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtOverallTotalProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtOverallTotalProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallTotalProj.Tag = ""
        Me.txtOverallTotalProj.Text = "=Sum([TotalProj])"
        Me.txtOverallTotalProj.Top = 0.4166667!
        Me.txtOverallTotalProj.Width = 1.038194!
        '
        'txtRevisedAnnualFamilyFeeProjectionGrandTotal
        '
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.CanGrow = False
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.DataField = "RevisedAnnualProjection"
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Height = 0.1666667!
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Left = 0.083!
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Name = "txtRevisedAnnualFamilyFeeProjectionGrandTotal"
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.OutputFormat = "$#,##0.00"
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Tag = ""
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Text = "=Sum([RevisedAnnualFamilyFeeProjection])"
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Top = 0.5626667!
        Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal.Width = 1.038194!
        '
        'lblRevisedAnnualFamilyFeeProjectionGrandTotal
        '
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Height = 0.1666667!
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.HyperLink = Nothing
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Left = 0.083!
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Name = "lblRevisedAnnualFamilyFeeProjectionGrandTotal"
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Tag = ""
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Text = "Rev. Annual Proj."
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Top = 0.396!
        Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal.Width = 1.041667!
        '
        'txtProgramCounter
        '
        Me.txtProgramCounter.DataField = "ProgramID"
        Me.txtProgramCounter.DistinctField = "ProgramID"
        Me.txtProgramCounter.Height = 0.1875!
        Me.txtProgramCounter.Left = 0.3960001!
        Me.txtProgramCounter.Name = "txtProgramCounter"
        Me.txtProgramCounter.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight" & _
            ": bold; text-align: left"
        Me.txtProgramCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtProgramCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtProgramCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtProgramCounter.Tag = ""
        Me.txtProgramCounter.Text = "=1"
        Me.txtProgramCounter.Top = 0.375!
        Me.txtProgramCounter.Visible = False
        Me.txtProgramCounter.Width = 0.3333333!
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        Me.ProgramNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'PendingProgramTotalHeader
        '
        Me.PendingProgramTotalHeader.Height = 0.0!
        Me.PendingProgramTotalHeader.Name = "PendingProgramTotalHeader"
        '
        'PendingProgramTotalFooter
        '
        Me.PendingProgramTotalFooter.Height = 0.0!
        Me.PendingProgramTotalFooter.Name = "PendingProgramTotalFooter"
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramID, Me.ProgramName})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'txtProgramID
        '
        Me.txtProgramID.DataField = "ProgramID"
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 0.042!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtProgramID.Tag = ""
        Me.txtProgramID.Text = "ProgramID"
        Me.txtProgramID.Top = 0.0417!
        Me.txtProgramID.Width = 0.8750001!
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.1666667!
        Me.ProgramName.Left = 0.965!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" & _
            " text-decoration: underline"
        Me.ProgramName.Tag = ""
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.042!
        Me.ProgramName.Width = 6.333333!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label88, Me.txtFamilyCountLabel, Me.txtProgramJulActual, Me.txtProgramJulProj, Me.txtChildCountLabel, Me.txtChildCount, Me.txtFamilyCount, Me.txtProgramAugActual, Me.txtProgramAugProj, Me.txtProgramSepActual, Me.txtProgramSepProj, Me.txtProgramOctActual, Me.txtProgramOctProj, Me.txtProgramNovActual, Me.txtProgramNovProj, Me.txtProgramDecActual, Me.txtProgramDecProj, Me.txtProgramJanActual, Me.txtProgramJanProj, Me.txtProgramFebActual, Me.txtProgramFebProj, Me.txtProgramMarActual, Me.txtProgramMarProj, Me.txtProgramAprActual, Me.txtProgramAprProj, Me.txtProgramMayActual, Me.txtProgramMayProj, Me.txtProgramJunActual, Me.txtProgramJunProj, Me.txtProgramTotalActual, Me.txtProgramTotalProj, Me.lblProgramActual, Me.lblProgramProj, Me.Line1})
        Me.ProgramIDFooter.Height = 0.6246667!
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'Label88
        '
        Me.Label88.Height = 0.1666667!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.04166668!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: l" & _
            "eft"
        Me.Label88.Tag = ""
        Me.Label88.Text = "Program Total:"
        Me.Label88.Top = 0.04166668!
        Me.Label88.Width = 1.083333!
        '
        'txtFamilyCountLabel
        '
        Me.txtFamilyCountLabel.Height = 0.1666667!
        Me.txtFamilyCountLabel.Left = 0.04166668!
        Me.txtFamilyCountLabel.Name = "txtFamilyCountLabel"
        Me.txtFamilyCountLabel.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 1"
        Me.txtFamilyCountLabel.Tag = ""
        Me.txtFamilyCountLabel.Text = Nothing
        Me.txtFamilyCountLabel.Top = 0.2083333!
        Me.txtFamilyCountLabel.Width = 0.7916667!
        '
        'txtProgramJulActual
        '
        Me.txtProgramJulActual.CanGrow = False
        Me.txtProgramJulActual.DataField = "JulActual"
        Me.txtProgramJulActual.Height = 0.1666667!
        Me.txtProgramJulActual.Left = 2.041667!
        Me.txtProgramJulActual.Name = "txtProgramJulActual"
        Me.txtProgramJulActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramJulActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJulActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJulActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJulActual.Tag = ""
        Me.txtProgramJulActual.Text = "=Sum([JulActual])"
        Me.txtProgramJulActual.Top = 0.2083333!
        Me.txtProgramJulActual.Width = 0.8402778!
        '
        'txtProgramJulProj
        '
        Me.txtProgramJulProj.CanGrow = False
        Me.txtProgramJulProj.DataField = "JulProj"
        Me.txtProgramJulProj.Height = 0.1666667!
        Me.txtProgramJulProj.Left = 2.041667!
        Me.txtProgramJulProj.Name = "txtProgramJulProj"
        Me.txtProgramJulProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramJulProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJulProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJulProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJulProj.Tag = ""
        Me.txtProgramJulProj.Text = "=Sum([JulProj])"
        Me.txtProgramJulProj.Top = 0.4166667!
        Me.txtProgramJulProj.Width = 0.8402778!
        '
        'txtChildCountLabel
        '
        Me.txtChildCountLabel.Height = 0.1666667!
        Me.txtChildCountLabel.Left = 0.04166668!
        Me.txtChildCountLabel.Name = "txtChildCountLabel"
        Me.txtChildCountLabel.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 1"
        Me.txtChildCountLabel.Tag = ""
        Me.txtChildCountLabel.Text = "=IIf(Count(*)=1,CStr(Count(*)) & "" Child"",CStr(Count(*)) & "" Children"")"
        Me.txtChildCountLabel.Top = 0.4166667!
        Me.txtChildCountLabel.Width = 0.7916667!
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildID"
        Me.txtChildCount.DistinctField = "ChildID"
        Me.txtChildCount.Height = 0.1666667!
        Me.txtChildCount.Left = 2.34!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
            "ign: left"
        Me.txtChildCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtChildCount.SummaryGroup = "ProgramIDHeader"
        Me.txtChildCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtChildCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildCount.Tag = ""
        Me.txtChildCount.Text = "=Count(*)"
        Me.txtChildCount.Top = 0!
        Me.txtChildCount.Visible = False
        Me.txtChildCount.Width = 0.2916667!
        '
        'txtFamilyCount
        '
        Me.txtFamilyCount.DataField = "FamilyID"
        Me.txtFamilyCount.DistinctField = "FamilyID"
        Me.txtFamilyCount.Height = 0.1666667!
        Me.txtFamilyCount.Left = 3.052!
        Me.txtFamilyCount.Name = "txtFamilyCount"
        Me.txtFamilyCount.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtFamilyCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtFamilyCount.SummaryGroup = "ProgramIDHeader"
        Me.txtFamilyCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtFamilyCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFamilyCount.Tag = ""
        Me.txtFamilyCount.Text = "=[txtFamilyCount]"
        Me.txtFamilyCount.Top = 0.0!
        Me.txtFamilyCount.Visible = False
        Me.txtFamilyCount.Width = 0.2916667!
        '
        'txtProgramAugActual
        '
        Me.txtProgramAugActual.CanGrow = False
        Me.txtProgramAugActual.DataField = "AugActual"
        Me.txtProgramAugActual.Height = 0.1666667!
        Me.txtProgramAugActual.Left = 2.875!
        Me.txtProgramAugActual.Name = "txtProgramAugActual"
        Me.txtProgramAugActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramAugActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramAugActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAugActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramAugActual.Tag = ""
        Me.txtProgramAugActual.Text = "=Sum([AugActual])"
        Me.txtProgramAugActual.Top = 0.2083333!
        Me.txtProgramAugActual.Width = 0.8402778!
        '
        'txtProgramAugProj
        '
        Me.txtProgramAugProj.CanGrow = False
        Me.txtProgramAugProj.DataField = "AugProj"
        Me.txtProgramAugProj.Height = 0.1666667!
        Me.txtProgramAugProj.Left = 2.875!
        Me.txtProgramAugProj.Name = "txtProgramAugProj"
        Me.txtProgramAugProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramAugProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramAugProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAugProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramAugProj.Tag = ""
        Me.txtProgramAugProj.Text = "=Sum([AugProj])"
        Me.txtProgramAugProj.Top = 0.4166667!
        Me.txtProgramAugProj.Width = 0.8402778!
        '
        'txtProgramSepActual
        '
        Me.txtProgramSepActual.CanGrow = False
        Me.txtProgramSepActual.DataField = "SepActual"
        Me.txtProgramSepActual.Height = 0.1666667!
        Me.txtProgramSepActual.Left = 3.708333!
        Me.txtProgramSepActual.Name = "txtProgramSepActual"
        Me.txtProgramSepActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramSepActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramSepActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramSepActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramSepActual.Tag = ""
        Me.txtProgramSepActual.Text = "=Sum([SepActual])"
        Me.txtProgramSepActual.Top = 0.2083333!
        Me.txtProgramSepActual.Width = 0.8402778!
        '
        'txtProgramSepProj
        '
        Me.txtProgramSepProj.CanGrow = False
        Me.txtProgramSepProj.DataField = "SepProj"
        Me.txtProgramSepProj.Height = 0.1666667!
        Me.txtProgramSepProj.Left = 3.708333!
        Me.txtProgramSepProj.Name = "txtProgramSepProj"
        Me.txtProgramSepProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramSepProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramSepProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramSepProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramSepProj.Tag = ""
        Me.txtProgramSepProj.Text = "=Sum([SepProj])"
        Me.txtProgramSepProj.Top = 0.4166667!
        Me.txtProgramSepProj.Width = 0.8402778!
        '
        'txtProgramOctActual
        '
        Me.txtProgramOctActual.CanGrow = False
        Me.txtProgramOctActual.DataField = "OctActual"
        Me.txtProgramOctActual.Height = 0.1666667!
        Me.txtProgramOctActual.Left = 4.541667!
        Me.txtProgramOctActual.Name = "txtProgramOctActual"
        Me.txtProgramOctActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramOctActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramOctActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramOctActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramOctActual.Tag = ""
        Me.txtProgramOctActual.Text = "=Sum([OctActual])"
        Me.txtProgramOctActual.Top = 0.2083333!
        Me.txtProgramOctActual.Width = 0.8402778!
        '
        'txtProgramOctProj
        '
        Me.txtProgramOctProj.CanGrow = False
        Me.txtProgramOctProj.DataField = "OctProj"
        Me.txtProgramOctProj.Height = 0.1666667!
        Me.txtProgramOctProj.Left = 4.541667!
        Me.txtProgramOctProj.Name = "txtProgramOctProj"
        Me.txtProgramOctProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramOctProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramOctProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramOctProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramOctProj.Tag = ""
        Me.txtProgramOctProj.Text = "=Sum([OctProj])"
        Me.txtProgramOctProj.Top = 0.4166667!
        Me.txtProgramOctProj.Width = 0.8402778!
        '
        'txtProgramNovActual
        '
        Me.txtProgramNovActual.CanGrow = False
        Me.txtProgramNovActual.DataField = "NovActual"
        Me.txtProgramNovActual.Height = 0.1666667!
        Me.txtProgramNovActual.Left = 5.375!
        Me.txtProgramNovActual.Name = "txtProgramNovActual"
        Me.txtProgramNovActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramNovActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramNovActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramNovActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramNovActual.Tag = ""
        Me.txtProgramNovActual.Text = "=Sum([NovActual])"
        Me.txtProgramNovActual.Top = 0.2083333!
        Me.txtProgramNovActual.Width = 0.8402778!
        '
        'txtProgramNovProj
        '
        Me.txtProgramNovProj.CanGrow = False
        Me.txtProgramNovProj.DataField = "NovProj"
        Me.txtProgramNovProj.Height = 0.1666667!
        Me.txtProgramNovProj.Left = 5.375!
        Me.txtProgramNovProj.Name = "txtProgramNovProj"
        Me.txtProgramNovProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramNovProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramNovProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramNovProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramNovProj.Tag = ""
        Me.txtProgramNovProj.Text = "=Sum([NovProj])"
        Me.txtProgramNovProj.Top = 0.4166667!
        Me.txtProgramNovProj.Width = 0.8402778!
        '
        'txtProgramDecActual
        '
        Me.txtProgramDecActual.CanGrow = False
        Me.txtProgramDecActual.DataField = "DecActual"
        Me.txtProgramDecActual.Height = 0.1666667!
        Me.txtProgramDecActual.Left = 6.208333!
        Me.txtProgramDecActual.Name = "txtProgramDecActual"
        Me.txtProgramDecActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramDecActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramDecActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramDecActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramDecActual.Tag = ""
        Me.txtProgramDecActual.Text = "=Sum([DecActual])"
        Me.txtProgramDecActual.Top = 0.2083333!
        Me.txtProgramDecActual.Width = 0.8402778!
        '
        'txtProgramDecProj
        '
        Me.txtProgramDecProj.CanGrow = False
        Me.txtProgramDecProj.DataField = "DecProj"
        Me.txtProgramDecProj.Height = 0.1666667!
        Me.txtProgramDecProj.Left = 6.208333!
        Me.txtProgramDecProj.Name = "txtProgramDecProj"
        Me.txtProgramDecProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramDecProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramDecProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramDecProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramDecProj.Tag = ""
        Me.txtProgramDecProj.Text = "=Sum([DecProj])"
        Me.txtProgramDecProj.Top = 0.4166667!
        Me.txtProgramDecProj.Width = 0.8402778!
        '
        'txtProgramJanActual
        '
        Me.txtProgramJanActual.CanGrow = False
        Me.txtProgramJanActual.DataField = "JanActual"
        Me.txtProgramJanActual.Height = 0.1666667!
        Me.txtProgramJanActual.Left = 7.041667!
        Me.txtProgramJanActual.Name = "txtProgramJanActual"
        Me.txtProgramJanActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramJanActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJanActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJanActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJanActual.Tag = ""
        Me.txtProgramJanActual.Text = "=Sum([JanActual])"
        Me.txtProgramJanActual.Top = 0.2083333!
        Me.txtProgramJanActual.Width = 0.8402778!
        '
        'txtProgramJanProj
        '
        Me.txtProgramJanProj.CanGrow = False
        Me.txtProgramJanProj.DataField = "JanProj"
        Me.txtProgramJanProj.Height = 0.1666667!
        Me.txtProgramJanProj.Left = 7.041667!
        Me.txtProgramJanProj.Name = "txtProgramJanProj"
        Me.txtProgramJanProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramJanProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJanProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJanProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJanProj.Tag = ""
        Me.txtProgramJanProj.Text = "=Sum([JanProj])"
        Me.txtProgramJanProj.Top = 0.4166667!
        Me.txtProgramJanProj.Width = 0.8402778!
        '
        'txtProgramFebActual
        '
        Me.txtProgramFebActual.CanGrow = False
        Me.txtProgramFebActual.DataField = "FebActual"
        Me.txtProgramFebActual.Height = 0.1666667!
        Me.txtProgramFebActual.Left = 7.875!
        Me.txtProgramFebActual.Name = "txtProgramFebActual"
        Me.txtProgramFebActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramFebActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramFebActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramFebActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramFebActual.Tag = ""
        Me.txtProgramFebActual.Text = "=Sum([FebActual])"
        Me.txtProgramFebActual.Top = 0.2083333!
        Me.txtProgramFebActual.Width = 0.8402778!
        '
        'txtProgramFebProj
        '
        Me.txtProgramFebProj.CanGrow = False
        Me.txtProgramFebProj.DataField = "FebProj"
        Me.txtProgramFebProj.Height = 0.1666667!
        Me.txtProgramFebProj.Left = 7.875!
        Me.txtProgramFebProj.Name = "txtProgramFebProj"
        Me.txtProgramFebProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramFebProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramFebProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramFebProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramFebProj.Tag = ""
        Me.txtProgramFebProj.Text = "=Sum([FebProj])"
        Me.txtProgramFebProj.Top = 0.4166667!
        Me.txtProgramFebProj.Width = 0.8402778!
        '
        'txtProgramMarActual
        '
        Me.txtProgramMarActual.CanGrow = False
        Me.txtProgramMarActual.DataField = "MarActual"
        Me.txtProgramMarActual.Height = 0.1666667!
        Me.txtProgramMarActual.Left = 8.708333!
        Me.txtProgramMarActual.Name = "txtProgramMarActual"
        Me.txtProgramMarActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramMarActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMarActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMarActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMarActual.Tag = ""
        Me.txtProgramMarActual.Text = "=Sum([MarActual])"
        Me.txtProgramMarActual.Top = 0.2083333!
        Me.txtProgramMarActual.Width = 0.8402778!
        '
        'txtProgramMarProj
        '
        Me.txtProgramMarProj.CanGrow = False
        Me.txtProgramMarProj.DataField = "MarProj"
        Me.txtProgramMarProj.Height = 0.1666667!
        Me.txtProgramMarProj.Left = 8.708333!
        Me.txtProgramMarProj.Name = "txtProgramMarProj"
        Me.txtProgramMarProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramMarProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMarProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMarProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMarProj.Tag = ""
        Me.txtProgramMarProj.Text = "=Sum([MarProj])"
        Me.txtProgramMarProj.Top = 0.4166667!
        Me.txtProgramMarProj.Width = 0.8402778!
        '
        'txtProgramAprActual
        '
        Me.txtProgramAprActual.CanGrow = False
        Me.txtProgramAprActual.DataField = "AprActual"
        Me.txtProgramAprActual.Height = 0.1666667!
        Me.txtProgramAprActual.Left = 9.541667!
        Me.txtProgramAprActual.Name = "txtProgramAprActual"
        Me.txtProgramAprActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramAprActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramAprActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAprActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramAprActual.Tag = ""
        Me.txtProgramAprActual.Text = "=Sum([AprActual])"
        Me.txtProgramAprActual.Top = 0.2083333!
        Me.txtProgramAprActual.Width = 0.8402778!
        '
        'txtProgramAprProj
        '
        Me.txtProgramAprProj.CanGrow = False
        Me.txtProgramAprProj.DataField = "AprProj"
        Me.txtProgramAprProj.Height = 0.1666667!
        Me.txtProgramAprProj.Left = 9.541667!
        Me.txtProgramAprProj.Name = "txtProgramAprProj"
        Me.txtProgramAprProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramAprProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramAprProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAprProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramAprProj.Tag = ""
        Me.txtProgramAprProj.Text = "=Sum([AprProj])"
        Me.txtProgramAprProj.Top = 0.4166667!
        Me.txtProgramAprProj.Width = 0.8402778!
        '
        'txtProgramMayActual
        '
        Me.txtProgramMayActual.CanGrow = False
        Me.txtProgramMayActual.DataField = "MayActual"
        Me.txtProgramMayActual.Height = 0.1666667!
        Me.txtProgramMayActual.Left = 10.375!
        Me.txtProgramMayActual.Name = "txtProgramMayActual"
        Me.txtProgramMayActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramMayActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMayActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMayActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMayActual.Tag = ""
        Me.txtProgramMayActual.Text = "=Sum([MayActual])"
        Me.txtProgramMayActual.Top = 0.2083333!
        Me.txtProgramMayActual.Width = 0.8402778!
        '
        'txtProgramMayProj
        '
        Me.txtProgramMayProj.CanGrow = False
        Me.txtProgramMayProj.DataField = "MayProj"
        Me.txtProgramMayProj.Height = 0.1666667!
        Me.txtProgramMayProj.Left = 10.375!
        Me.txtProgramMayProj.Name = "txtProgramMayProj"
        Me.txtProgramMayProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramMayProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMayProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMayProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMayProj.Tag = ""
        Me.txtProgramMayProj.Text = "=Sum([MayProj])"
        Me.txtProgramMayProj.Top = 0.4166667!
        Me.txtProgramMayProj.Width = 0.8402778!
        '
        'txtProgramJunActual
        '
        Me.txtProgramJunActual.CanGrow = False
        Me.txtProgramJunActual.DataField = "JunActual"
        Me.txtProgramJunActual.Height = 0.1666667!
        Me.txtProgramJunActual.Left = 11.20833!
        Me.txtProgramJunActual.Name = "txtProgramJunActual"
        Me.txtProgramJunActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramJunActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJunActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJunActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJunActual.Tag = ""
        Me.txtProgramJunActual.Text = "=Sum([JunActual])"
        Me.txtProgramJunActual.Top = 0.2083333!
        Me.txtProgramJunActual.Width = 0.8402778!
        '
        'txtProgramJunProj
        '
        Me.txtProgramJunProj.CanGrow = False
        Me.txtProgramJunProj.DataField = "JunProj"
        Me.txtProgramJunProj.Height = 0.1666667!
        Me.txtProgramJunProj.Left = 11.20833!
        Me.txtProgramJunProj.Name = "txtProgramJunProj"
        Me.txtProgramJunProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramJunProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJunProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJunProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJunProj.Tag = ""
        Me.txtProgramJunProj.Text = "=Sum([JunProj])"
        Me.txtProgramJunProj.Top = 0.4166667!
        Me.txtProgramJunProj.Width = 0.8402778!
        '
        'txtProgramTotalActual
        '
        Me.txtProgramTotalActual.CanGrow = False
        Me.txtProgramTotalActual.DataField = "TotalActual"
        Me.txtProgramTotalActual.Height = 0.1666667!
        Me.txtProgramTotalActual.Left = 12.29167!
        Me.txtProgramTotalActual.Name = "txtProgramTotalActual"
        Me.txtProgramTotalActual.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramTotalActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramTotalActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramTotalActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramTotalActual.Tag = ""
        Me.txtProgramTotalActual.Text = "=Sum([TotalActual])"
        Me.txtProgramTotalActual.Top = 0.2083333!
        Me.txtProgramTotalActual.Width = 1.038194!
        '
        'txtProgramTotalProj
        '
        Me.txtProgramTotalProj.CanGrow = False
        Me.txtProgramTotalProj.DataField = "TotalProj"
        Me.txtProgramTotalProj.Height = 0.1666667!
        Me.txtProgramTotalProj.Left = 12.29167!
        Me.txtProgramTotalProj.Name = "txtProgramTotalProj"
        Me.txtProgramTotalProj.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtProgramTotalProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" & _
            "e: nowrap; ddo-char-set: 1"
        Me.txtProgramTotalProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramTotalProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramTotalProj.Tag = ""
        Me.txtProgramTotalProj.Text = "=Sum([TotalProj])"
        Me.txtProgramTotalProj.Top = 0.4166667!
        Me.txtProgramTotalProj.Width = 1.038194!
        '
        'lblProgramActual
        '
        Me.lblProgramActual.Height = 0.1666667!
        Me.lblProgramActual.HyperLink = Nothing
        Me.lblProgramActual.Left = 1.25!
        Me.lblProgramActual.Name = "lblProgramActual"
        Me.lblProgramActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & _
            "t: 1"
        Me.lblProgramActual.Tag = ""
        Me.lblProgramActual.Text = "Actual"
        Me.lblProgramActual.Top = 0.2083333!
        Me.lblProgramActual.Width = 0.7916667!
        '
        'lblProgramProj
        '
        Me.lblProgramProj.Height = 0.1666667!
        Me.lblProgramProj.HyperLink = Nothing
        Me.lblProgramProj.Left = 1.25!
        Me.lblProgramProj.Name = "lblProgramProj"
        Me.lblProgramProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & _
            "t: 1"
        Me.lblProgramProj.Tag = ""
        Me.lblProgramProj.Text = "Projected"
        Me.lblProgramProj.Top = 0.4166667!
        Me.lblProgramProj.Width = 0.7916667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 13.375!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 13.375!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyName, Me.txtFamilyID})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.965!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bol" & _
            "d; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.042!
        Me.txtFamilyName.Width = 6.333333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.04200006!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0417!
        Me.txtFamilyID.Width = 0.875!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0.0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'PendingHeader
        '
        Me.PendingHeader.Height = 0.0!
        Me.PendingHeader.Name = "PendingHeader"
        '
        'PendingFooter
        '
        Me.PendingFooter.Height = 0.0!
        Me.PendingFooter.Name = "PendingFooter"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "WaivedFees"
        Me.TextBox1.Height = 0.3333333!
        Me.TextBox1.Left = 11.708!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" & _
            " 16pt; font-weight: bold; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "WaivedFees"
        Me.TextBox1.Top = 0.094!
        Me.TextBox1.Width = 1.622184!
        '
        'FamilyFeeProjectionReport
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeProjection]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.325!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 13.4167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.PendingProgramTotalHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.PendingHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PendingFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.PendingProgramTotalFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-we" & _
                    "ight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font" & _
                    "-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAug, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJulActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAugActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSepActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOctActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNovActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJanActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFebActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMayActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJulActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAugActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSepActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOctActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNovActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJanActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFebActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMayActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJulProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAugProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSepProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOctProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNovProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJanProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFebProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMayProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJulProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAugProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSepProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOctProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNovProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJanProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFebProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMayProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunProjErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallProgramCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOverallActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOverallProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallJulActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallJulProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallAugActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallAugProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallSepActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallSepProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallOctActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallOctProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallNovActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallNovProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallDecActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallDecProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallJanActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallJanProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallFebActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallFebProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallMarActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallMarProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallAprActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallAprProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallMayActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallMayProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallJunActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallJunProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallTotalProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRevisedAnnualFamilyFeeProjectionGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRevisedAnnualFamilyFeeProjectionGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCountLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramJulActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramJulProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCountLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramAugActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramAugProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramSepActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramSepProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramOctActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramOctProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramNovActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramNovProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDecActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDecProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramJanActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramJanProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramFebActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramFebProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramMarActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramMarProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramAprActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramAprProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramMayActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramMayProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramJunActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramJunProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramTotalProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
