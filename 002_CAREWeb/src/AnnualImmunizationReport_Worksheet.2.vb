Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document
Imports System.Web

Partial Public Class AnnualImmunizationReport_Worksheet
  Inherits SectionReport
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart4()
    CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label76"
    Me.Label76.Style = "color: Black; font-weight: bold; text-align: left"
    CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label76.Text = "UNCONDITIONAL ADMISSION:"
    CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.728!
    CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.115!
    CType(Me.Label77, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2080003!
    Me.Label77.HyperLink = Nothing
    CType(Me.Label77, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.061!
    CType(Me.Label77, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label77"
    Me.Label77.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
    CType(Me.Label77, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label77.Text = "Total number of Children:"
    CType(Me.Label77, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.099!
    CType(Me.Label77, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.907!
    CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label78.HyperLink = Nothing
    CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.061!
    CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label78"
    Me.Label78.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label78.Text = "Report on ages 2-5 years"
    CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.412!
    CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TotalChildren"
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.075!
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalChildren_2"
    Me.lblTotalChildren_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalChildren_2.Text = "Total # of Children"
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.37!
    CType(Me.lblTotalChildren_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2080003!
    Me.Label79.HyperLink = Nothing
    CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2389999!
    CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label79"
    Me.Label79.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
    CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label79.Text = "Requirements Met"
    CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.03!
    CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.907!
    CType(Me.Label80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label80.HyperLink = Nothing
    CType(Me.Label80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.457!
    CType(Me.Label80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label80"
    Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label80.Text = "All Required Vaccines"
    CType(Me.Label80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.301!
    CType(Me.Label80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.053!
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtTotalAllReq_2"
    Me.txtTotalAllReq_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.txtTotalAllReq_2.Text = "All Req Vac"
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.259!
    CType(Me.txtTotalAllReq_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2080003!
    Me.Label81.HyperLink = Nothing
    CType(Me.Label81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2390001!
    CType(Me.Label81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label81"
    Me.Label81.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
    CType(Me.Label81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label81.Text = "Requirements Met, But Missing Doses"
    CType(Me.Label81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.672!
    CType(Me.Label81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.313!
    CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label82.HyperLink = Nothing
    CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.479!
    CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label82"
    Me.Label82.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label82.Text = " Personal Belief Exemption"
    CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.943!
    CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.052!
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalPBE_2"
    Me.lblTotalPBE_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalPBE_2.Text = Nothing
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.901!
    CType(Me.lblTotalPBE_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label83.HyperLink = Nothing
    CType(Me.Label83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.479!
    CType(Me.Label83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label83"
    Me.Label83.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label83.Text = " Permanent Medical Exemption "
    CType(Me.Label83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.194!
    CType(Me.Label83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.053!
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalPME_2"
    Me.lblTotalPME_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalPME_2.Text = Nothing
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.152!
    CType(Me.lblTotalPME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label84.HyperLink = Nothing
    CType(Me.Label84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.479!
    CType(Me.Label84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label84"
    Me.Label84.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label84.Text = " IEP Services"
    CType(Me.Label84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.445!
    CType(Me.Label84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.053!
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalIEP_2"
    Me.lblTotalIEP_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalIEP_2.Text = Nothing
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.403!
    CType(Me.lblTotalIEP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label85.HyperLink = Nothing
    CType(Me.Label85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.795!
    CType(Me.Label85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label85"
    Me.Label85.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label85.Text = "A"
    CType(Me.Label85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.301001!
    CType(Me.Label85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label86.HyperLink = Nothing
    CType(Me.Label86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.795!
    CType(Me.Label86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label86"
    Me.Label86.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label86.Text = "E"
    CType(Me.Label86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.943!
    CType(Me.Label86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label87.HyperLink = Nothing
    CType(Me.Label87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.795!
    CType(Me.Label87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label87"
    Me.Label87.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label87.Text = "C"
    CType(Me.Label87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.194!
    CType(Me.Label87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label88.HyperLink = Nothing
    CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.792!
    CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label88"
    Me.Label88.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-style: italic" &
    "; font-weight: normal; text-align: left; ddo-char-set: 0"
    CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label88.Text = "Pre 2016"
    CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.943!
    CType(Me.Label88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4649998!
    CType(Me.Label89, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label89.HyperLink = Nothing
    CType(Me.Label89, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.795!
    CType(Me.Label89, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label89"
    Me.Label89.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label89, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label89.Text = "F1"
    CType(Me.Label89, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.445001!
    CType(Me.Label89, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label90, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2080003!
    Me.Label90.HyperLink = Nothing
    CType(Me.Label90, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.062!
    CType(Me.Label90, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label90"
    Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
    CType(Me.Label90, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label90.Text = "Missing Doses By Vaccine"
    CType(Me.Label90, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.672!
    CType(Me.Label90, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.817!
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TotalChildren"
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1659997!
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.062!
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalMissingVac"
    Me.lblTotalMissingVac.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalMissingVac.Text = "Total # of Children"
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.944!
    CType(Me.lblTotalMissingVac, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.634!
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalPolio_2"
    Me.lblTotalPolio_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalPolio_2.Text = Nothing
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.361001!
    CType(Me.lblTotalPolio_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.635!
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalDTP_2"
    Me.lblTotalDTP_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalDTP_2.Text = Nothing
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.612!
    CType(Me.lblTotalDTP_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.635!
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalMMR_2"
    Me.lblTotalMMR_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalMMR_2.Text = Nothing
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.863!
    CType(Me.lblTotalMMR_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label92.HyperLink = Nothing
    CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.213!
    CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label92"
    Me.Label92.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label92.Text = "Polio"
    CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.403!
    CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3410001!
    CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label93.HyperLink = Nothing
    CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.213!
    CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label93"
    Me.Label93.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label93.Text = "DTP"
    CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.654!
    CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3410001!
    CType(Me.Label94, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label94.HyperLink = Nothing
    CType(Me.Label94, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.213!
    CType(Me.Label94, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label94"
    Me.Label94.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label94, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label94.Text = "MMR"
    CType(Me.Label94, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.904999!
    CType(Me.Label94, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3410001!
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.188!
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalHepB_2"
    Me.lblTotalHepB_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalHepB_2.Text = Nothing
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.36!
    CType(Me.lblTotalHepB_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.189!
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalVar_2"
    Me.lblTotalVar_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalVar_2.Text = Nothing
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.611!
    CType(Me.lblTotalVar_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.189!
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalHib_2"
    Me.lblTotalHib_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalHib_2.Text = Nothing
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.862!
    CType(Me.lblTotalHib_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900001!
    CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label95.HyperLink = Nothing
    CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.551!
    CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label95"
    Me.Label95.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label95.Text = " Hep B"
    CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.402!
    CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5570002!
    CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label96.HyperLink = Nothing
    CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.551!
    CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label96"
    Me.Label96.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label96.Text = "  Varicella"
    CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.653!
    CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5570002!
    CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label97.HyperLink = Nothing
    CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.551!
    CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label97"
    Me.Label97.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label97.Text = "Hib"
    CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.903999!
    CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5570002!
    CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2190001!
    Me.Label98.HyperLink = Nothing
    CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.071!
    CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label98"
    Me.Label98.Style = "color: Black; font-weight: bold; text-align: left"
    CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label98.Text = "CONDITIONAL ADMISSION, NEED FOLLOW-UP:"
    CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.904!
    CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.262!
    CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label99.HyperLink = Nothing
    CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.467!
    CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label99"
    Me.Label99.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label99.Text = "Conditional Entrant "
    CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.165!
    CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.076!
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalCond_2"
    Me.lblTotalCond_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalCond_2.Text = Nothing
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.123001!
    CType(Me.lblTotalCond_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900002!
    CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label100.HyperLink = Nothing
    CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.4750006!
    CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label100"
    Me.Label100.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label100.Text = " Temporary Medical Exemption"
    CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.572!
    CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.085!
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalTME_2"
    Me.lblTotalTME_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalTME_2.Text = Nothing
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.53!
    CType(Me.lblTotalTME_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900002!
    CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label101.HyperLink = Nothing
    CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.778!
    CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label101"
    Me.Label101.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label101.Text = "B"
    CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.165!
    CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label102.HyperLink = Nothing
    CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.786001!
    CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label102"
    Me.Label102.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label102.Text = "D"
    CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.572!
    CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label103.HyperLink = Nothing
    CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.4750001!
    CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label103"
    Me.Label103.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-style: itali" &
    "c; font-weight: normal; text-align: left; ddo-char-set: 0"
    CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label103.Text = "Not including Temporary Medical Exemptions"
    CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.331!
    CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.168!
    CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2190001!
    Me.Label104.HyperLink = Nothing
    CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06100011!
    CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label104"
    Me.Label104.Style = "color: Black; font-weight: bold; text-align: left"
    CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label104.Text = "REQUIREMENTS NOT MET, MISSING DOSES:"
    CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.889!
    CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.262!
    CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label105.HyperLink = Nothing
    CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.457!
    CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label105"
    Me.Label105.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
    CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label105.Text = "Overdue"
    CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.15!
    CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.667!
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.066!
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalOverDue_2"
    Me.lblTotalOverDue_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalOverDue_2.Text = Nothing
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.108!
    CType(Me.lblTotalOverDue_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900002!
    CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label106.HyperLink = Nothing
    CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.768!
    CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label106"
    Me.Label106.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
    CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label106.Text = "G"
    CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.15!
    CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1769999!
    CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label107.HyperLink = Nothing
    CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.4650002!
    CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label107"
    Me.Label107.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-style: itali" &
    "c; font-weight: normal; text-align: left; ddo-char-set: 0"
    CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label107.Text = "Previously Known as Enrolled But Not Attending"
    CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.316!
    CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.655!
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.052!
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lblTotalAtoG"
    Me.lblTotalAtoG.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.lblTotalAtoG.Text = Nothing
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.566001!
    CType(Me.lblTotalAtoG, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6900002!
    CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
    Me.Label108.HyperLink = Nothing
    CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.457!
    CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label108"
    Me.Label108.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: right; ddo-char-set: 0"
    CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label108.Text = "TOTAL"
    CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.608001!
    CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5150001!
    CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1871668!
    Me.Label109.HyperLink = Nothing
    CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.915!
    CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label109"
    Me.Label109.Style = "color: Black; font-size: 9.75pt; font-style: italic; font-weight: normal; text-a" &
    "lign: left; ddo-char-set: 0"
    CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label109.Text = "ages 2-5 years"
    CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.775001!
    CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.057!
    Me.MasterReport = False


  End Sub
End Class
