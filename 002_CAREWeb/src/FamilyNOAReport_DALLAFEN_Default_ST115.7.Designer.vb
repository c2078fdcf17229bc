Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST115))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Label370.Tag = ""
        Me.Label370.Text = "COUNTY OF"
        Me.Label370.Top = 0.0!
        Me.Label370.Width = 3.0!
        Me.Label301.Height = 0.4270833!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 5.500001!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "STATE OF CALIFORNIA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HEALTH AND HUMAN SERVICES AGENCY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CALIFORNIA DEPARTMENT OF SOCIAL SER" & "VICES"
        Me.Label301.Top = 0.0!
        Me.Label301.Width = 2.333333!
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.250001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Notice Date:"
        Me.Label2.Top = 0.5833335!
        Me.Label2.Width = 0.75!
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.041667!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.6979165!
        Me.Line3.Width = 2.75!
        Me.Line3.X1 = 5.041667!
        Me.Line3.X2 = 7.791667!
        Me.Line3.Y1 = 0.6979165!
        Me.Line3.Y2 = 0.6979165!
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.250001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Case"
        Me.Label4.Top = 0.6666665!
        Me.Label4.Width = 0.75!
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.041667!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.8645835!
        Me.Line5.Width = 2.75!
        Me.Line5.X1 = 5.041667!
        Me.Line5.X2 = 7.791667!
        Me.Line5.Y1 = 0.8645835!
        Me.Line5.Y2 = 0.8645835!
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.250001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "     Number:"
        Me.Label6.Top = 0.875!
        Me.Label6.Width = 0.75!
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 5.041667!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.03125!
        Me.Line7.Width = 2.75!
        Me.Line7.X1 = 5.041667!
        Me.Line7.X2 = 7.791667!
        Me.Line7.Y1 = 1.03125!
        Me.Line7.Y2 = 1.03125!
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.250001!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "     Name:"
        Me.Label8.Top = 1.083333!
        Me.Label8.Width = 0.75!
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 5.041667!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.208333!
        Me.Line9.Width = 2.75!
        Me.Line9.X1 = 5.041667!
        Me.Line9.X2 = 7.791667!
        Me.Line9.Y1 = 1.208333!
        Me.Line9.Y2 = 1.208333!
        Me.Label14.Height = 0.125!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.250001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "     Telephone:"
        Me.Label14.Top = 1.375!
        Me.Label14.Width = 0.75!
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 5.041667!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.489583!
        Me.Line15.Width = 2.75!
        Me.Line15.X1 = 5.041667!
        Me.Line15.X2 = 7.791667!
        Me.Line15.Y1 = 1.489583!
        Me.Line15.Y2 = 1.489583!
        Me.Label16.Height = 0.125!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.250001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "     Address:"
        Me.Label16.Top = 1.5!
        Me.Label16.Width = 0.75!
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 5.041667!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.625!
        Me.Line17.Width = 2.75!
        Me.Line17.X1 = 5.041667!
        Me.Line17.X2 = 7.791667!
        Me.Line17.Y1 = 1.625!
        Me.Line17.Y2 = 1.625!
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.791667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Questions?  Ask your Worker."
        Me.Label21.Top = 1.916667!
        Me.Label21.Width = 2.833333!
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.625!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 1.791667!
        Me.Label25.Width = 1.166667!
        Me.Line26.Height = 0.291666!
        Me.Line26.Left = 0.7916667!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 2.041667!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 0.7916667!
        Me.Line26.X2 = 0.7916667!
        Me.Line26.Y1 = 2.041667!
        Me.Line26.Y2 = 2.333333!
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.7916667!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 2.041667!
        Me.Line27.Width = 0.2916663!
        Me.Line27.X1 = 0.7916667!
        Me.Line27.X2 = 1.083333!
        Me.Line27.Y1 = 2.041667!
        Me.Line27.Y2 = 2.041667!
        Me.Line28.Height = 0.291666!
        Me.Line28.Left = 0.7916667!
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 2.541667!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 0.7916667!
        Me.Line28.X2 = 0.7916667!
        Me.Line28.Y1 = 2.541667!
        Me.Line28.Y2 = 2.833333!
        Me.Line30.Height = 0.291666!
        Me.Line30.Left = 4.500001!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 2.541667!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 4.500001!
        Me.Line30.X2 = 4.500001!
        Me.Line30.Y1 = 2.541667!
        Me.Line30.Y2 = 2.833333!
        Me.Line32.Height = 0.291666!
        Me.Line32.Left = 4.500001!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.041667!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 4.500001!
        Me.Line32.X2 = 4.500001!
        Me.Line32.Y1 = 2.041667!
        Me.Line32.Y2 = 2.333333!
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 4.208334!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 2.041667!
        Me.Line33.Width = 0.291667!
        Me.Line33.X1 = 4.208334!
        Me.Line33.X2 = 4.500001!
        Me.Line33.Y1 = 2.041667!
        Me.Line33.Y2 = 2.041667!
        Me.Text295.DataField = "NOADate"
        Me.Text295.Height = 0.1041667!
        Me.Text295.Left = 5.083334!
        Me.Text295.Name = "Text295"
        Me.Text295.OutputFormat = resources.GetString("Text295.OutputFormat")
        Me.Text295.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text295.Tag = ""
        Me.Text295.Text = "NOADate"
        Me.Text295.Top = 0.5833335!
        Me.Text295.Width = 2.583333!
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1041667!
        Me.txtPrimaryParentName.Left = 5.083334!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.75!
        Me.txtPrimaryParentName.Width = 2.583333!
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1041667!
        Me.txtFamilyID.Left = 5.083334!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.9166665!
        Me.txtFamilyID.Width = 2.583333!
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1041667!
        Me.txtSpecialist.Left = 5.083334!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.083333!
        Me.txtSpecialist.Width = 2.583333!
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 5.083334!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        Me.txtAgencyPhone.Top = 1.333333!
        Me.txtAgencyPhone.Width = 2.583333!
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1041667!
        Me.txtAgencyAddress.Left = 5.083334!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.5!
        Me.txtAgencyAddress.Width = 2.583333!
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1618056!
        Me.txtAgencyCityStateZip.Left = 5.083334!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = Nothing
        Me.txtAgencyCityStateZip.Top = 1.625!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.8333334!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 2.083333!
        Me.Text236.Width = 3.625!
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.8333334!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentAddress.Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"
        Me.txtPrimaryParentAddress.Top = 2.333333!
        Me.txtPrimaryParentAddress.Width = 3.625!
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 5.041667!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 1.75!
        Me.Line298.Width = 2.75!
        Me.Line298.X1 = 5.041667!
        Me.Line298.X2 = 7.791667!
        Me.Line298.Y1 = 1.75!
        Me.Line298.Y2 = 1.75!
        Me.Label371.Height = 0.1666667!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 4.250001!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "     Name:"
        Me.Label371.Top = 0.75!
        Me.Label371.Width = 0.75!
        Me.Label303.Height = 0.125!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 4.250001!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Worker"
        Me.Label303.Top = 1.0!
        Me.Label303.Width = 0.75!
        Me.Line326.Height = 0.0!
        Me.Line326.Left = 5.041667!
        Me.Line326.LineWeight = 0.0!
        Me.Line326.Name = "Line326"
        Me.Line326.Tag = ""
        Me.Line326.Top = 1.875!
        Me.Line326.Width = 2.75!
        Me.Line326.X1 = 5.041667!
        Me.Line326.X2 = 7.791667!
        Me.Line326.Y1 = 1.875!
        Me.Line326.Y2 = 1.875!
        Me.Label327.Height = 0.1458333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 4.250001!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "     Number:"
        Me.Label327.Top = 1.208333!
        Me.Label327.Width = 0.5104167!
        Me.Line328.Height = 0.0!
        Me.Line328.Left = 5.041667!
        Me.Line328.LineWeight = 0.0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 1.333333!
        Me.Line328.Width = 2.75!
        Me.Line328.X1 = 5.041667!
        Me.Line328.X2 = 7.791667!
        Me.Line328.Y1 = 1.333333!
        Me.Line328.Y2 = 1.333333!
        Me.Label373.DataField = "County"
        Me.Label373.Height = 0.2083333!
        Me.Label373.Left = 2.458334!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label373.Tag = ""
        Me.Label373.Text = "=UCase([County])"
        Me.Label373.Top = 0.2083333!
        Me.Label373.Width = 3.0!
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.7916667!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.833!
        Me.Line1.Width = 0.2916663!
        Me.Line1.X1 = 0.7916667!
        Me.Line1.X2 = 1.083333!
        Me.Line1.Y1 = 2.833!
        Me.Line1.Y2 = 2.833!
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 4.208666!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.833!
        Me.Line2.Width = 0.2916679!
        Me.Line2.X1 = 4.208666!
        Me.Line2.X2 = 4.500334!
        Me.Line2.Y1 = 2.833!
        Me.Line2.Y2 = 2.833!
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FamilyNOAReport_DALLAFEN_Default_ST115
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ST111]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.181!
        Me.PageSettings.Margins.Right = 0.181!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.021!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenseExempt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateUnits1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCity1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderZip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateUnits2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStreetAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityState2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderZipCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateUnits3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateTotal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStreetAddress3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityState3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderZipCode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeCode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label438, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
