Partial Public Class FamilyReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.Shape1, Me.cmbDivision, Me.txtChildID, Me.Label47, Me.txtProviderID, Me.Label54, Me.Label1, Me.txtFamilyID, Me.Label41, Me.txtFirstServedDateFrom, Me.Label67, Me.Label68, Me.txtFirstServedDateTo, Me.txtCertStartFrom, Me.Label3, Me.Label4, Me.txtCertStartTo, Me.txtCertStopFrom, Me.Label7, Me.Label8, Me.txtCertStopTo, Me.txtFamilyTermFrom, Me.Label13, Me.txtFamilyTermTo, Me.txtRankFrom, Me.Label20, Me.txtSizeFrom, Me.Label22, Me.txtIncomeTotalFrom, Me.Label24, Me.Label25, Me.txtIncomeTotalTo, Me.Label32, Me.txtChildAgeStart, Me.Label34, Me.Label35, Me.txtChildAgeStop, Me.txtChildTermDateFrom, Me.Label46, Me.txtChildTermDateTo, Me.txtChildLOAStartDateFrom, Me.Label49, Me.Label50, Me.txtChildLOAStartTo, Me.txtScheduleEffectiveDateFrom, Me.Label56, Me.txtProgramID, Me.Label62, Me.Label88, Me.Label89, Me.txtRankTo, Me.txtSizeTo, Me.txtTANF, Me.Label86, Me.Label12, Me.Label45, Me.Label73, Me.txtEthnicityID, Me.Ethnicity_Label, Me.txtNativeLanguageID, Me.Label2, Me.Label6, Me.Label9, Me.Label10, Me.Label11, Me.Label5, Me.Label14, Me.txtCurrentFeeEffectiveDateFrom, Me.txtCurrentFeeEffectiveDateTo, Me.txtIneligibilityDateFrom, Me.txtIneligibilityDateTo, Me.txtCashAidTermDateFrom, Me.txtCashAidTermDateTo, Me.txtZipCodeFrom, Me.txtZipCodeTo, Me.txtFamilyStatus, Me.txtFamilyStatusDateFrom, Me.txtFamilyStatusDateTo, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label21, Me.txtFamilyTermShow, Me.Label23, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label33, Me.Label36, Me.txtPercentileFrom, Me.Label38, Me.txtPercentileTo, Me.txtSpecialistID, Me.txtSpanish, Me.txtSingleParent, Me.txtEligibility, Me.txtNeedStatus, Me.txtNeedStatusStartDate, Me.txtNeedStatusStoDate, Me.Label37, Me.Label39, Me.Label40, Me.Label42, Me.Label43, Me.Label44, Me.Label48, Me.Label52, Me.Label53, Me.Label55, Me.Label57, Me.Label58, Me.Label59, Me.txtClassname, Me.txtProvidertype, Me.ChildTermShow, Me.txtChildLOAStopDateFrom, Me.Label60, Me.txtChildLOAStopDateTo, Me.txtChildStatus, Me.txtChildStatusStopdate, Me.Label61, Me.txtChildStatusStartdate, Me.txtChildEthnicity, Me.txtScheduleEffectiveDateTo, Me.txtAgencyOwnedCenter, Me.txtProtectiveServices, Me.txtSpecialNeeds, Me.txtExceptionalNeeds, Me.txtServerelyHandicapped, Me.Label51, Me.TextBox2, Me.Label113, Me.Label114, Me.Label115, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.TextBox10, Me.Label121, Me.TextBox11, Me.Label123})
        Me.CriteriaHeader.Height = 3.698033!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Shape2
        '
        Me.Shape2.Height = 3.2163!
        Me.Shape2.Left = 5.125!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.167!
        Me.Shape2.Width = 4.875!
        '
        'Shape1
        '
        Me.Shape1.Height = 3.2163!
        Me.Shape1.Left = 0.0417!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.1667!
        Me.Shape1.Width = 5.0!
        '
        'cmbDivision
        '
        Me.cmbDivision.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.CanGrow = False
        Me.cmbDivision.DataField = "Cri_DivisionName"
        Me.cmbDivision.Height = 0.1666667!
        Me.cmbDivision.Left = 1.083333!
        Me.cmbDivision.Name = "cmbDivision"
        Me.cmbDivision.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.cmbDivision.Tag = "SourceCriteria=DivisionID;DataType=19"
        Me.cmbDivision.Text = Nothing
        Me.cmbDivision.Top = 0.2916667!
        Me.cmbDivision.Width = 0.8333333!
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "Cri_ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 6.125!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtChildID.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.txtChildID.Text = Nothing
        Me.txtChildID.Top = 0.2916667!
        Me.txtChildID.Width = 0.8326389!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 5.166667!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Child ID:"
        Me.Label47.Top = 0.2916667!
        Me.Label47.Width = 0.9159722!
        '
        'txtProviderID
        '
        Me.txtProviderID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.CanGrow = False
        Me.txtProviderID.DataField = "Cri_ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 6.125!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtProviderID.Tag = "SourceCriteria=ProviderID;DataType=19"
        Me.txtProviderID.Text = Nothing
        Me.txtProviderID.Top = 0.5!
        Me.txtProviderID.Width = 0.8326389!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 5.166667!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Provider ID:"
        Me.Label54.Top = 0.5!
        Me.Label54.Width = 0.9159722!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.125!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 10pt; font" &
    "-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Family Criteria"
        Me.Label1.Top = 0.04166667!
        Me.Label1.Width = 1.125!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.CanGrow = False
        Me.txtFamilyID.DataField = "Cri_FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 1.083333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "SourceCriteria=FamilyID;DataType=19"
        Me.txtFamilyID.Text = Nothing
        Me.txtFamilyID.Top = 0.5!
        Me.txtFamilyID.Width = 0.8333333!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.08333334!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Family ID:"
        Me.Label41.Top = 0.5!
        Me.Label41.Width = 0.9583333!
        '
        'txtFirstServedDateFrom
        '
        Me.txtFirstServedDateFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateFrom.CanGrow = False
        Me.txtFirstServedDateFrom.DataField = "Cri_FirstServedFrom"
        Me.txtFirstServedDateFrom.Height = 0.1666667!
        Me.txtFirstServedDateFrom.Left = 1.082639!
        Me.txtFirstServedDateFrom.Name = "txtFirstServedDateFrom"
        Me.txtFirstServedDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtFirstServedDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtFirstServedDateFrom.Tag = "SourceCriteria=FirstServedFrom;DataType=8"
        Me.txtFirstServedDateFrom.Text = Nothing
        Me.txtFirstServedDateFrom.Top = 0.7083333!
        Me.txtFirstServedDateFrom.Width = 0.8333333!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.08333334!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label67.Tag = ""
        Me.Label67.Text = "First Served Date:"
        Me.Label67.Top = 0.7083333!
        Me.Label67.Width = 0.9583333!
        '
        'Label68
        '
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.937!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label68.Tag = ""
        Me.Label68.Text = "to:"
        Me.Label68.Top = 0.708!
        Me.Label68.Width = 0.23!
        '
        'txtFirstServedDateTo
        '
        Me.txtFirstServedDateTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFirstServedDateTo.CanGrow = False
        Me.txtFirstServedDateTo.DataField = "Cri_FirstServedTo"
        Me.txtFirstServedDateTo.Height = 0.1666667!
        Me.txtFirstServedDateTo.Left = 2.166667!
        Me.txtFirstServedDateTo.Name = "txtFirstServedDateTo"
        Me.txtFirstServedDateTo.OutputFormat = "M/d/yyyy"
        Me.txtFirstServedDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtFirstServedDateTo.Tag = "SourceCriteria=FirstServedTo;DataType=8"
        Me.txtFirstServedDateTo.Text = Nothing
        Me.txtFirstServedDateTo.Top = 0.7083333!
        Me.txtFirstServedDateTo.Width = 0.8333333!
        '
        'txtCertStartFrom
        '
        Me.txtCertStartFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartFrom.CanGrow = False
        Me.txtCertStartFrom.DataField = "Cri_CertStartFrom"
        Me.txtCertStartFrom.Height = 0.1666667!
        Me.txtCertStartFrom.Left = 1.082639!
        Me.txtCertStartFrom.Name = "txtCertStartFrom"
        Me.txtCertStartFrom.OutputFormat = "M/d/yyyy"
        Me.txtCertStartFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtCertStartFrom.Tag = "SourceCriteria=CertStartFrom;DataType=8"
        Me.txtCertStartFrom.Text = Nothing
        Me.txtCertStartFrom.Top = 0.9166667!
        Me.txtCertStartFrom.Width = 0.8333333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.08333334!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Cert Start Date:"
        Me.Label3.Top = 0.9166667!
        Me.Label3.Width = 0.9583333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.937!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "to:"
        Me.Label4.Top = 0.9163334!
        Me.Label4.Width = 0.23!
        '
        'txtCertStartTo
        '
        Me.txtCertStartTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStartTo.CanGrow = False
        Me.txtCertStartTo.DataField = "Cri_CertStartTo"
        Me.txtCertStartTo.Height = 0.1666667!
        Me.txtCertStartTo.Left = 2.166667!
        Me.txtCertStartTo.Name = "txtCertStartTo"
        Me.txtCertStartTo.OutputFormat = "M/d/yyyy"
        Me.txtCertStartTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtCertStartTo.Tag = "SourceCriteria=CertStartTo;DataType=8"
        Me.txtCertStartTo.Text = Nothing
        Me.txtCertStartTo.Top = 0.9166667!
        Me.txtCertStartTo.Width = 0.8333333!
        '
        'txtCertStopFrom
        '
        Me.txtCertStopFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopFrom.CanGrow = False
        Me.txtCertStopFrom.DataField = "Cri_CertStopFrom"
        Me.txtCertStopFrom.Height = 0.1666667!
        Me.txtCertStopFrom.Left = 1.082639!
        Me.txtCertStopFrom.Name = "txtCertStopFrom"
        Me.txtCertStopFrom.OutputFormat = "M/d/yyyy"
        Me.txtCertStopFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtCertStopFrom.Tag = ""
        Me.txtCertStopFrom.Text = Nothing
        Me.txtCertStopFrom.Top = 1.125!
        Me.txtCertStopFrom.Width = 0.8333333!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.08333334!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Cert Stop Date:"
        Me.Label7.Top = 1.125!
        Me.Label7.Width = 0.9583333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.937!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "to:"
        Me.Label8.Top = 1.124667!
        Me.Label8.Width = 0.23!
        '
        'txtCertStopTo
        '
        Me.txtCertStopTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopTo.CanGrow = False
        Me.txtCertStopTo.DataField = "Cri_CertStopTo"
        Me.txtCertStopTo.Height = 0.1666667!
        Me.txtCertStopTo.Left = 2.166667!
        Me.txtCertStopTo.Name = "txtCertStopTo"
        Me.txtCertStopTo.OutputFormat = "M/d/yyyy"
        Me.txtCertStopTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtCertStopTo.Tag = "SourceCriteria=CertStopTo;DataType=8"
        Me.txtCertStopTo.Text = Nothing
        Me.txtCertStopTo.Top = 1.125!
        Me.txtCertStopTo.Width = 0.8333333!
        '
        'txtFamilyTermFrom
        '
        Me.txtFamilyTermFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermFrom.CanGrow = False
        Me.txtFamilyTermFrom.DataField = "Cri_FamilyTermFrom"
        Me.txtFamilyTermFrom.Height = 0.1666667!
        Me.txtFamilyTermFrom.Left = 1.082639!
        Me.txtFamilyTermFrom.Name = "txtFamilyTermFrom"
        Me.txtFamilyTermFrom.OutputFormat = "M/d/yyyy"
        Me.txtFamilyTermFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtFamilyTermFrom.Tag = "SourceCriteria=FamilyTermFrom;DataType=8"
        Me.txtFamilyTermFrom.Text = Nothing
        Me.txtFamilyTermFrom.Top = 1.541667!
        Me.txtFamilyTermFrom.Width = 0.8333333!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.937!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "to:"
        Me.Label13.Top = 1.542!
        Me.Label13.Width = 0.2093332!
        '
        'txtFamilyTermTo
        '
        Me.txtFamilyTermTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermTo.CanGrow = False
        Me.txtFamilyTermTo.DataField = "Cri_FamilyTermTo"
        Me.txtFamilyTermTo.Height = 0.1666667!
        Me.txtFamilyTermTo.Left = 2.166667!
        Me.txtFamilyTermTo.Name = "txtFamilyTermTo"
        Me.txtFamilyTermTo.OutputFormat = "M/d/yyyy"
        Me.txtFamilyTermTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtFamilyTermTo.Tag = "SourceCriteria=FamilyTermTo;DataType=8"
        Me.txtFamilyTermTo.Text = Nothing
        Me.txtFamilyTermTo.Top = 1.541667!
        Me.txtFamilyTermTo.Width = 0.8333333!
        '
        'txtRankFrom
        '
        Me.txtRankFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRankFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRankFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRankFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRankFrom.CanGrow = False
        Me.txtRankFrom.DataField = "Cri_RankFrom"
        Me.txtRankFrom.Height = 0.1666667!
        Me.txtRankFrom.Left = 4.09375!
        Me.txtRankFrom.Name = "txtRankFrom"
        Me.txtRankFrom.OutputFormat = "#,##0"
        Me.txtRankFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtRankFrom.Tag = "SourceCriteria=RankFrom"
        Me.txtRankFrom.Text = Nothing
        Me.txtRankFrom.Top = 1.125!
        Me.txtRankFrom.Width = 0.2916667!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.041667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Rank:"
        Me.Label20.Top = 1.125!
        Me.Label20.Width = 1.010417!
        '
        'txtSizeFrom
        '
        Me.txtSizeFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSizeFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSizeFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSizeFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSizeFrom.CanGrow = False
        Me.txtSizeFrom.DataField = "Cri_SizeFrom"
        Me.txtSizeFrom.Height = 0.1666667!
        Me.txtSizeFrom.Left = 4.09375!
        Me.txtSizeFrom.Name = "txtSizeFrom"
        Me.txtSizeFrom.OutputFormat = "#,##0"
        Me.txtSizeFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtSizeFrom.Tag = "SourceCriteria=SizeFrom"
        Me.txtSizeFrom.Text = Nothing
        Me.txtSizeFrom.Top = 1.333333!
        Me.txtSizeFrom.Width = 0.2916667!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.041667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Size:"
        Me.Label22.Top = 1.333333!
        Me.Label22.Width = 1.010417!
        '
        'txtIncomeTotalFrom
        '
        Me.txtIncomeTotalFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalFrom.CanGrow = False
        Me.txtIncomeTotalFrom.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtIncomeTotalFrom.DataField = "Cri_IncomeTotalFrom"
        Me.txtIncomeTotalFrom.Height = 0.1666667!
        Me.txtIncomeTotalFrom.Left = 1.082639!
        Me.txtIncomeTotalFrom.Name = "txtIncomeTotalFrom"
        Me.txtIncomeTotalFrom.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtIncomeTotalFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtIncomeTotalFrom.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtIncomeTotalFrom.Text = Nothing
        Me.txtIncomeTotalFrom.Top = 1.75!
        Me.txtIncomeTotalFrom.Width = 0.8333333!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.08333334!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Income Total:"
        Me.Label24.Top = 1.75!
        Me.Label24.Width = 0.9583333!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.937!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label25.Tag = ""
        Me.Label25.Text = "to:"
        Me.Label25.Top = 1.750333!
        Me.Label25.Width = 0.2093332!
        '
        'txtIncomeTotalTo
        '
        Me.txtIncomeTotalTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeTotalTo.CanGrow = False
        Me.txtIncomeTotalTo.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtIncomeTotalTo.DataField = "Cri_IncomeTotalTo"
        Me.txtIncomeTotalTo.Height = 0.1666667!
        Me.txtIncomeTotalTo.Left = 2.166667!
        Me.txtIncomeTotalTo.Name = "txtIncomeTotalTo"
        Me.txtIncomeTotalTo.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtIncomeTotalTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtIncomeTotalTo.Tag = "SourceCriteria=IncomeTotalTo;DataType=5"
        Me.txtIncomeTotalTo.Text = Nothing
        Me.txtIncomeTotalTo.Top = 1.75!
        Me.txtIncomeTotalTo.Width = 0.8333333!
        '
        'Label32
        '
        Me.Label32.Height = 0.2083333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.1875!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 10pt; font" &
    "-weight: bold; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Child Criteria"
        Me.Label32.Top = 0.04166667!
        Me.Label32.Width = 1.125!
        '
        'txtChildAgeStart
        '
        Me.txtChildAgeStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStart.DataField = "Cri_ChildAgeFrom"
        Me.txtChildAgeStart.Height = 0.1666667!
        Me.txtChildAgeStart.Left = 6.125!
        Me.txtChildAgeStart.Name = "txtChildAgeStart"
        Me.txtChildAgeStart.OutputFormat = "#,##0.00"
        Me.txtChildAgeStart.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildAgeStart.Tag = "SourceCriteria=ChildAgeFrom;DataType=19"
        Me.txtChildAgeStart.Text = Nothing
        Me.txtChildAgeStart.Top = 1.125!
        Me.txtChildAgeStart.Width = 0.8326389!
        '
        'Label34
        '
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.166667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Child Age:"
        Me.Label34.Top = 1.125!
        Me.Label34.Width = 0.9159722!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 6.979167!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "to:"
        Me.Label35.Top = 1.125!
        Me.Label35.Width = 0.2083333!
        '
        'txtChildAgeStop
        '
        Me.txtChildAgeStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildAgeStop.DataField = "Cri_ChildAgeTo"
        Me.txtChildAgeStop.Height = 0.1666667!
        Me.txtChildAgeStop.Left = 7.208333!
        Me.txtChildAgeStop.Name = "txtChildAgeStop"
        Me.txtChildAgeStop.OutputFormat = "#,##0.00"
        Me.txtChildAgeStop.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildAgeStop.Tag = "SourceCriteria=ChildAgeTo;DataType=19"
        Me.txtChildAgeStop.Text = Nothing
        Me.txtChildAgeStop.Top = 1.125!
        Me.txtChildAgeStop.Width = 0.8326389!
        '
        'txtChildTermDateFrom
        '
        Me.txtChildTermDateFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateFrom.DataField = "Cri_ChildTermFrom"
        Me.txtChildTermDateFrom.Height = 0.1666667!
        Me.txtChildTermDateFrom.Left = 6.104333!
        Me.txtChildTermDateFrom.Name = "txtChildTermDateFrom"
        Me.txtChildTermDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtChildTermDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildTermDateFrom.Tag = "SourceCriteria=ChildTermFrom;DataType=8"
        Me.txtChildTermDateFrom.Text = Nothing
        Me.txtChildTermDateFrom.Top = 1.808!
        Me.txtChildTermDateFrom.Width = 0.8326389!
        '
        'Label46
        '
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 6.957806!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label46.Tag = ""
        Me.Label46.Text = "to:"
        Me.Label46.Top = 1.808!
        Me.Label46.Width = 0.2076389!
        '
        'txtChildTermDateTo
        '
        Me.txtChildTermDateTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildTermDateTo.DataField = "Cri_ChildTermTo"
        Me.txtChildTermDateTo.Height = 0.1666667!
        Me.txtChildTermDateTo.Left = 7.187666!
        Me.txtChildTermDateTo.Name = "txtChildTermDateTo"
        Me.txtChildTermDateTo.OutputFormat = "M/d/yyyy"
        Me.txtChildTermDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildTermDateTo.Tag = "SourceCriteria=ChildTermTo;DataType=8"
        Me.txtChildTermDateTo.Text = Nothing
        Me.txtChildTermDateTo.Top = 1.808!
        Me.txtChildTermDateTo.Width = 0.8326389!
        '
        'txtChildLOAStartDateFrom
        '
        Me.txtChildLOAStartDateFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartDateFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartDateFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartDateFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartDateFrom.DataField = "Cri_ChildLOAStartFrom"
        Me.txtChildLOAStartDateFrom.Height = 0.1666667!
        Me.txtChildLOAStartDateFrom.Left = 6.104333!
        Me.txtChildLOAStartDateFrom.Name = "txtChildLOAStartDateFrom"
        Me.txtChildLOAStartDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtChildLOAStartDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildLOAStartDateFrom.Tag = "SourceCriteria=ChildLOAFrom;DataType=8"
        Me.txtChildLOAStartDateFrom.Text = Nothing
        Me.txtChildLOAStartDateFrom.Top = 2.016333!
        Me.txtChildLOAStartDateFrom.Width = 0.8326389!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 5.146!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "LOA Start Date:"
        Me.Label49.Top = 2.016333!
        Me.Label49.Width = 0.9159722!
        '
        'Label50
        '
        Me.Label50.Height = 0.1666667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 6.957806!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = "to:"
        Me.Label50.Top = 2.016333!
        Me.Label50.Width = 0.2076389!
        '
        'txtChildLOAStartTo
        '
        Me.txtChildLOAStartTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStartTo.DataField = "Cri_ChildLOAStartTo"
        Me.txtChildLOAStartTo.Height = 0.1666667!
        Me.txtChildLOAStartTo.Left = 7.187334!
        Me.txtChildLOAStartTo.Name = "txtChildLOAStartTo"
        Me.txtChildLOAStartTo.OutputFormat = "M/d/yyyy"
        Me.txtChildLOAStartTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildLOAStartTo.Tag = "SourceCriteria=ChildLOATo;DataType=8"
        Me.txtChildLOAStartTo.Text = Nothing
        Me.txtChildLOAStartTo.Top = 2.016333!
        Me.txtChildLOAStartTo.Width = 0.8326389!
        '
        'txtScheduleEffectiveDateFrom
        '
        Me.txtScheduleEffectiveDateFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateFrom.CanGrow = False
        Me.txtScheduleEffectiveDateFrom.DataField = "Cri_ScheduleEffectiveFrom"
        Me.txtScheduleEffectiveDateFrom.Height = 0.1666667!
        Me.txtScheduleEffectiveDateFrom.Left = 9.1069!
        Me.txtScheduleEffectiveDateFrom.Name = "txtScheduleEffectiveDateFrom"
        Me.txtScheduleEffectiveDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtScheduleEffectiveDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtScheduleEffectiveDateFrom.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtScheduleEffectiveDateFrom.Text = Nothing
        Me.txtScheduleEffectiveDateFrom.Top = 0.5003333!
        Me.txtScheduleEffectiveDateFrom.Width = 0.8333333!
        '
        'Label56
        '
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 8.082639!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Sched. Eff. From:"
        Me.Label56.Top = 0.5!
        Me.Label56.Width = 0.9792!
        '
        'txtProgramID
        '
        Me.txtProgramID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
