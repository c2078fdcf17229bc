Partial Public Class FamilyNOAReport_ZENROVEX_Default_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Recertification))
        '
        'Label534
        '
        Me.Label534.Height = 0.25!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 0.75!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 0"
        Me.Label534.Tag = ""
        Me.Label534.Text = "Family’s Approved Child Care Schedule For: ________________________________________"
        Me.Label534.Top = 0.5833333!
        Me.Label534.Width = 7.166667!
        '
        'Label536
        '
        Me.Label536.Height = 0.25!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.729!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 0"
        Me.Label536.Tag = ""
        Me.Label536.Text = "For Notice of Action Issued: ____________________________"
        Me.Label536.Top = 1.104!
        Me.Label536.Width = 7.166667!
        '
        'Label537
        '
        Me.Label537.Height = 0.1980001!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 2.897!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: normal; text-al" &
    "ign: left; vertical-align: middle; ddo-char-set: 0"
        Me.Label537.Tag = ""
        Me.Label537.Text = "Date of NOA"
        Me.Label537.Top = 1.281!
        Me.Label537.Width = 0.7916667!
        '
        'Label538
        '
        Me.Label538.Height = 0.1463333!
        Me.Label538.HyperLink = Nothing
        Me.Label538.Left = 4.204!
        Me.Label538.Name = "Label538"
        Me.Label538.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: normal; text-al" &
    "ign: left; vertical-align: middle; ddo-char-set: 0"
        Me.Label538.Tag = ""
        Me.Label538.Text = "Name of Parent(s)"
        Me.Label538.Top = 0.803!
        Me.Label538.Width = 1.166667!
        '
        'Text542
        '
        Me.Text542.DataField = "FamilyName"
        Me.Text542.Height = 0.1666667!
        Me.Text542.Left = 4.126!
        Me.Text542.Name = "Text542"
        Me.Text542.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 0"
        Me.Text542.Tag = ""
        Me.Text542.Text = "FamilyName"
        Me.Text542.Top = 0.55!
        Me.Text542.Width = 3.74!
        '
        'Label561
        '
        Me.Label561.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label561.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label561.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label561.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label561.Height = 0.1979167!
        Me.Label561.HyperLink = Nothing
        Me.Label561.Left = 0!
        Me.Label561.Name = "Label561"
        Me.Label561.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label561.Tag = ""
        Me.Label561.Text = "  Approved Child Care Schedule "
        Me.Label561.Top = 1.541667!
        Me.Label561.Width = 8.0!
        '
        'Label562
        '
        Me.Label562.Height = 0.1666667!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 2.219!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 0"
        Me.Label562.Tag = ""
        Me.Label562.Text = "(Complete all information for each child approved for services.)"
        Me.Label562.Top = 1.552!
        Me.Label562.Width = 3.375!
        '
        'NOADate
        '
        Me.NOADate.DataField = "NOADate"
        Me.NOADate.Height = 0.1666667!
        Me.NOADate.Left = 2.979!
        Me.NOADate.Name = "NOADate"
        Me.NOADate.OutputFormat = resources.GetString("NOADate.OutputFormat")
        Me.NOADate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.NOADate.Tag = ""
        Me.NOADate.Text = "NOADate"
        Me.NOADate.Top = 1.071!
        Me.NOADate.Width = 1.0!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubNOAChildrenScheduleSpanish, Me.Label544, Me.Label7, Me.TextBox2})
        Me.GroupHeader7.Height = 7.447917!
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'SubNOAChildrenScheduleSpanish
        '
        Me.SubNOAChildrenScheduleSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.CloseBorder = False
        Me.SubNOAChildrenScheduleSpanish.Height = 1.375!
        Me.SubNOAChildrenScheduleSpanish.Left = 0!
        Me.SubNOAChildrenScheduleSpanish.Name = "SubNOAChildrenScheduleSpanish"
        Me.SubNOAChildrenScheduleSpanish.Report = Nothing
        Me.SubNOAChildrenScheduleSpanish.ReportName = "rptFamilyNOA_ChildrenSchedule"
        Me.SubNOAChildrenScheduleSpanish.Top = 0!
        Me.SubNOAChildrenScheduleSpanish.Width = 8.0!
        '
        'Label544
        '
        Me.Label544.Height = 0.4166667!
        Me.Label544.HyperLink = Nothing
        Me.Label544.Left = 0!
        Me.Label544.Name = "Label544"
        Me.Label544.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label544.Tag = ""
        Me.Label544.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "July 2014"
        Me.Label544.Top = 7.03125!
        Me.Label544.Width = 2.875!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.624835!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Family ID:"
        Me.Label7.Top = 7.281!
        Me.Label7.Width = 0.59375!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyID"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 7.229001!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyID"
        Me.TextBox2.Top = 7.281!
        Me.TextBox2.Width = 0.7083333!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0!
        Me.GroupFooter7.Name = "GroupFooter7"
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.359!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 8.803!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.359!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 8.987!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.349!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 8.637!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.359!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 9.153999!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.349!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 8.269!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.349!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 8.453!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.359!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 9.483!
        Me.TextBox16.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.359!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 9.335!
        Me.TextBox26.Width = 3.5!
        '
        'FamilyNOAReport_ZENROVEX_Default_Recertification
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.189167!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.GroupHeader7)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight" &
            ": normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style" &
            ": italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label437, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label559, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyFeesPolicy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentFamilyIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousFamilyIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreviousPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label438, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GivenDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text435, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label475, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label477, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label478, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label561, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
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
