Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectionReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblJul = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAug = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSep = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblOct = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNov = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDec = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFeb = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMar = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblApr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMay = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJun = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line68 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblProgramID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text293 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJulActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAugActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSepActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOctActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNovActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDecActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJanActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFebActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMarActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAprActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMayActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJunActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJulActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAugActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSepActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOctActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNovActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDecActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJanActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFebActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMarActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAprActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMayActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJunActualErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblActual = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProj = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtJulProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAugProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSepProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOctProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNovProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDecProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJanProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFebProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMarProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAprProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMayProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJunProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJulProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAugProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSepProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOctProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNovProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDecProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJanProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFebProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMarProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAprProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMayProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJunProjErr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOverallProgramCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblOverallActual = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblOverallProj = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOverallJulActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJulProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAugActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAugProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallSepActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallSepProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallOctActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallOctProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallNovActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallNovProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallDecActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallDecProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJanActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJanProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallFebActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallFebProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMarActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMarProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAprActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAprProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMayActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMayProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJunActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJunProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJulPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAugPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallSepPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallOctPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallNovPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallDecPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJanPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallFebPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMarPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAprPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMayPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJunPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblOverallPending = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOverallJulYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAugYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallSepYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallOctYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallNovYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallDecYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJanYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallFebYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMarYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallAprYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallMayYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallJunYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblOverallYTDPending = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRevisedAnnualProjectionGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRevisedAnnualProjectionGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PendingProgramTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PendingProgramTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtProgramJulPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAugPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramSepPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramOctPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramNovPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramDecPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJanPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramFebPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMarPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAprPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMayPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJunPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramTotalPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramJulYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAugYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramSepYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramOctYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramNovYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramDecYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJanYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramFebYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMarYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAprYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMayYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJunYTDPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text347 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label348 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text382 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyCountLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJulActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJulProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCountLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAugActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAugProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramSepActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramSepProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramOctActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramOctProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramNovActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramNovProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramDecActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramDecProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJanActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJanProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramFebActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramFebProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMarActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMarProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAprActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramAprProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMayActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramMayProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJunActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramJunProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramTotalProj = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProgramActual = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProgramProj = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PendingHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PendingFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtJulPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAugPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSepPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOctPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNovPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDecPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJanPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFebPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMarPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAprPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMayPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJunPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRevisedAnnualProjection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        CType(Me.txtOverallJulPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAugPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallSepPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallOctPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallNovPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallDecPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJanPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallFebPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMarPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAprPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMayPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJunPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOverallPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJulYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAugYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallSepYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallOctYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallNovYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallDecYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJanYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallFebYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMarYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallAprYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallMayYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallJunYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOverallYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRevisedAnnualProjectionGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRevisedAnnualProjectionGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJulPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAugPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramSepPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramOctPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramNovPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDecPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJanPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramFebPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMarPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAprPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMayPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJunPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJulYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAugYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramSepYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramOctYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramNovYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDecYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJanYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramFebYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMarYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramAprYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramMayYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramJunYTDPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJulPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAugPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSepPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOctPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNovPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJanPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFebPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMayPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJunPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRevisedAnnualProjection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line67, Me.Label57, Me.Line58, Me.Line59, Me.lblJul, Me.lblAug, Me.lblSep, Me.lblOct, Me.lblNov, Me.lblDec, Me.lblJan, Me.lblFeb, Me.lblMar, Me.lblApr, Me.lblMay, Me.lblJun, Me.lblTotal, Me.Line68, Me.lblProgramID, Me.Text293})
        Me.PageHeader.Height = 0.8333333!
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
        Me.Label57.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Projection Report"
        Me.Label57.Top = 0.0!
        Me.Label57.Width = 2.833667!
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
        Me.lblJul.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblAug.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblSep.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblOct.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblNov.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblDec.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblJan.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblFeb.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblMar.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblApr.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblMay.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblJun.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblTotal.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: ri" &
    "ght"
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
        Me.lblProgramID.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: le" &
    "ft"
        Me.lblProgramID.Tag = ""
        Me.lblProgramID.Text = "Program/Family/Child"
        Me.lblProgramID.Top = 0.5833333!
        Me.lblProgramID.Width = 2.125!
        '
        'Text293
        '
        Me.Text293.DataField = "DateRange"
        Me.Text293.Height = 0.3333333!
        Me.Text293.Left = 3.125!
        Me.Text293.Name = "Text293"
        Me.Text293.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 16pt; font-weight: bold; text-align: left"
        Me.Text293.Tag = ""
        Me.Text293.Text = "=[Forms]![frptProjection]![txtStartDate] & "" - "" & [Forms]![frptProjection]![txt" &
    "StopDate]"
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
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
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
        Me.txtJulActual.OutputFormat = resources.GetString("txtJulActual.OutputFormat")
        Me.txtJulActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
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
        Me.txtAugActual.OutputFormat = resources.GetString("txtAugActual.OutputFormat")
        Me.txtAugActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right"
        Me.txtAugActual.Tag = ""
        Me.txtAugActual.Text = "AugActual"
        Me.txtAugActual.Top = 0.04166667!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
