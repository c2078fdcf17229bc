Partial Public Class FamilyReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.CanGrow = false
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_ProgramID"
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.1069!
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProgramID"
        Me.txtProgramID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.txtProgramID.Text = Nothing
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.292!
        CType(Me.txtProgramID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.Label62,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label62.HyperLink = Nothing
        CType(Me.Label62,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.082639!
        CType(Me.Label62,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label62"
        Me.Label62.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left"
        CType(Me.Label62,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label62.Text = "Program ID:"
        CType(Me.Label62,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2916667!
        CType(Me.Label62,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9792!
        CType(Me.Label88,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label88.HyperLink = Nothing
        CType(Me.Label88,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.416667!
        CType(Me.Label88,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label88"
        Me.Label88.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label88,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label88.Text = "to:"
        CType(Me.Label88,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.125!
        CType(Me.Label88,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2291667!
        CType(Me.Label89,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        CType(Me.Label89,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.416667!
        CType(Me.Label89,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label89"
        Me.Label89.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label89,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label89.Text = "to:"
        CType(Me.Label89,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.333333!
        CType(Me.Label89,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2291667!
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRankTo.CanGrow = false
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_RankTo"
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.677083!
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRankTo"
        Me.txtRankTo.OutputFormat = "#,##0"
        Me.txtRankTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=RankTo"
        Me.txtRankTo.Text = Nothing
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.125!
        CType(Me.txtRankTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSizeTo.CanGrow = false
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_SizeTo"
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.677083!
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtSizeTo"
        Me.txtSizeTo.OutputFormat = "#,##0"
        Me.txtSizeTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=SizeTo"
        Me.txtSizeTo.Text = Nothing
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.333333!
        CType(Me.txtSizeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTANF.CanGrow = false
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_TANF"
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.09375!
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtTANF"
        Me.txtTANF.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.txtTANF.Text = Nothing
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2916667!
        CType(Me.txtTANF,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label86,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label86.HyperLink = Nothing
        CType(Me.Label86,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label86,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label86"
        Me.Label86.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label86,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label86.Text = "TANF:"
        CType(Me.Label86,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2916667!
        CType(Me.Label86,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label12,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        CType(Me.Label12,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label12,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label12"
        Me.Label12.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label12,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label12.Text = "Term Date:"
        CType(Me.Label12,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.Label12,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label45,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        CType(Me.Label45,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.146!
        CType(Me.Label45,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label45"
        Me.Label45.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label45,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label45.Text = "Term Date:"
        CType(Me.Label45,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.808!
        CType(Me.Label45,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9159722!
        CType(Me.Label73,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        CType(Me.Label73,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label73,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label73"
        Me.Label73.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label73,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label73.Text = "Division:"
        CType(Me.Label73,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2916667!
        CType(Me.Label73,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicityID.CanGrow = false
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FamilyEthnicity"
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.09375!
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtEthnicityID"
        Me.txtEthnicityID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=EthnicityID;DataType=19"
        Me.txtEthnicityID.Text = Nothing
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7083333!
        CType(Me.txtEthnicityID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Ethnicity_Label,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Ethnicity_Label.HyperLink = Nothing
        CType(Me.Ethnicity_Label,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Ethnicity_Label,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Ethnicity_Label"
        Me.Ethnicity_Label.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Ethnicity_Label,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Ethnicity_Label.Text = "Ethnicity:"
        CType(Me.Ethnicity_Label,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7083333!
        CType(Me.Ethnicity_Label,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNativeLanguageID.CanGrow = false
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FamilyNativeLanguage"
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.09375!
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtNativeLanguageID"
        Me.txtNativeLanguageID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtNativeLanguageID.Text = Nothing
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9166667!
        CType(Me.txtNativeLanguageID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Label2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        CType(Me.Label2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label2"
        Me.Label2.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label2.Text = "Show:"
        CType(Me.Label2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.333!
        CType(Me.Label2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label6,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1659998!
        Me.Label6.HyperLink = Nothing
        CType(Me.Label6,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label6,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label6"
        Me.Label6.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label6,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label6.Text = "Fee Eff. Date:"
        CType(Me.Label6,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.98!
        CType(Me.Label6,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label9,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        CType(Me.Label9,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label9,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label9"
        Me.Label9.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label9,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label9.Text = "Ineligibility Date:"
        CType(Me.Label9,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208!
        CType(Me.Label9,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label10"
        Me.Label10.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label10.Text = "Cash Aid Term:"
        CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.437167!
        CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label11"
        Me.Label11.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label11.Text = "Zip Code:"
        CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.666334!
        CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label5,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        CType(Me.Label5,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label5,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label5"
        Me.Label5.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label5,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label5.Text = "Status:"
        CType(Me.Label5,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.8955!
        CType(Me.Label5,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label14"
        Me.Label14.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fon"& _ 
            "t-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label14.Text = "Status Date:"
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.124667!
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9583333!
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCurrentFeeEffectiveDateFrom.CanGrow = false
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FeeEffectiveDateFrom"
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.082639!
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtCurrentFeeEffectiveDateFrom"
        Me.txtCurrentFeeEffectiveDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtCurrentFeeEffectiveDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtCurrentFeeEffectiveDateFrom.Text = Nothing
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.979167!
        CType(Me.txtCurrentFeeEffectiveDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCurrentFeeEffectiveDateTo.CanGrow = false
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FeeEffectiveDateTo"
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.166667!
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtCurrentFeeEffectiveDateTo"
        Me.txtCurrentFeeEffectiveDateTo.OutputFormat = "M/d/yyyy"
        Me.txtCurrentFeeEffectiveDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalTo;DataType=5"
        Me.txtCurrentFeeEffectiveDateTo.Text = Nothing
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.979167!
        CType(Me.txtCurrentFeeEffectiveDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIneligibilityDateFrom.CanGrow = false
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_IneligibilityDateFrom"
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.082639!
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtIneligibilityDateFrom"
        Me.txtIneligibilityDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtIneligibilityDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtIneligibilityDateFrom.Text = Nothing
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtIneligibilityDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtIneligibilityDateTo.CanGrow = false
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_IneligibilityDateTo"
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.166667!
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtIneligibilityDateTo"
        Me.txtIneligibilityDateTo.OutputFormat = "M/d/yyyy"
        Me.txtIneligibilityDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalTo;DataType=5"
        Me.txtIneligibilityDateTo.Text = Nothing
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208333!
        CType(Me.txtIneligibilityDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCashAidTermDateFrom.CanGrow = false
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_CashAidTermDateFrom"
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.082639!
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtCashAidTermDateFrom"
        Me.txtCashAidTermDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtCashAidTermDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtCashAidTermDateFrom.Text = Nothing
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.4375!
        CType(Me.txtCashAidTermDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCashAidTermDateTo.CanGrow = false
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_CashAidTermDateTo"
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.166667!
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtCashAidTermDateTo"
        Me.txtCashAidTermDateTo.OutputFormat = "M/d/yyyy"
        Me.txtCashAidTermDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalTo;DataType=5"
        Me.txtCashAidTermDateTo.Text = Nothing
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.4375!
        CType(Me.txtCashAidTermDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtZipCodeFrom.CanGrow = false
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_ZipCodeFrom"
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.082639!
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtZipCodeFrom"
        Me.txtZipCodeFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtZipCodeFrom.Text = Nothing
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.666667!
        CType(Me.txtZipCodeFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtZipCodeTo.CanGrow = false
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_ZipCodeTo"
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.166667!
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtZipCodeTo"
        Me.txtZipCodeTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalTo;DataType=5"
        Me.txtZipCodeTo.Text = Nothing
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.666667!
        CType(Me.txtZipCodeTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStatus.CanGrow = false
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FamilyStatus"
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.082639!
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyStatus"
        Me.txtFamilyStatus.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtFamilyStatus.Text = Nothing
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.895834!
        CType(Me.txtFamilyStatus,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.917361!
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStatusDateFrom.CanGrow = false
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FamilyStatusFrom"
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.083!
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyStatusDateFrom"
        Me.txtFamilyStatusDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtFamilyStatusDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtFamilyStatusDateFrom.Text = Nothing
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.125!
        CType(Me.txtFamilyStatusDateFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStatusDateTo.CanGrow = false
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FamilyStatusTo"
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.166667!
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyStatusDateTo"
        Me.txtFamilyStatusDateTo.OutputFormat = "M/d/yyyy"
        Me.txtFamilyStatusDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalTo;DataType=5"
        Me.txtFamilyStatusDateTo.Text = Nothing
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.125!
        CType(Me.txtFamilyStatusDateTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333333!
        CType(Me.Label15,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        CType(Me.Label15,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.937!
        CType(Me.Label15,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label15,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label15.Text = "to:"
        CType(Me.Label15,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.9795!
        CType(Me.Label15,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2093332!
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.937!
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label16.Text = "to:"
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.208666!
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2093332!
        CType(Me.Label17,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.937!
        CType(Me.Label17,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label17,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label17.Text = "to:"
        CType(Me.Label17,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.437833!
        CType(Me.Label17,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2093332!
        CType(Me.Label18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        CType(Me.Label18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.937!
        CType(Me.Label18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label18.Text = "to:"
        CType(Me.Label18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.667!
        CType(Me.Label18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2093332!
        CType(Me.Label21,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.937!
        CType(Me.Label21,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label21,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label21.Text = "to:"
        CType(Me.Label21,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.125333!
        CType(Me.Label21,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2093332!
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyTermShow.CanGrow = false
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_FamilyTermShow"
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.083!
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyTermShow"
        Me.txtFamilyTermShow.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=CertStopFrom;DataType=8"
        Me.txtFamilyTermShow.Text = Nothing
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.334!
        CType(Me.txtFamilyTermShow,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.917!
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.042!
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label23"
        Me.Label23.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label23.Text = "Specialist ID:"
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label26,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        CType(Me.Label26,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.042!
        CType(Me.Label26,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label26"
        Me.Label26.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label26,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label26.Text = "Native Language:"
        CType(Me.Label26,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9170001!
        CType(Me.Label26,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label27,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label27,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label27"
        Me.Label27.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label27,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label27.Text = "Percentile:"
        CType(Me.Label27,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.Label27,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label28,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        CType(Me.Label28,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label28,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label28"
        Me.Label28.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label28,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label28.Text = "Spanish:"
        CType(Me.Label28,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.791666!
        CType(Me.Label28,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label29,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        CType(Me.Label29,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label29,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label29"
        Me.Label29.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label29,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label29.Text = "Single Parent:"
        CType(Me.Label29,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.020833!
        CType(Me.Label29,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label30,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        CType(Me.Label30,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label30,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label30"
        Me.Label30.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label30,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label30.Text = "Eligibility:"
        CType(Me.Label30,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.25!
        CType(Me.Label30,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label31,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        CType(Me.Label31,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label31,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label31"
        Me.Label31.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label31,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label31.Text = "Need Status:"
        CType(Me.Label31,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.479167!
        CType(Me.Label31,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label33,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        CType(Me.Label33,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label33,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label33"
        Me.Label33.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label33,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label33.Text = "Need Status From:"
        CType(Me.Label33,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.708333!
        CType(Me.Label33,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.Label36,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        CType(Me.Label36,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.041667!
        CType(Me.Label36,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label36"
        Me.Label36.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.Label36,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label36.Text = "Need Status To:"
        CType(Me.Label36,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.9375!
        CType(Me.Label36,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.010417!
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPercentileFrom.CanGrow = false
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_PercentileFrom"
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.09375!
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPercentileFrom"
        Me.txtPercentileFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=SizeFrom"
        Me.txtPercentileFrom.Text = Nothing
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.txtPercentileFrom,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.Label38,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.416667!
        CType(Me.Label38,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al"& _ 
            "ign: center"
        CType(Me.Label38,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label38.Text = "to:"
        CType(Me.Label38,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.Label38,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2291667!
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPercentileTo.CanGrow = false
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_PercentileTo"
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.677083!
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPercentileTo"
        Me.txtPercentileTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=SizeTo"
        Me.txtPercentileTo.Text = Nothing
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.txtPercentileTo,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.CanGrow = false
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_SpecialistID"
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.094!
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtSpecialistID"
        Me.txtSpecialistID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.txtSpecialistID.Text = Nothing
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.txtSpecialistID,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpanish.CanGrow = false
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Cri_Spanish"
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.09375!
        CType(Me.txtSpanish,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtSpanish"
        Me.txtSpanish.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo"& _ 
            "nt-weight: normal; text-align: left"
    End Sub

End Class
