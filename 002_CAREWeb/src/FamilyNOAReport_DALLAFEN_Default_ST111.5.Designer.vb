Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST111))
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1347222!
        Me.txtFamilyID.Left = 5.083333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.875!
        Me.txtFamilyID.Width = 2.583333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1767497!
        Me.txtSpecialist.Left = 5.083333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.042!
        Me.txtSpecialist.Width = 2.583333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1669999!
        Me.txtAgencyPhone.Left = 5.125!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        Me.txtAgencyPhone.Top = 1.375!
        Me.txtAgencyPhone.Width = 2.583333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.171333!
        Me.txtAgencyAddress.Left = 5.083333!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.541667!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.2009999!
        Me.txtAgencyCityStateZip.Left = 5.083!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 1.75!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        '
        'Text236
        '
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.3333334!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 2.083666!
        Me.Text236.Width = 3.625!
        '
        'txtPrimaryParentAddress
        '
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.3333334!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentAddress.Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"
        Me.txtPrimaryParentAddress.Top = 2.333666!
        Me.txtPrimaryParentAddress.Width = 3.625!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 5.025001!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 1.951!
        Me.Line298.Width = 2.75!
        Me.Line298.X1 = 5.025001!
        Me.Line298.X2 = 7.775001!
        Me.Line298.Y1 = 1.951!
        Me.Line298.Y2 = 1.951!
        '
        'Label302
        '
        Me.Label302.Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 3.808!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Case Name:"
        Me.Label302.Top = 0.708!
        Me.Label302.Width = 1.192!
        '
        'Label303
        '
        Me.Label303.Height = 0.177!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 3.808!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Worker Name:"
        Me.Label303.Top = 1.042!
        Me.Label303.Width = 1.192!
        '
        'Label327
        '
        Me.Label327.Height = 0.1666671!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 3.808!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Worker Number:"
        Me.Label327.Top = 1.208333!
        Me.Label327.Width = 1.192!
        '
        'Line328
        '
        Me.Line328.Height = 0.0!
        Me.Line328.Left = 5.047999!
        Me.Line328.LineWeight = 0.0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 1.375!
        Me.Line328.Width = 2.75!
        Me.Line328.X1 = 5.047999!
        Me.Line328.X2 = 7.797999!
        Me.Line328.Y1 = 1.375!
        Me.Line328.Y2 = 1.375!
        '
        'Label300
        '
        Me.Label300.Height = 0.2083333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 5.041999!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
    "n: right; ddo-char-set: 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "COUNTY OF"
        Me.Label300.Top = 0.292!
        Me.Label300.Width = 0.958!
        '
        'Text335
        '
        Me.Text335.DataField = "County"
        Me.Text335.Height = 0.185!
        Me.Text335.HyperLink = "County"
        Me.Text335.Left = 6.084001!
        Me.Text335.Name = "Text335"
        Me.Text335.Style = "color: Black; font-family: Arial; font-weight: bold; text-align: center; ddo-char" &
    "-set: 1"
        Me.Text335.Tag = ""
        Me.Text335.Text = Nothing
        Me.Text335.Top = 0.292!
        Me.Text335.Width = 1.583333!
        '
        'Label4
        '
        Me.Label4.Height = 0.281!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "CHILD CARE SERVICES DENIAL"
        Me.Label4.Top = 0.761!
        Me.Label4.Width = 3.462!
        '
        'Label301
        '
        Me.Label301.Height = 0.235!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.083!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label301.Top = 3.72529E-09!
        Me.Label301.Width = 7.903!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 5.025001!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.542!
        Me.Line15.Width = 2.75!
        Me.Line15.X1 = 5.025001!
        Me.Line15.X2 = 7.775001!
        Me.Line15.Y1 = 1.542!
        Me.Line15.Y2 = 1.542!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 5.041999!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.713!
        Me.Line17.Width = 2.750001!
        Me.Line17.X1 = 5.041999!
        Me.Line17.X2 = 7.792!
        Me.Line17.Y1 = 1.713!
        Me.Line17.Y2 = 1.713!
        '
        'Line53
        '
        Me.Line53.Height = 5.895!
        Me.Line53.Left = 3.962!
        Me.Line53.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line53.LineWeight = 6.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.575!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.962!
        Me.Line53.X2 = 3.962!
        Me.Line53.Y1 = 3.575!
        Me.Line53.Y2 = 9.47!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.015!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 9.49!
        Me.Line44.Width = 7.916666!
        Me.Line44.X1 = 0.015!
        Me.Line44.X2 = 7.931666!
        Me.Line44.Y1 = 9.49!
        Me.Line44.Y2 = 9.49!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.015!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 9.47!
        Me.Line45.Width = 7.917!
        Me.Line45.X1 = 0.015!
        Me.Line45.X2 = 7.932!
        Me.Line45.Y1 = 9.47!
        Me.Line45.Y2 = 9.47!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 1.615!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.416999!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = resources.GetString("Label22.Text")
        Me.Label22.Top = 2.398!
        Me.Label22.Width = 3.328!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.234!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 6.467!
        Me.Line2.Width = 2.526!
        Me.Line2.X1 = 5.234!
        Me.Line2.X2 = 7.76!
        Me.Line2.Y1 = 6.467!
        Me.Line2.Y2 = 6.467!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 4.075!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 6.614!
        Me.Line8.Width = 3.700001!
        Me.Line8.X1 = 4.075!
        Me.Line8.X2 = 7.775001!
        Me.Line8.Y1 = 6.614!
        Me.Line8.Y2 = 6.614!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 4.075!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 6.776!
        Me.Line19.Width = 3.700001!
        Me.Line19.X1 = 4.075!
        Me.Line19.X2 = 7.775001!
        Me.Line19.Y1 = 6.776!
        Me.Line19.Y2 = 6.776!
        '
        'Label1
        '
        Me.Label1.Height = 0.248!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.1849999!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "If you are being sanctioned and intend to cure your sanction, you may be eligible " &
    "for Stage One Child Care."
        Me.Label1.Top = 0.746!
        Me.Label1.Width = 7.489!
        '
        'Label3
        '
        Me.Label3.Height = 0.188!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.132!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align:" &
    " left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Sanctioned Cases:"
        Me.Label3.Top = 0.483!
        Me.Label3.Width = 2.077!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.135!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.991!
        Me.Line1.Width = 7.542001!
        Me.Line1.X1 = 0.135!
        Me.Line1.X2 = 7.677001!
        Me.Line1.Y1 = 2.991!
        Me.Line1.Y2 = 2.991!
        '
        'Label5
        '
        Me.Label5.Height = 0.281!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.209!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-alig" &
    "n: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Notes"
        Me.Label5.Top = 3.045!
        Me.Label5.Width = 1.349!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "NOAText"
        Me.TextBox10.Height = 4.262!
        Me.TextBox10.Left = 0.167!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; white-space: inherit; ddo-char-set: 0; ddo-wrap-mode: inherit"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "NOAText"
        Me.TextBox10.Top = 3.326!
        Me.TextBox10.Width = 7.548!
        '
        'Footer1
        '
        Me.Footer1.CanGrow = False
        Me.Footer1.Height = 0.0!
        Me.Footer1.KeepTogether = True
        Me.Footer1.Name = "Footer1"
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblBack_2, Me.lblback_1, Me.ReportInfoPageCnt, Me.ReportInfoPageNum, Me.lblFront, Me.Label9, Me.lblPageNum, Me.ReportInfo2})
        Me.PageFooter1.Height = 0.3400002!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfoPageCnt
        '
        Me.ReportInfoPageCnt.FormatString = "{PageCount}"
        Me.ReportInfoPageCnt.Height = 0.2!
        Me.ReportInfoPageCnt.Left = 5.236166!
        Me.ReportInfoPageCnt.Name = "ReportInfoPageCnt"
        Me.ReportInfoPageCnt.Style = ""
        Me.ReportInfoPageCnt.Top = 0.0!
        Me.ReportInfoPageCnt.Visible = False
        Me.ReportInfoPageCnt.Width = 1.489!
        '
        'ReportInfoPageNum
        '
        Me.ReportInfoPageNum.FormatString = "{PageNumber}"
        Me.ReportInfoPageNum.Height = 0.2!
        Me.ReportInfoPageNum.Left = 5.209167!
        Me.ReportInfoPageNum.Name = "ReportInfoPageNum"
        Me.ReportInfoPageNum.Style = ""
        Me.ReportInfoPageNum.Top = 0.0!
        Me.ReportInfoPageNum.Visible = False
        Me.ReportInfoPageNum.Width = 1.489!
        '
        'lblFront
        '
        Me.lblFront.Height = 0.1700013!
        Me.lblFront.Left = 0.1071665!
        Me.lblFront.Name = "lblFront"
        Me.lblFront.Style = "font-size: 9.75pt; text-decoration: none; ddo-char-set: 1"
        Me.lblFront.Text = "NA 834 (3/20) Required Form - Substitutes Permitted"
        Me.lblFront.Top = 0.0!
        Me.lblFront.Width = 5.958001!
        '
        'lblBack_2
        '
        Me.lblBack_2.Height = 0.3400002!
        Me.lblBack_2.HyperLink = Nothing
        Me.lblBack_2.Left = 0.1171665!
        Me.lblBack_2.Name = "lblBack_2"
        Me.lblBack_2.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblBack_2.Tag = ""
        Me.lblBack_2.Text = "                         (Replaces NA BACK 8 And EP 5) (Revised 2/19)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required Form - No Substitute Permitted"
        Me.lblBack_2.Top = 0.0!
        Me.lblBack_2.Visible = False
        Me.lblBack_2.Width = 4.113001!
        '
        'lblback_1
        '
        Me.lblback_1.Height = 0.1830006!
        Me.lblback_1.HyperLink = Nothing
        Me.lblback_1.Left = 0.1171665!
        Me.lblback_1.Name = "lblback_1"
        Me.lblback_1.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblback_1.Tag = ""
        Me.lblback_1.Text = "NA BACK 9"
        Me.lblback_1.Top = 0.0!
        Me.lblback_1.Visible = False
        Me.lblback_1.Width = 0.867!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.999001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorati" &
    "on: none"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Page"
        Me.Label9.Top = 0.0!
        Me.Label9.Visible = False
        Me.Label9.Width = 0.4170001!
        '
        'lblPageNum
        '
        Me.lblPageNum.Height = 0.1569998!
        Me.lblPageNum.HyperLink = Nothing
        Me.lblPageNum.Left = 7.416001!
        Me.lblPageNum.Name = "lblPageNum"
        Me.lblPageNum.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorati" &
    "on: none"
        Me.lblPageNum.Tag = ""
        Me.lblPageNum.Text = ""
        Me.lblPageNum.Top = 0.0!
        Me.lblPageNum.Visible = False
        Me.lblPageNum.Width = 0.4170001!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 6.880001!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 1.042!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Label110, Me.Line112, Me.Line115, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line134, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.Label39, Me.Label40, Me.Label73, Me.Label74, Me.Label75, Me.Label42, Me.Line10, Me.Line107, Me.Line111, Me.Line113, Me.Line114, Me.Line11, Me.Line12, Me.Line135, Me.Line133})
        Me.ReportFooter1.Height = 8.956!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Label109
        '
        Me.Label109.Height = 0.1670003!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.3098336!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label109.Tag = ""
        Me.Label109.Text = "Name of Person Whose Benefts Were Denied,Changed or Stopped"
        Me.Label109.Top = 6.258!
        Me.Label109.Width = 3.708333!
        '
        'Label62
        '
        Me.Label62.Height = 0.25!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.1518336!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "TO ASK FOR A HEARING:"
        Me.Label62.Top = 0.0!
        Me.Label62.Width = 3.75!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.3185006!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Fill out this page."
        Me.Label63.Top = 0.291667!
        Me.Label63.Width = 7.036334!
        '
        'Label66
        '
        Me.Label66.Height = 0.3333333!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.3185006!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Make a copy of the front and back of this page for your records.  If you ask, you" &
    "r worker will get you a copy of this page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label66.Top = 0.4583335!
        Me.Label66.Width = 7.498667!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.3185006!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Send or take this page to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label67.Top = 0.7916667!
        Me.Label67.Width = 3.583333!
        '
        'Label68
        '
        Me.Label68.Height = 0.3753335!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.3185006!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call toll free: 1-800-952-5253" & Global.Microsoft.VisualBasic.ChrW(32)
        Me.Label68.Top = 1.541667!
        Me.Label68.Width = 7.036334!
        '
        'Label69
        '
        Me.Label69.Height = 0.365!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.1518336!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "To Get Help: You can ask about your hearing rights or for a legal aid referral at" &
    " the toll-free state phone numbers listed above.  "
        Me.Label69.Top = 2.083333!
        Me.Label69.Width = 7.623333!
        '
        'Label72
        '
        Me.Label72.Height = 0.208!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.1518336!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone w" &
    "ith you."
        Me.Label72.Top = 3.166!
        Me.Label72.Width = 6.786!
        '
        'Label76
        '
        Me.Label76.Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.1518336!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "*"
        Me.Label76.Top = 1.709!
        Me.Label76.Width = 0.1666665!
        '
        'Label78
        '
        Me.Label78.Height = 0.1666667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.1288336!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label78.Tag = ""
        Me.Label78.Text = "HEARING REQUEST"
        Me.Label78.Top = 3.508!
        Me.Label78.Width = 3.697!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.1518336!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "I want a hearing due to an action by the Welfare Department of                                                                                    County"
        Me.Label79.Top = 3.875!
        Me.Label79.Width = 7.341!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.1288335!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = " about my:"
        Me.Label82.Top = 4.083001!
        Me.Label82.Width = 1.061!
        '
        'Line83
        '
        Me.Line83.Height = 0.0!
        Me.Line83.Left = 3.742833!
        Me.Line83.LineWeight = 0.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 3.983!
        Me.Line83.Width = 2.625001!
        Me.Line83.X1 = 3.742833!
        Me.Line83.X2 = 6.367834!
        Me.Line83.Y1 = 3.983!
        Me.Line83.Y2 = 3.983!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.3185006!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Cash Aid"
        Me.Label85.Top = 4.25!
        Me.Label85.Width = 0.5833334!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.151834!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label87.Tag = ""
        Me.Label87.Text = "CalFresh"
        Me.Label87.Top = 4.25!
        Me.Label87.Width = 0.8333333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 2.235167!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Medi-Cal"
        Me.Label89.Top = 4.25!
        Me.Label89.Width = 0.6666666!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 3.211501!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Other (list)"
        Me.Label91.Top = 4.2292!
        Me.Label91.Width = 0.6666666!
        '
        'Line92
        '
        Me.Line92.Height = 0.0001349449!
        Me.Line92.Left = 3.961501!
        Me.Line92.LineWeight = 0.0!
        Me.Line92.Name = "Line92"
        Me.Line92.Tag = ""
        Me.Line92.Top = 4.395866!
        Me.Line92.Width = 3.855665!
        Me.Line92.X1 = 3.961501!
        Me.Line92.X2 = 7.817166!
        Me.Line92.Y1 = 4.395866!
        Me.Line92.Y2 = 4.396001!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.1668336!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = "Here's Why:"
        Me.Label93.Top = 4.617!
        Me.Label93.Width = 0.7916667!
        '
        'Line94
        '
        Me.Line94.Height = 0.000333786!
        Me.Line94.Left = 1.041834!
        Me.Line94.LineWeight = 0.0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 4.783666!
        Me.Line94.Width = 6.775332!
        Me.Line94.X1 = 1.041834!
        Me.Line94.X2 = 7.817166!
        Me.Line94.Y1 = 4.783666!
        Me.Line94.Y2 = 4.784!
        '
        'Line95
        '
        Me.Line95.Height = 0.000333786!
        Me.Line95.Left = 0.1668336!
        Me.Line95.LineWeight = 0.0!
        Me.Line95.Name = "Line95"
        Me.Line95.Tag = ""
        Me.Line95.Top = 4.992!
        Me.Line95.Width = 7.650332!
        Me.Line95.X1 = 0.1668336!
        Me.Line95.X2 = 7.817166!
        Me.Line95.Y1 = 4.992!
        Me.Line95.Y2 = 4.992334!
        '
        'Line96
        '
        Me.Line96.Height = 0.000333786!
        Me.Line96.Left = 0.1668336!
        Me.Line96.LineWeight = 0.0!
        Me.Line96.Name = "Line96"
        Me.Line96.Tag = ""
        Me.Line96.Top = 5.200334!
        Me.Line96.Width = 7.650332!
        Me.Line96.X1 = 0.1668336!
        Me.Line96.X2 = 7.817166!
        Me.Line96.Y1 = 5.200334!
        Me.Line96.Y2 = 5.200668!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.3185006!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "If you need more space, check here and add a page."
        Me.Label102.Top = 5.325166!
        Me.Label102.Width = 3.583333!
        '
        'Label104
        '
        Me.Label104.Height = 0.3333333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.3185006!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "I need the state to provide me with an interpreter at no cost to me.  (A relative " &
    "or friend cannot interpret for you at the hearing.)"
        Me.Label104.Top = 5.575166!
        Me.Label104.Width = 7.456666!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.3185006!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "My language or dialect is:"
        Me.Label105.Top = 5.9085!
        Me.Label105.Width = 1.5!
        '
        'Line106
        '
        Me.Line106.Height = 0.0!
        Me.Line106.Left = 1.868833!
        Me.Line106.LineWeight = 0.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.008!
        Me.Line106.Width = 2.041668!
        Me.Line106.X1 = 1.868833!
        Me.Line106.X2 = 3.910501!
        Me.Line106.Y1 = 6.008!
        Me.Line106.Y2 = 6.008!
        '
        'Label110
        '
        Me.Label110.Height = 0.1670003!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.335833!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label110.Tag = ""
        Me.Label110.Text = "Date of Birth"
        Me.Label110.Top = 6.258!
        Me.Label110.Width = 1.0!
        '
        'Line112
        '
        Me.Line112.Height = 1.0!
        Me.Line112.Left = 5.451833!
        Me.Line112.LineWeight = 0.0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 6.258!
        Me.Line112.Width = 0.0!
        Me.Line112.X1 = 5.451833!
        Me.Line112.X2 = 5.451833!
        Me.Line112.Y1 = 6.258!
        Me.Line112.Y2 = 7.258!
        '
        'Line115
        '
        Me.Line115.Height = 0.0!
        Me.Line115.Left = 0.2681666!
        Me.Line115.LineWeight = 0.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.258!
        Me.Line115.Width = 7.507!
        Me.Line115.X1 = 0.2681666!
        Me.Line115.X2 = 7.775167!
        Me.Line115.Y1 = 7.258!
        Me.Line115.Y2 = 7.258!
        '
        'Line119
        '
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 2.534833!
        Me.Line119.LineWeight = 0.0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 6.508!
        Me.Line119.Width = 0.0!
        Me.Line119.X1 = 2.534833!
        Me.Line119.X2 = 2.534833!
        Me.Line119.Y1 = 6.508!
        Me.Line119.Y2 = 6.758!
        '
        'Label120
        '
        Me.Label120.Height = 0.1670003!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 5.485833!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Phone Number"
        Me.Label120.Top = 6.258!
        Me.Label120.Width = 1.0!
        '
        'Label121
        '
        Me.Label121.Height = 0.1670003!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 0.3188336!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Street Address"
        Me.Label121.Top = 6.508!
        Me.Label121.Width = 1.0!
        '
        'Label122
        '
        Me.Label122.Height = 0.1670003!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 2.575833!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label122.Tag = ""
        Me.Label122.Text = "City"
        Me.Label122.Top = 6.508!
        Me.Label122.Width = 1.0!
        '
        'Label123
        '
        Me.Label123.Height = 0.1670003!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.344834!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label123.Tag = ""
        Me.Label123.Text = "State"
        Me.Label123.Top = 6.508!
        Me.Label123.Width = 0.3333335!
        '
        'Label124
        '
        Me.Label124.Height = 0.1670003!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 5.485833!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Zip Code"
        Me.Label124.Top = 6.508!
        Me.Label124.Width = 0.5080004!
        '
        'Label125
        '
        Me.Label125.Height = 0.1420007!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.3328336!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Signature"
        Me.Label125.Top = 6.758!
        Me.Label125.Width = 1.0!
        '
        'Label126
        '
        Me.Label126.Height = 0.1420007!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.3588336!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Name of Person Completing This Form"
        Me.Label126.Top = 7.008!
        Me.Label126.Width = 2.375!
    End Sub

End Class
