Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination))
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AppealsEmail"
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.447917!
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "AppealsEmail"
        Me.AppealsEmail.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.AppealsEmail.Text = "AppealsEmail"
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.601333!
        CType(Me.AppealsEmail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.458333!
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AppealDate"
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1298611!
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.313!
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text558"
        Me.Text558.OutputFormat = resources.GetString("Text558.OutputFormat")
        Me.Text558.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
            "ign: left; text-decoration: underline"
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text558.Text = "AppealDate"
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.594!
        CType(Me.Text558, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6!
        CType(Me.Label560, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label560.HyperLink = Nothing
        CType(Me.Label560, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.905!
        CType(Me.Label560, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label560"
        Me.Label560.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label560, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label560.Text = "** "
        CType(Me.Label560, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.870001!
        CType(Me.Label560, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.GroupFooter5, GrapeCity.ActiveReports.SectionReportModel.Section).Height = 0.0!
        CType(Me.GroupFooter5, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter5"
        Me.HearingAgencyStreetAddress.CanGrow = False
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1839992!
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.317!
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.804001!
        CType(Me.HearingAgencyStreetAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.txtHearingCityStateZipCode.CanGrow = False
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1669996!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.317!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.988001!
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.txtAppealsContact.CanGrow = False
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.166!
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.307!
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.638!
        CType(Me.txtAppealsContact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.txtHearingPhone.CanGrow = False
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1809989!
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.317!
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.155!
        CType(Me.txtHearingPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.TextBox14.CanGrow = False
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "StateDepartment_ZALDEMEX"
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1839992!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.307!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.27!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.TextBox15.CanGrow = False
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "StateDepartmentDivision_ZALDEMEX"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1839992!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.307!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.454!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.TextBox16.CanGrow = False
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1809989!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.317!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.TextBox16.SummaryGroup = ""
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.484!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.TextBox26.CanGrow = False
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1809989!
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.317!
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.TextBox26.SummaryGroup = ""
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.336!
        CType(Me.TextBox26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.01!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label647, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label656, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label662, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label665, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label668, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label617, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label622, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text598, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label599, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label603, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GivenDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsContactPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text435, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label473, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label478, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
