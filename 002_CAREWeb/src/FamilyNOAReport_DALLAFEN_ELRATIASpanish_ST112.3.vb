Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112))
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 5.416667!
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.791667!
        Me.Line15.Width = 2.614583!
        Me.Line15.X1 = 5.416667!
        Me.Line15.X2 = 8.03125!
        Me.Line15.Y1 = 1.791667!
        Me.Line15.Y2 = 1.791667!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.041667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Dirección:"
        Me.Label16.Top = 1.853917!
        Me.Label16.Width = 1.333333!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 5.416667!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 2.0!
        Me.Line17.Width = 2.614583!
        Me.Line17.X1 = 5.416667!
        Me.Line17.X2 = 8.03125!
        Me.Line17.Y1 = 2.0!
        Me.Line17.Y2 = 2.0!
        '
        'Label21
        '
        Me.Label21.Height = 0.5208333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.041667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "¿Tiene Preguntas? Llame al representante de la Agencia que se mencion arriba. Usted también puede llamar si piensa que esta notificación está equivocada o contiene algo equivocado."
        Me.Label21.Top = 2.270584!
        Me.Label21.Width = 3.958333!
        '
        'Label22
        '
        Me.Label22.Height = 0.5!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.041667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Audencia con el Estado: Si usted piensa que esta notificación está equivocada o no es justa, Usted puede pedir una audencia. El reverso de esta página le dirá cómo."
        Me.Label22.Top = 2.822667!
        Me.Label22.Width = 3.958333!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(DESTINARIO)"
        Me.Label25.Top = 2.18725!
        Me.Label25.Width = 1.166667!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 5.458!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.354!
        Me.txtNOADate.Width = 2.53125!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666667!
        Me.txtPrimaryParentName.Left = 5.458!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.5623333!
        Me.txtPrimaryParentName.Width = 2.53125!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.458!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.7706667!
        Me.txtFamilyID.Width = 2.53125!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 5.458!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.9790004!
        Me.txtSpecialist.Width = 2.53125!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 5.458!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 1.417!
        Me.txtAgency.Width = 2.53125!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 5.458333!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.645584!
        Me.txtAgencyPhone.Width = 2.53125!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 5.437!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.812!
        Me.txtAgencyAddress.Width = 2.53125!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1666667!
        Me.txtAgencyCityStateZip.Left = 5.437!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 2.021!
        Me.txtAgencyCityStateZip.Width = 2.53125!
        '
        'Line298
        '
        Me.Line298.Height = 0!
        Me.Line298.Left = 5.416667!
        Me.Line298.LineWeight = 0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 2.208333!
        Me.Line298.Width = 2.614583!
        Me.Line298.X1 = 5.416667!
        Me.Line298.X2 = 8.03125!
        Me.Line298.Y1 = 2.208333!
        Me.Line298.Y2 = 2.208333!
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "NOTIFICACION DE ACCIÓN"
        Me.Label0.Top = 0!
        Me.Label0.Width = 4.083333!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.666667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CALWORKS Cuidado Infantil - STAGE 1"
        Me.Label1.Top = 0.103917!
        Me.Label1.Width = 3.322917!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.04166667!
        Me.Line265.LineWeight = 0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.541667!
        Me.Line265.Width = 0!
        Me.Line265.X1 = 0.04166667!
        Me.Line265.X2 = 0.04166667!
        Me.Line265.Y1 = 2.541667!
        Me.Line265.Y2 = 2.75!
        '
        'Line266
        '
        Me.Line266.Height = 0!
        Me.Line266.Left = 0.04166667!
        Me.Line266.LineWeight = 0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.541667!
        Me.Line266.Width = 0.2916666!
        Me.Line266.X1 = 0.04166667!
        Me.Line266.X2 = 0.3333333!
        Me.Line266.Y1 = 2.541667!
        Me.Line266.Y2 = 2.541667!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.04166667!
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 3.0!
        Me.Line267.Width = 0!
        Me.Line267.X1 = 0.04166667!
        Me.Line267.X2 = 0.04166667!
        Me.Line267.Y1 = 3.0!
        Me.Line267.Y2 = 3.208333!
        '
        'Line268
        '
        Me.Line268.Height = 0!
        Me.Line268.Left = 0.04166667!
        Me.Line268.LineWeight = 0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 3.208333!
        Me.Line268.Width = 0.2916666!
        Me.Line268.X1 = 0.04166667!
        Me.Line268.X2 = 0.3333333!
        Me.Line268.Y1 = 3.208333!
        Me.Line268.Y2 = 3.208333!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.041667!
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.0!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.041667!
        Me.Line269.X2 = 3.041667!
        Me.Line269.Y1 = 3.0!
        Me.Line269.Y2 = 3.208333!
        '
        'Line270
        '
        Me.Line270.Height = 0!
        Me.Line270.Left = 2.75!
        Me.Line270.LineWeight = 0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.208333!
        Me.Line270.Width = 0.291667!
        Me.Line270.X1 = 2.75!
        Me.Line270.X2 = 3.041667!
        Me.Line270.Y1 = 3.208333!
        Me.Line270.Y2 = 3.208333!
        '
        'Line271
        '
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.041667!
        Me.Line271.LineWeight = 0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.541667!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.041667!
        Me.Line271.X2 = 3.041667!
        Me.Line271.Y1 = 2.541667!
        Me.Line271.Y2 = 2.75!
        '
        'Line272
        '
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.75!
        Me.Line272.LineWeight = 0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.541667!
        Me.Line272.Width = 0.291667!
        Me.Line272.X1 = 2.75!
        Me.Line272.X2 = 3.041667!
        Me.Line272.Y1 = 2.541667!
        Me.Line272.Y2 = 2.541667!
        '
        'Text281
        '
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.1666667!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.583333!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1666667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.791667!
        Me.Text282.Width = 2.833333!
        '
        'Text283
        '
        Me.Text283.DataField = "CityStateZipCode"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.1666667!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 3.0!
        Me.Text283.Width = 2.833333!
        '
        'Line44
        '
        Me.Line44.Height = 0!
        Me.Line44.Left = 0!
        Me.Line44.LineWeight = 0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 10.199!
        Me.Line44.Width = 8.0!
        Me.Line44.X1 = 0!
        Me.Line44.X2 = 8.0!
        Me.Line44.Y1 = 10.199!
        Me.Line44.Y2 = 10.199!
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 10.24067!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0!
        Me.Line45.X2 = 8.0!
        Me.Line45.Y1 = 10.24067!
        Me.Line45.Y2 = 10.24067!
        '
        'Comments
        '
        Me.Comments.DataField = "Comments"
        Me.Comments.Height = 1.949666!
        Me.Comments.Left = 4.041667!
        Me.Comments.Name = "Comments"
        Me.Comments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Comments.Tag = ""
        Me.Comments.Text = "Comments"
        Me.Comments.Top = 6.989334!
        Me.Comments.Width = 3.958333!
        '
        'CheckBox37
        '
        Me.CheckBox37.DataField = "LicensedFamilyChildCare2"
        Me.CheckBox37.Height = 0.125!
        Me.CheckBox37.Left = 5.906!
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Style = ""
        Me.CheckBox37.Text = ""
        Me.CheckBox37.Top = 6.573!
        Me.CheckBox37.Width = 0.125!
        '
        'CheckBox32
        '
        Me.CheckBox32.DataField = "LicenseExempt1"
        Me.CheckBox32.Height = 0.125!
        Me.CheckBox32.Left = 5.047!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = ""
        Me.CheckBox32.Text = ""
        Me.CheckBox32.Top = 4.937!
        Me.CheckBox32.Width = 0.125!
        '
        'CheckBox35
        '
        Me.CheckBox35.DataField = "LicensedCenter2"
        Me.CheckBox35.Height = 0.125!
        Me.CheckBox35.Left = 5.062!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = ""
        Me.CheckBox35.Text = ""
        Me.CheckBox35.Top = 6.573!
        Me.CheckBox35.Width = 0.125!
        '
        'CheckBox24
        '
        Me.CheckBox24.DataField = "Hours2"
        Me.CheckBox24.Height = 0.125!
        Me.CheckBox24.Left = 5.479!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = ""
        Me.CheckBox24.Top = 5.604!
        Me.CheckBox24.Width = 0.125!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "Days1"
        Me.CheckBox21.Height = 0.125!
        Me.CheckBox21.Left = 6.044!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = ""
        Me.CheckBox21.Top = 3.812!
        Me.CheckBox21.Width = 0.125!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "LicensedFamilyChildCare1"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 5.906!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = ""
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 4.781!
        Me.CheckBox34.Width = 0.125!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "Weeks2"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 6.521!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = ""
        Me.CheckBox26.Top = 5.594!
        Me.CheckBox26.Width = 0.125!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "Months2"
        Me.CheckBox27.Height = 0.125!
        Me.CheckBox27.Left = 7.205!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = ""
        Me.CheckBox27.Top = 5.594!
        Me.CheckBox27.Width = 0.125!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "Days2"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 6.031!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = ""
        Me.CheckBox25.Top = 5.604!
        Me.CheckBox25.Width = 0.125!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "LicenseExempt2"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 5.062!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 6.7605!
        Me.CheckBox36.Width = 0.125!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "LicensedCenter1"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 5.047!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = ""
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 4.781!
        Me.CheckBox33.Width = 0.125!
        '
        'CheckBox23
        '
        Me.CheckBox23.DataField = "Months1"
        Me.CheckBox23.Height = 0.125!
        Me.CheckBox23.Left = 7.192!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = ""
        Me.CheckBox23.Top = 3.812!
        Me.CheckBox23.Width = 0.125!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "Weeks1"
        Me.CheckBox22.Height = 0.125!
        Me.CheckBox22.Left = 6.521!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = ""
        Me.CheckBox22.Top = 3.812!
        Me.CheckBox22.Width = 0.125!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "Hours1"
        Me.CheckBox20.Height = 0.125!
        Me.CheckBox20.Left = 5.479!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 3.812!
        Me.CheckBox20.Width = 0.125!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "LessThan30Days"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 6.541!
        Me.CheckBox12.Width = 0.1806!
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3})
        Me.PageFooter1.Height = 0.2291702!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.083!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "ST1-12"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.333459!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label24, Me.Label26, Me.Label28, Me.Label44, Me.Label47, Me.Label53, Me.Label56, Me.Shape1, Me.Label57, Me.Label58, Me.Label77, Me.Label81, Me.Label83, Me.Label84, Me.Label86, Me.Label88, Me.Label90, Me.Label92, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label103, Me.Label106, Me.Label107, Me.Label108, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label129, Me.Label130, Me.Label133, Me.Label134, Me.Label135, Me.Label136, Me.Label142, Me.Label143, Me.Label144, Me.Label145, Me.Label146, Me.Label147, Me.Label148, Me.Label149, Me.Line1, Me.Label150, Me.Label151, Me.Label152, Me.Label153, Me.Line2, Me.Label154, Me.Line4, Me.Line6, Me.Line8, Me.Line10, Me.Line12, Me.Label155, Me.Label156, Me.Label157, Me.Line14, Me.Line16, Me.Label158, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Label169, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Label170, Me.Label171, Me.Label172, Me.Label173, Me.Label174, Me.Line31, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label175, Me.Label176, Me.Label177, Me.Label178, Me.CheckBox11, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox28, Me.CheckBox29})
        Me.ReportFooter1.Height = 10.16667!
        Me.ReportFooter1.Name = "ReportFooter1"
        Me.ReportFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label24
        '
        Me.Label24.Height = 0.9166667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.046875!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.Top = 9.083333!
        Me.Label24.Width = 4.125!
        '
        'Label26
        '
        Me.Label26.Height = 0.75!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.046875!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.Top = 8.083333!
        Me.Label26.Width = 3.916667!
        '
        'Label28
        '
        Me.Label28.Height = 0.5!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.046875!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = resources.GetString("Label28.Text")
        Me.Label28.Top = 7.583333!
        Me.Label28.Width = 4.166667!
        '
        'Label44
        '
        Me.Label44.Height = 0.125!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.338542!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "NOMBRE DE LA PERSONA A  A QUIEN LE NEGARON, CAMBIARON O PARRON LOS BENEFICIOS"
        Me.Label44.Top = 6.875!
        Me.Label44.Width = 3.708333!
        '
        'Label47
        '
        Me.Label47.Height = 0.25!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.046875!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "                                       La oficina de bienestar le dará información cuando usted la pida."
        Me.Label47.Top = 8.833333!
        Me.Label47.Width = 3.916667!
        '
        'Label53
        '
        Me.Label53.Height = 0.75!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.08854166!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = resources.GetString("Label53.Text")
        Me.Label53.Top = 0.2916667!
        Me.Label53.Width = 4.083333!
        '
        'Label56
        '
        Me.Label56.Height = 0.25!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.08854166!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "SU DERECHO A UNA AUDIENCIA"
        Me.Label56.Top = 0.04166668!
        Me.Label56.Width = 4.083333!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 1.083333!
        Me.Shape1.Left = 0.046875!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 4.166667!
        '
        'Label57
        '
        Me.Label57.Height = 0.4583333!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.046875!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = resources.GetString("Label57.Text")
        Me.Label57.Top = 1.208333!
        Me.Label57.Width = 4.166667!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.2135417!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Su asistencia monetaria/Medi-Cal no cambiará mientras espera a que se lleve a cabo la audiencia."
        Me.Label58.Top = 1.666667!
        Me.Label58.Width = 3.5!
        '
        'Label77
        '
        Me.Label77.Height = 0.2916667!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.2135417!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Es posible que sus servicios de cuidado de niños no cambien mientras espera a que se lleve a cabo la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.Top = 1.958333!
        Me.Label77.Width = 3.5!
        '
        'Label81
        '
        Me.Label81.Height = 0.4583333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.2135417!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Sus estampillas para comida no cambiarán mientras espera a que se lleve a cabo la audiencia o hasta el final de su período de certificación, lo que ocurra antes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label81.Top = 2.25!
        Me.Label81.Width = 3.5!
        '
        'Label83
        '
        Me.Label83.Height = 0.2916667!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.046875!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label83.Tag = ""
        Me.Label83.Text = "*"
        Me.Label83.Top = 1.666667!
        Me.Label83.Width = 0.1666667!
        '
        'Label84
        '
        Me.Label84.Height = 0.2916667!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.046875!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label84.Tag = ""
        Me.Label84.Text = "*"
        Me.Label84.Top = 1.958333!
        Me.Label84.Width = 0.1666667!
        '
        'Label86
        '
        Me.Label86.Height = 0.4583333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.046875!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label86.Tag = ""
        Me.Label86.Text = "*"
        Me.Label86.Top = 2.25!
        Me.Label86.Width = 0.1666667!
        '
        'Label88
        '
        Me.Label88.Height = 0.75!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.046875!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label88.Tag = ""
        Me.Label88.Text = resources.GetString("Label88.Text")
        Me.Label88.Top = 2.833333!
        Me.Label88.Width = 4.0!
        '
        'Label90
        '
        Me.Label90.Height = 0.1666667!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.2552083!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Asist. monetaria"
        Me.Label90.Top = 3.625!
        Me.Label90.Width = 1.0!
        '
        'Label92
        '
        Me.Label92.Height = 0.1666667!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 1.505208!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label92.Tag = ""
        Me.Label92.Text = "Estamp. para comida"
        Me.Label92.Top = 3.625!
        Me.Label92.Width = 1.291667!
        '
        'Label94
        '
        Me.Label94.Height = 0.1666667!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 3.088875!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label94.Tag = ""
        Me.Label94.Text = "Cuidado de niños"
        Me.Label94.Top = 3.63!
        Me.Label94.Width = 1.083333!
        '
        'Label95
        '
        Me.Label95.Height = 0.1666667!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 0.046875!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label95.Tag = ""
        Me.Label95.Text = "Mientras que espera la decisión de una audiencia relacionada a:"
        Me.Label95.Top = 3.916667!
        Me.Label95.Width = 4.166667!
        '
        'Label96
        '
        Me.Label96.Height = 0.1666667!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.046875!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label96.Tag = ""
        Me.Label96.Text = "Programa para la Transición de la Asistencia Pública al Trabajo"
        Me.Label96.Top = 4.083333!
        Me.Label96.Width = 4.166667!
        '
        'Label97
        '
        Me.Label97.Height = 0.1666667!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.046875!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label97.Tag = ""
        Me.Label97.Text = "No tiene que participar en las actividades."
        Me.Label97.Top = 4.458333!
        Me.Label97.Width = 4.0!
        '
        'Label98
        '
        Me.Label98.Height = 0.2916667!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.2135417!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label98.Tag = ""
        Me.Label98.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actvidad en que el condado le pidió que participara." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label98.Top = 5.5!
        Me.Label98.Width = 3.791667!
        '
        'Label99
        '
        Me.Label99.Height = 0.4583333!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.2135417!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label99.Tag = ""
        Me.Label99.Text = resources.GetString("Label99.Text")
        Me.Label99.Top = 5.791667!
        Me.Label99.Width = 3.791667!
        '
        'Label100
        '
        Me.Label100.Height = 0.2916667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.046875!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label100.Tag = ""
        Me.Label100.Text = "*"
        Me.Label100.Top = 5.5!
        Me.Label100.Width = 0.1666667!
        '
        'Label101
        '
        Me.Label101.Height = 0.4583333!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.046875!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label101.Tag = ""
        Me.Label101.Text = "*"
        Me.Label101.Top = 5.791667!
        Me.Label101.Width = 0.1666667!
        '
        'Label103
        '
        Me.Label103.Height = 0.3333333!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.046875!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label103.Tag = ""
        Me.Label103.Text = "Cal-Learn (un programa de California para la educación de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "padres adolescentes que reciben asistencia monetaria):"
        Me.Label103.Top = 6.333333!
        Me.Label103.Width = 4.166667!
        '
        'Label106
        '
        Me.Label106.Height = 0.2916667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.2135417!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label106.Tag = ""
        Me.Label106.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos asistir."
        Me.Label106.Top = 6.666667!
        Me.Label106.Width = 3.583333!
        '
        'Label107
        '
        Me.Label107.Height = 0.2916667!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.2135417!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "Solamente pagaremos los servicios de apoyo de Cal-Learn si se trata de una actividad aprobada."
    End Sub

End Class
