Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval))
        '
        'AppealsFax
        '
        Me.AppealsFax.Tag = ""
        Me.AppealsFax.Text = "AppealsFax"
        Me.AppealsFax.Top = 4.943917!
        Me.AppealsFax.Width = 1.0!
        '
        'AppealsEmail
        '
        Me.AppealsEmail.DataField = "AppealsEmail"
        Me.AppealsEmail.Height = 0.1666667!
        Me.AppealsEmail.Left = 4.447917!
        Me.AppealsEmail.Name = "AppealsEmail"
        Me.AppealsEmail.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.AppealsEmail.Tag = ""
        Me.AppealsEmail.Text = "AppealsEmail"
        Me.AppealsEmail.Top = 4.58975!
        Me.AppealsEmail.Width = 3.458333!
        '
        'Label560
        '
        Me.Label560.Height = 0.1875!
        Me.Label560.HyperLink = Nothing
        Me.Label560.Left = 3.915!
        Me.Label560.Name = "Label560"
        Me.Label560.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label560.Tag = ""
        Me.Label560.Text = "** "
        Me.Label560.Top = 7.006083!
        Me.Label560.Width = 0.1666667!
        '
        'Footer5
        '
        Me.Footer5.Height = 0.0!
        Me.Footer5.Name = "Footer5"
        '
        'Header6
        '
        Me.Header6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label533, Me.Label534, Me.Label536, Me.Label537, Me.Label538, Me.Text542, Me.NOADate, Me.Label556, Me.Label557})
        Me.Header6.Height = 1.635417!
        Me.Header6.KeepTogether = True
        Me.Header6.Name = "Header6"
        '
        'Label533
        '
        Me.Label533.Height = 0.2604167!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 0.004861111!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decora" &
    "tion: underline"
        Me.Label533.Tag = ""
        Me.Label533.Text = "AVISO DE RESOLUCIÓN-APROBACIÓN"
        Me.Label533.Top = 0.0!
        Me.Label533.Width = 7.958333!
        '
        'Label534
        '
        Me.Label534.Height = 0.25!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 0.75!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label534.Tag = ""
        Me.Label534.Text = "Horario de cuidado infantil aprobado para: _____________________________________"
        Me.Label534.Top = 0.5833333!
        Me.Label534.Width = 7.166667!
        '
        'Label536
        '
        Me.Label536.Height = 0.25!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.75!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label536.Tag = ""
        Me.Label536.Text = "Para el Aviso de Resolución expedido el: ____________________________"
        Me.Label536.Top = 1.041667!
        Me.Label536.Width = 7.166667!
        '
        'Label537
        '
        Me.Label537.Height = 0.15625!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 4.270833!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label537.Tag = ""
        Me.Label537.Text = "Fecha del Aviso de Resolución"
        Me.Label537.Top = 1.25!
        Me.Label537.Width = 1.583333!
        '
        'Label538
        '
        Me.Label538.Height = 0.15625!
        Me.Label538.HyperLink = Nothing
        Me.Label538.Left = 4.677083!
        Me.Label538.Name = "Label538"
        Me.Label538.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label538.Tag = ""
        Me.Label538.Text = "Nombre del padre/madre"
        Me.Label538.Top = 0.7916667!
        Me.Label538.Width = 1.28125!
        '
        'Text542
        '
        Me.Text542.DataField = "FamilyName"
        Me.Text542.Height = 0.1875!
        Me.Text542.Left = 3.958333!
        Me.Text542.Name = "Text542"
        Me.Text542.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-char-set: 1"
        Me.Text542.Tag = ""
        Me.Text542.Text = "FamilyName"
        Me.Text542.Top = 0.5520833!
        Me.Text542.Width = 3.333667!
        '
        'NOADate
        '
        Me.NOADate.DataField = "NOADate"
        Me.NOADate.Height = 0.1666667!
        Me.NOADate.Left = 3.848!
        Me.NOADate.Name = "NOADate"
        Me.NOADate.OutputFormat = resources.GetString("NOADate.OutputFormat")
        Me.NOADate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.NOADate.Tag = ""
        Me.NOADate.Text = "NOADate"
        Me.NOADate.Top = 1.032!
        Me.NOADate.Width = 1.0!
        '
        'Label556
        '
        Me.Label556.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Height = 0.1979167!
        Me.Label556.HyperLink = Nothing
        Me.Label556.Left = 0.0!
        Me.Label556.Name = "Label556"
        Me.Label556.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label556.Tag = ""
        Me.Label556.Text = "  Horario de cuidado infantil aprobado "
        Me.Label556.Top = 1.427083!
        Me.Label556.Width = 7.979167!
        '
        'Label557
        '
        Me.Label557.Height = 0.2083333!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 2.583333!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label557.Tag = ""
        Me.Label557.Text = "(Llene toda la información de los menores aprobados para recibir los servicios)."
        Me.Label557.Top = 1.427083!
        Me.Label557.Width = 5.28125!
        '
        'Footer6
        '
        Me.Footer6.Height = 0.0!
        Me.Footer6.Name = "Footer6"
        '
        'Header7
        '
        Me.Header7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubNOAChildrenScheduleSpanish, Me.Label544, Me.Label549})
        Me.Header7.Height = 7.5!
        Me.Header7.Name = "Header7"
        '
        'SubNOAChildrenScheduleSpanish
        '
        Me.SubNOAChildrenScheduleSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.CloseBorder = False
        Me.SubNOAChildrenScheduleSpanish.Height = 1.375!
        Me.SubNOAChildrenScheduleSpanish.Left = 0.0!
        Me.SubNOAChildrenScheduleSpanish.Name = "SubNOAChildrenScheduleSpanish"
        Me.SubNOAChildrenScheduleSpanish.Report = Nothing
        Me.SubNOAChildrenScheduleSpanish.ReportName = "rptFamilyNOA_Spanish_ChildrenSchedule"
        Me.SubNOAChildrenScheduleSpanish.Top = 0.0!
        Me.SubNOAChildrenScheduleSpanish.Width = 7.96875!
        '
        'Label544
        '
        Me.Label544.Height = 0.4166667!
        Me.Label544.HyperLink = Nothing
        Me.Label544.Left = 0.01041667!
        Me.Label544.Name = "Label544"
        Me.Label544.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label544.Tag = ""
        Me.Label544.Text = "Departamento de Educación de California" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Julio de 2014"
        Me.Label544.Top = 7.083333!
        Me.Label544.Width = 3.416667!
        '
        'Label549
        '
        Me.Label549.Height = 0.6041667!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 0.01041667!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label549.Tag = ""
        Me.Label549.Text = "Notice of Action—Approval, Form CD-7617" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "July 2014" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label549.Top = 6.416667!
        Me.Label549.Width = 3.239583!
        '
        'Footer7
        '
        Me.Footer7.Height = 0.0!
        Me.Footer7.Name = "Footer7"
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.336!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 9.033999!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.336!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 9.217999!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.326!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 8.868!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.336!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 9.384999!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.326!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 8.5!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.326!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 8.684!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.336!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 9.713999!
        Me.TextBox16.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.336!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 9.565999!
        Me.TextBox26.Width = 3.5!
        '
        'FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.Header6)
        Me.Sections.Add(Me.Header7)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer7)
        Me.Sections.Add(Me.Footer6)
        Me.Sections.Add(Me.Footer5)
        Me.Sections.Add(Me.Footer4)
        Me.Sections.Add(Me.Footer3)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label437, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label498, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label521, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTfee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyFeesPolicySpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCSPPdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCAPPdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC3APdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCCTRdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC2APdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextFamilyIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextFirstFamilyPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label564, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label439, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label440, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label441, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label444, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Text558, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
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
#End Region

End Class
