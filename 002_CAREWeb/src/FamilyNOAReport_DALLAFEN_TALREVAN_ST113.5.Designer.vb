Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST113))
        Me.Label13.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label13.Top = 10.04167!
        Me.Label13.Width = 4.25!
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 1.1667!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 3.05!
        Me.CheckBox1.Width = 0.1806!
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 2.0!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 3.05!
        Me.CheckBox2.Width = 0.1806!
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 3.0833!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 3.05!
        Me.CheckBox3.Width = 0.1806!
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 4.250001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 4.3125!
        Me.CheckBox4.Width = 0.1806!
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 5.083301!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 4.3125!
        Me.CheckBox5.Width = 0.1806!
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 6.1667!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 4.3125!
        Me.CheckBox6.Width = 0.1806!
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.250001!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 6.0625!
        Me.CheckBox7.Width = 0.1806!
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.250001!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 6.3125!
        Me.CheckBox8.Width = 0.1806!
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.250001!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 8.4375!
        Me.CheckBox9.Width = 0.1806!
        '
        'Header2
        '
        Me.Header2.Height = 0.0!
        Me.Header2.Name = "Header2"
        Me.Header2.Visible = False
        '
        'Footer2
        '
        Me.Footer2.CanGrow = False
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox1, Me.Line1, Me.Line2})
        Me.Footer2.Height = 0.2917!
        Me.Footer2.KeepTogether = True
        Me.Footer2.Name = "Footer2"
        '
        'Label15
        '
        Me.Label15.Height = 0.2083!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.2917!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "ST1-13"
        Me.Label15.Top = 0.0833!
        Me.Label15.Width = 0.6667!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 5.333001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "2/11/1999"
        Me.TextBox1.Top = 0.0833!
        Me.TextBox1.Width = 2.125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.028!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.055!
        Me.Line1.Width = 7.872!
        Me.Line1.X1 = 0.028!
        Me.Line1.X2 = 7.9!
        Me.Line1.Y1 = 0.055!
        Me.Line1.Y2 = 0.055!
        '
        'Line2
        '
        Me.Line2.Height = 0.015!
        Me.Line2.Left = 0.028!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 7.872!
        Me.Line2.X1 = 0.028!
        Me.Line2.X2 = 7.9!
        Me.Line2.Y1 = 0.015!
        Me.Line2.Y2 = 0.0!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.txtAgencyCityStateZip, Me.txtAgencyAddress, Me.txtAgencyExtension, Me.txtAgencyPhone, Me.txtAgency, Me.txtSpecialist, Me.txtCaseNumber, Me.txtPrimaryParentName, Me.txtNOADate, Me.Label299, Me.Label2, Me.Line3, Me.Label4, Me.Line5, Me.Label6, Me.Line7, Me.Label8, Me.Line9, Me.Label10, Me.Line11, Me.Label12, Me.Line13, Me.Label14, Me.Line15, Me.Label16, Me.Line17, Me.Label21, Me.Label22, Me.Label43, Me.Label51, Me.Line53, Me.txtEffectiveDate, Me.Label244, Me.Label275, Me.Label279, Me.Label281, Me.Label283, Me.Label287, Me.Label291, Me.Label293, Me.Label294, Me.Label296, Me.Label297, Me.Line278, Me.Line298, Me.txtNoInformationDescription, Me.txtCounty, Me.txtOverAgeLimitChildName, Me.txtOverAgeLimitChildAge, Me.txtForwardedDate, Me.txtForwardedAgency, Me.txtAgencyPhoneNumber, Me.txtOtherDescription, Me.Label300, Me.Label301, Me.Label302, Me.Label303, Me.Label304, Me.Label305, Me.Label306, Me.Line326, Me.Line327, Me.Line328, Me.Line329, Me.Line330, Me.Line331, Me.Label264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.Text283, Me.txtNOAText, Me.CheckBox10, Me.CheckBox12, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox15, Me.CheckBox14, Me.CheckBox13, Me.CheckBox19})
        Me.GroupHeader2.Height = 9.534638!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label34
        '
        Me.Label34.Height = 0.1875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04191665!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "As of ______________ :"
        Me.Label34.Top = 3.78125!
        Me.Label34.Width = 3.75!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.CanGrow = False
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1458333!
        Me.txtAgencyCityStateZip.Left = 4.833583!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 1.90625!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1458333!
        Me.txtAgencyAddress.Left = 4.833583!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.697917!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'txtAgencyExtension
        '
        Me.txtAgencyExtension.CanGrow = False
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.1666667!
        Me.txtAgencyExtension.Left = 4.833583!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 1.489583!
        Me.txtAgencyExtension.Width = 0.625!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1458333!
        Me.txtAgencyPhone.Left = 4.833583!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.25!
        Me.txtAgencyPhone.Width = 2.583333!
        '
        'txtAgency
        '
        Me.txtAgency.CanGrow = False
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1458333!
        Me.txtAgency.Left = 4.833583!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 1.041667!
        Me.txtAgency.Width = 2.583333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.CanGrow = False
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1458333!
        Me.txtSpecialist.Left = 4.833583!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.6249998!
        Me.txtSpecialist.Width = 2.583333!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.CanGrow = False
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.1458333!
        Me.txtCaseNumber.Left = 4.833583!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtCaseNumber.Tag = ""
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.4166665!
        Me.txtCaseNumber.Width = 2.583333!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.CanGrow = False
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1458333!
        Me.txtPrimaryParentName.Left = 4.833583!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.2083332!
        Me.txtPrimaryParentName.Width = 2.583333!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1458333!
        Me.txtNOADate.Left = 4.833583!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = -1.639128E-07!
        Me.txtNOADate.Width = 2.583333!
        '
        'Label299
        '
        Me.Label299.Height = 0.1666667!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.04141665!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = "        You requested child care services from another child care agency."
        Me.Label299.Top = 7.489917!
        Me.Label299.Width = 3.229167!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.00025!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Notice Date:"
        Me.Label2.Top = 0.03124984!
        Me.Label2.Width = 0.75!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.791916!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.1562498!
        Me.Line3.Width = 2.666667!
        Me.Line3.X1 = 4.791916!
        Me.Line3.X2 = 7.458583!
        Me.Line3.Y1 = 0.1562498!
        Me.Line3.Y2 = 0.1562498!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.00025!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Case Name:"
        Me.Label4.Top = 0.2395832!
        Me.Label4.Width = 0.75!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 4.791916!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.3645832!
        Me.Line5.Width = 2.666667!
        Me.Line5.X1 = 4.791916!
        Me.Line5.X2 = 7.458583!
        Me.Line5.Y1 = 0.3645832!
        Me.Line5.Y2 = 0.3645832!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.00025!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Number:"
        Me.Label6.Top = 0.4479165!
        Me.Label6.Width = 0.75!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 4.791916!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.5729165!
        Me.Line7.Width = 2.666667!
        Me.Line7.X1 = 4.791916!
        Me.Line7.X2 = 7.458583!
        Me.Line7.Y1 = 0.5729165!
        Me.Line7.Y2 = 0.5729165!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.00025!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Staff Name:"
        Me.Label8.Top = 0.6562498!
        Me.Label8.Width = 0.75!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 4.791916!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.7812498!
        Me.Line9.Width = 2.666667!
        Me.Line9.X1 = 4.791916!
        Me.Line9.X2 = 7.458583!
        Me.Line9.Y1 = 0.7812498!
        Me.Line9.Y2 = 0.7812498!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.00025!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Staff signature:"
        Me.Label10.Top = 0.8645832!
        Me.Label10.Width = 0.75!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 4.791916!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.9895831!
        Me.Line11.Width = 2.666667!
        Me.Line11.X1 = 4.791916!
        Me.Line11.X2 = 7.458583!
        Me.Line11.Y1 = 0.9895831!
        Me.Line11.Y2 = 0.9895831!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.00025!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Agency:"
        Me.Label12.Top = 1.072917!
        Me.Label12.Width = 0.75!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 4.791916!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.197917!
        Me.Line13.Width = 2.666667!
        Me.Line13.X1 = 4.791916!
        Me.Line13.X2 = 7.458583!
        Me.Line13.Y1 = 1.197917!
        Me.Line13.Y2 = 1.197917!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.00025!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Telephone:"
        Me.Label14.Top = 1.28125!
        Me.Label14.Width = 0.75!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 4.791916!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.40625!
        Me.Line15.Width = 2.666667!
        Me.Line15.X1 = 4.791916!
        Me.Line15.X2 = 7.458583!
        Me.Line15.Y1 = 1.40625!
        Me.Line15.Y2 = 1.40625!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.00025!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Address:"
        Me.Label16.Top = 1.697917!
        Me.Label16.Width = 0.75!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 4.791916!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.854167!
        Me.Line17.Width = 2.666667!
        Me.Line17.X1 = 4.791916!
        Me.Line17.X2 = 7.458583!
        Me.Line17.Y1 = 1.854167!
        Me.Line17.Y2 = 1.854167!
        '
        'Label21
        '
        Me.Label21.Height = 0.375!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.00025!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Questions?  Call staff at above agency.  You may also call if you think this noti" &
    "ce is wrong."
        Me.Label21.Top = 2.114583!
        Me.Label21.Width = 3.458333!
        '
        'Label22
        '
        Me.Label22.Height = 0.375!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.00025!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "State Hearing: If you think this action is wrong, you can ask for a hearing.  The " &
    "back of this page tells how."
        Me.Label22.Top = 2.65625!
        Me.Label22.Width = 3.458333!
        '
        'Label43
        '
        Me.Label43.Height = 0.5416667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.11825!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Rules: These rules apply.  You may review them at your welfare office: Education C" &
    "odes: 8350-8353, 8357; Welfare and Institutions Code 11322.9, 11323.6, 11323.8 a" &
    "nd 11323.4"
        Me.Label43.Top = 8.957916!
        Me.Label43.Width = 3.708333!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2083333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.04191665!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "TERMINATION OF CHILD CARE SERVICES"
        Me.Label51.Top = 3.40625!
        Me.Label51.Width = 3.791667!
        '
        'Line53
        '
        Me.Line53.Height = 6.104083!
        Me.Line53.Left = 3.864833!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.395833!
        Me.Line53.Width = 0.01041698!
        Me.Line53.X1 = 3.864833!
        Me.Line53.X2 = 3.87525!
        Me.Line53.Y1 = 3.395833!
        Me.Line53.Y2 = 9.499916!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1458333!
        Me.txtEffectiveDate.Left = 0.40625!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 3.822917!
        Me.txtEffectiveDate.Width = 0.99!
        '
        'Label244
        '
        Me.Label244.Height = 0.2083333!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.04191665!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "HERE'S WHY:"
        Me.Label244.Top = 4.28125!
        Me.Label244.Width = 3.75!
        '
        'Label275
        '
        Me.Label275.Height = 0.5520833!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 0.04191665!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label275.Tag = ""
        Me.Label275.Text = resources.GetString("Label275.Text")
        Me.Label275.Top = 4.572917!
        Me.Label275.Width = 3.71875!
        '
        'Label279
        '
        Me.Label279.Height = 0.2916667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.04191665!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "        Your CalWORKs activity has ended and you are not eligible for child care " &
    "at this time."
        Me.Label279.Top = 5.822917!
        Me.Label279.Width = 3.65625!
        '
        'Label281
        '
        Me.Label281.Height = 0.15625!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.04191665!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "        You did not give the following information we asked for: "
        Me.Label281.Top = 6.15625!
        Me.Label281.Width = 3.708333!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04191665!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "        You moved out of                                                                       county ."
        Me.Label283.Top = 6.65625!
        Me.Label283.Width = 3.479167!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.04191665!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "        Your child                                                            "
        Me.Label287.Top = 7.072917!
        Me.Label287.Width = 2.479167!
        '
        'Label291
        '
        Me.Label291.Height = 0.1666667!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.04141665!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label291.Tag = ""
        Me.Label291.Text = "        Other "
        Me.Label291.Top = 8.158833!
        Me.Label291.Width = 0.625!
        '
        'Label293
        '
        Me.Label293.Height = 0.2083333!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.25025!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label293.Tag = ""
        Me.Label293.Text = "We are stopping your child care services."
        Me.Label293.Top = 3.96875!
        Me.Label293.Width = 3.416667!
        '
        'Label294
        '
        Me.Label294.Height = 0.5520833!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.04191665!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = resources.GetString("Label294.Text")
        Me.Label294.Top = 5.197917!
        Me.Label294.Width = 3.71875!
        '
        'Label296
        '
        Me.Label296.Height = 0.1666667!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.04191665!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "        You asked us to stop paying your child care provider."
        Me.Label296.Top = 6.864583!
        Me.Label296.Width = 3.708333!
        '
        'Label297
        '
        Me.Label297.Height = 0.1666667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 4.00025!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Extension"
        Me.Label297.Top = 1.489583!
        Me.Label297.Width = 0.75!
        '
        'Line278
        '
        Me.Line278.Height = 0.0!
        Me.Line278.Left = 4.791916!
        Me.Line278.LineWeight = 0.0!
        Me.Line278.Name = "Line278"
        Me.Line278.Tag = ""
        Me.Line278.Top = 1.65625!
        Me.Line278.Width = 2.666667!
        Me.Line278.X1 = 4.791916!
        Me.Line278.X2 = 7.458583!
        Me.Line278.Y1 = 1.65625!
        Me.Line278.Y2 = 1.65625!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 4.791916!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 2.072917!
        Me.Line298.Width = 2.666667!
        Me.Line298.X1 = 4.791916!
        Me.Line298.X2 = 7.458583!
        Me.Line298.Y1 = 2.072917!
        Me.Line298.Y2 = 2.072917!
        '
        'txtNoInformationDescription
        '
        Me.txtNoInformationDescription.DataField = "NoInformationDescription"
        Me.txtNoInformationDescription.Height = 0.3020833!
        Me.txtNoInformationDescription.Left = 0.04191665!
        Me.txtNoInformationDescription.Name = "txtNoInformationDescription"
        Me.txtNoInformationDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.txtNoInformationDescription.Tag = "Source=NoInformationDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtNoInformationDescription.Text = "NoInformationDescription"
        Me.txtNoInformationDescription.Top = 6.3125!
        Me.txtNoInformationDescription.Width = 3.708333!
        '
        'txtCounty
        '
        Me.txtCounty.CanGrow = False
        Me.txtCounty.DataField = "County"
        Me.txtCounty.Height = 0.1666667!
        Me.txtCounty.Left = 1.15625!
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCounty.Tag = "Source=County;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtCounty.Text = "County"
        Me.txtCounty.Top = 6.647916!
        Me.txtCounty.Width = 1.84375!
        '
        'txtOverAgeLimitChildName
        '
        Me.txtOverAgeLimitChildName.CanGrow = False
        Me.txtOverAgeLimitChildName.DataField = "OverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Height = 0.1666667!
        Me.txtOverAgeLimitChildName.Left = 0.79225!
        Me.txtOverAgeLimitChildName.Name = "txtOverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.txtOverAgeLimitChildName.Tag = "Source=OverAgeLimitChildName;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOverAgeLimitChildName.Text = "OverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Top = 7.067916!
        Me.txtOverAgeLimitChildName.Width = 1.666667!
        '
        'txtOverAgeLimitChildAge
        '
        Me.txtOverAgeLimitChildAge.DataField = "OverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Height = 0.1666667!
        Me.txtOverAgeLimitChildAge.Left = 2.63525!
        Me.txtOverAgeLimitChildAge.Name = "txtOverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.OutputFormat = resources.GetString("txtOverAgeLimitChildAge.OutputFormat")
        Me.txtOverAgeLimitChildAge.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtOverAgeLimitChildAge.Tag = "Source=OverAgeLimitChildAge;EnableMode=12;Edited=0;DataType=19;Clear=-1"
        Me.txtOverAgeLimitChildAge.Text = "OverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Top = 7.067916!
        Me.txtOverAgeLimitChildAge.Width = 0.25!
        '
        'txtForwardedDate
        '
        Me.txtForwardedDate.DataField = "ForwardedDate"
        Me.txtForwardedDate.Height = 0.167!
        Me.txtForwardedDate.Left = 0.53075!
        Me.txtForwardedDate.Name = "txtForwardedDate"
        Me.txtForwardedDate.OutputFormat = resources.GetString("txtForwardedDate.OutputFormat")
        Me.txtForwardedDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtForwardedDate.Tag = "Source=ForwardedDate;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtForwardedDate.Text = "ForwardedDate"
        Me.txtForwardedDate.Top = 7.645916!
        Me.txtForwardedDate.Width = 0.6770833!
        '
        'txtForwardedAgency
        '
        Me.txtForwardedAgency.CanGrow = False
        Me.txtForwardedAgency.DataField = "ForwardedAgency"
        Me.txtForwardedAgency.Height = 0.1666667!
        Me.txtForwardedAgency.Left = 0.4275834!
        Me.txtForwardedAgency.Name = "txtForwardedAgency"
        Me.txtForwardedAgency.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.txtForwardedAgency.Tag = "Source=ForwardedAgency;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtForwardedAgency.Text = "ForwardedAgency"
        Me.txtForwardedAgency.Top = 7.813!
        Me.txtForwardedAgency.Width = 2.21875!
        '
        'txtAgencyPhoneNumber
        '
        Me.txtAgencyPhoneNumber.DataField = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Height = 0.1666667!
        Me.txtAgencyPhoneNumber.Left = 0.7815833!
        Me.txtAgencyPhoneNumber.Name = "txtAgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtAgencyPhoneNumber.Tag = "Source=AgencyPhoneNumber;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtAgencyPhoneNumber.Text = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Top = 7.98!
        Me.txtAgencyPhoneNumber.Width = 1.219!
        '
        'txtOtherDescription
        '
        Me.txtOtherDescription.CanGrow = False
        Me.txtOtherDescription.DataField = "OtherDescription"
        Me.txtOtherDescription.Height = 0.7990841!
        Me.txtOtherDescription.Left = 0.70225!
        Me.txtOtherDescription.Name = "txtOtherDescription"
        Me.txtOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.txtOtherDescription.Tag = "Source=OtherDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOtherDescription.Text = "OtherDescription"
        Me.txtOtherDescription.Top = 8.158916!
        Me.txtOtherDescription.Width = 3.124!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04141665!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Effective"
        Me.Label300.Top = 7.646167!
        Me.Label300.Width = 0.4895833!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 1.208083!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "your case was forwarded to the following"
        Me.Label301.Top = 7.646167!
        Me.Label301.Width = 2.125!
        '
        'Label302
        '
        Me.Label302.Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0.04224998!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label302.Tag = ""
        Me.Label302.Text = "agency"
        Me.Label302.Top = 7.812916!
        Me.Label302.Width = 0.375!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.04224998!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Phone number"
        Me.Label303.Top = 7.979583!
        Me.Label303.Width = 0.75!
        '
        'Label304
        '
        Me.Label304.Height = 0.1666667!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 2.50025!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "is"
        Me.Label304.Top = 7.072917!
        Me.Label304.Width = 0.1354167!
    End Sub
End Class
