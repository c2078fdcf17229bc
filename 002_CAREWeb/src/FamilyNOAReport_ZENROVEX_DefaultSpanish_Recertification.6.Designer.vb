Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification))
        Me.HearingAgencyStreetAddress.Width = 3.5!
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.26!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 8.985!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.25!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 8.635!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.26!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 9.151999!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.25!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 8.267!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.25!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 8.451!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.26!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 9.480999!
        Me.TextBox16.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.26!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 9.332999!
        Me.TextBox26.Width = 3.5!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label533, Me.Label534, Me.Label536, Me.Label537, Me.Label538, Me.Text542, Me.Label565, Me.Label566, Me.NOADate})
        Me.GroupHeader6.Height = 1.6875!
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'Label533
        '
        Me.Label533.Height = 0.2604167!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 0!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decorat" &
    "ion: underline"
        Me.Label533.Tag = ""
        Me.Label533.Text = "AVISO DE RESOLUCIÓN - RECERTIFICACIÓN"
        Me.Label533.Top = 0!
        Me.Label533.Width = 8.0!
        '
        'Label534
        '
        Me.Label534.Height = 0.25!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 0.708!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label534.Tag = ""
        Me.Label534.Text = "Horario de cuidado infantil aprobado para:  _________________________________________________________"
        Me.Label534.Top = 0.6146664!
        Me.Label534.Width = 7.136!
        '
        'Label536
        '
        Me.Label536.Height = 0.25!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.708!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label536.Tag = ""
        Me.Label536.Text = "Para el Aviso de Resolución expedido el:  ________________________________"
        Me.Label536.Top = 1.127!
        Me.Label536.Width = 6.667!
        '
        'Label537
        '
        Me.Label537.Height = 0.12525!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 3.434!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: normal; text-ali" &
    "gn: left; ddo-char-set: 0"
        Me.Label537.Tag = ""
        Me.Label537.Text = "Fecha del Aviso de Resolución"
        Me.Label537.Top = 1.312!
        Me.Label537.Width = 1.879!
        '
        'Label538
        '
        Me.Label538.Height = 0.15625!
        Me.Label538.HyperLink = Nothing
        Me.Label538.Left = 3.522!
        Me.Label538.Name = "Label538"
        Me.Label538.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: normal; text-ali" &
    "gn: left; ddo-char-set: 0"
        Me.Label538.Tag = ""
        Me.Label538.Text = "Nombre del padre/madre"
        Me.Label538.Top = 0.7920001!
        Me.Label538.Width = 1.791167!
        '
        'Text542
        '
        Me.Text542.DataField = "FamilyName"
        Me.Text542.Height = 0.1666667!
        Me.Text542.Left = 3.5!
        Me.Text542.Name = "Text542"
        Me.Text542.Style = "background-color: White; color: Black; font-size: 9.75pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text542.Tag = ""
        Me.Text542.Text = "FamilyName"
        Me.Text542.Top = 0.583!
        Me.Text542.Width = 4.27!
        '
        'Label565
        '
        Me.Label565.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label565.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label565.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label565.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label565.Height = 0.1979167!
        Me.Label565.HyperLink = Nothing
        Me.Label565.Left = 0!
        Me.Label565.Name = "Label565"
        Me.Label565.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label565.Tag = ""
        Me.Label565.Text = " Horario de cuidado infantil aprobado "
        Me.Label565.Top = 1.489583!
        Me.Label565.Width = 7.97!
        '
        'Label566
        '
        Me.Label566.Height = 0.15625!
        Me.Label566.HyperLink = Nothing
        Me.Label566.Left = 2.656!
        Me.Label566.Name = "Label566"
        Me.Label566.Style = "color: Black; font-family: Arial Narrow; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.Label566.Tag = ""
        Me.Label566.Text = "(Llene toda la información de los menores aprobados para recibir los servicios)."
        Me.Label566.Top = 1.5!
        Me.Label566.Width = 4.396!
        '
        'NOADate
        '
        Me.NOADate.DataField = "NOADate"
        Me.NOADate.Height = 0.1666667!
        Me.NOADate.Left = 3.522!
        Me.NOADate.Name = "NOADate"
        Me.NOADate.OutputFormat = resources.GetString("NOADate.OutputFormat")
        Me.NOADate.Style = "background-color: White; color: Black; font-family: Arial; font-size: 9.75pt; font-" &
    "weight: normal; text-align: left; ddo-char-set: 0"
        Me.NOADate.Tag = ""
        Me.NOADate.Text = "NOADate"
        Me.NOADate.Top = 1.101!
        Me.NOADate.Width = 1.0!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label544, Me.SubNOAChildrenScheduleSpanish, Me.Label7, Me.TextBox2})
        Me.GroupHeader7.Height = 7.448!
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'Label544
        '
        Me.Label544.Height = 0.5!
        Me.Label544.HyperLink = Nothing
        Me.Label544.Left = 0!
        Me.Label544.Name = "Label544"
        Me.Label544.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label544.Tag = ""
        Me.Label544.Text = "Departamento of Educación de California " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Julio de 2014" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label544.Top = 6.948!
        Me.Label544.Width = 3.708333!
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
        Me.SubNOAChildrenScheduleSpanish.ReportName = "rptFamilyNOA_Spanish_ChildrenSchedule"
        Me.SubNOAChildrenScheduleSpanish.Top = 0!
        Me.SubNOAChildrenScheduleSpanish.Width = 7.96875!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.657827!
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
        Me.TextBox2.Left = 7.262001!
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
        'FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.007499!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyFeesPolicySpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label437, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label559, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label561, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label563, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TxtCurrentNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentEligibility, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label567, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label568, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label566, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
