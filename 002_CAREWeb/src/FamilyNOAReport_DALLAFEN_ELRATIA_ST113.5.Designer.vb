Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST113))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        Me.Line135.LineWeight = 0.0!
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line135"
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.333333!
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.75!
        Me.Line135.X1 = 4.25!
        Me.Line135.X2 = 8.0!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333333!
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        Me.Line136.LineWeight = 0.0!
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line136"
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.583333!
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.75!
        Me.Line136.X1 = 4.25!
        Me.Line136.X2 = 8.0!
        Me.Line136.Y1 = 9.583333!
        Me.Line136.Y2 = 9.583333!
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label137.HyperLink = Nothing
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.791667!
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label137.Text = "PHONE NUMBER"
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.083333!
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label138.HyperLink = Nothing
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.291667!
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label138.Text = "STREET ADDRESS"
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.333333!
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label139.HyperLink = Nothing
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.291667!
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label139.Text = "CITY"
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.583333!
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label140.HyperLink = Nothing
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.791667!
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label140.Text = "STATE"
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.583333!
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3333333!
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label141.HyperLink = Nothing
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.5!
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label141.Text = "ZIP CODE"
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.583333!
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5000003!
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        Me.Line142.LineWeight = 0.0!
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line142"
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.833333!
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.75!
        Me.Line142.X1 = 4.25!
        Me.Line142.X2 = 8.0!
        Me.Line142.Y1 = 9.833333!
        Me.Line142.Y2 = 9.833333!
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingAddress1"
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.041667!
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.47!
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingAddress2"
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.208333!
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.47!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingCityStateZipCode"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.375!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.47!
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LocalLegalAidAddress1"
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.792!
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.49!
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LocalLegalAidAddress2"
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.958333!
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.49!
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LocalLegalAidCityStateZipCode"
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])"
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.125!
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.49!
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label314.HyperLink = Nothing
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label314.Text = "NA BACK 9"
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 10.04167!
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label36.HyperLink = Nothing
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label36.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 10.04167!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.25!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.1667!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.05!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.0!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.05!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.0833!
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.05!
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.3125!
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.0833!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.3125!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.1667!
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.3125!
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.0625!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.3125!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.4375!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        Me.GroupHeader2.Height = 0.0!
        CType(Me.GroupHeader2, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupHeader2"
        CType(Me.GroupHeader2, GrapeCity.ActiveReports.SectionReportModel.Section).Visible = false
        CType(Me.GroupFooter2, GrapeCity.ActiveReports.SectionReportModel.Section).CanGrow = false
        CType(Me.GroupFooter2, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label46, Me.Text48, Me.Line1, Me.Line2})
        Me.GroupFooter2.Height = 0.2916!
        Me.GroupFooter2.KeepTogether = true
        CType(Me.GroupFooter2, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter2"
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083!
        Me.Label46.HyperLink = Nothing
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2917!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label46.Text = "ST1-13"
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6666667!
        CType(Me.Text48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083!
        CType(Me.Text48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.583!
        CType(Me.Text48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text48"
        Me.Text48.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: right"
        CType(Me.Text48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text48.Text = "2/11/1999"
        CType(Me.Text48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.083!
        CType(Me.Text48, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.125!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line1"
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.8!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.8!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line2"
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.8!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.8!
        Me.Line2.Y1 = 0.04!
        Me.Line2.Y2 = 0.04!
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" & _
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST113]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.18!
        Me.PageSettings.Margins.Right = 0.18!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoInformationDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverAgeLimitChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverAgeLimitChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForwardedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForwardedAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
