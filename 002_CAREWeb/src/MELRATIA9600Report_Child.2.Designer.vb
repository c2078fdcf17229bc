Partial Public Class MELRATIA9600Report_Child
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MELRATIA9600Report_Child))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtLastName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMale = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFemale = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrMonHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrTueHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrThuHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrFriHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSatHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSunHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSunHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSatHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvFriHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvThuHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvWedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvTueHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvMonHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialNeedCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNativeLanguageCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line378 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line387 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line388 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line389 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line390 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line391 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line392 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line393 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line394 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line395 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line396 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line397 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtEthnicityCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line402 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line403 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line404 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line412 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text430 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line431 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line441 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chkLimitedEnglish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line439 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegularHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line108 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line426 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line436 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line437 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line438 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFemale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMonHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrTueHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrThuHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrFriHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSatHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSunHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSunHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSatHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvFriHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvThuHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvWedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvTueHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvMonHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialNeedCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNativeLanguageCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicityCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLimitedEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLastName, Me.txtFirstName, Me.txtMale, Me.txtFemale, Me.txtBirthDate, Me.txtrMonHours, Me.txtrTueHours, Me.txtrWedHours, Me.txtrThuHours, Me.txtrFriHours, Me.txtrSatHours, Me.txtrSunHours, Me.txtvSunHours, Me.txtvSatHours, Me.txtvFriHours, Me.txtvThuHours, Me.txtvWedHours, Me.txtvTueHours, Me.txtvMonHours, Me.txtSpecialNeedCode, Me.txtNativeLanguageCode, Me.Label373, Me.txtProviderTypeCode, Me.txtProviderName, Me.Label376, Me.Label377, Me.Line378, Me.Line386, Me.Line387, Me.Line388, Me.Line389, Me.Line390, Me.Line391, Me.Line392, Me.Line393, Me.Line394, Me.Line395, Me.Line396, Me.Line397, Me.txtEthnicityCode, Me.txtProgramCode, Me.Line402, Me.Line403, Me.Line404, Me.Line412, Me.Line414, Me.Line415, Me.Line417, Me.Line420, Me.Line422, Me.Text430, Me.Line431, Me.Line441, Me.chkLimitedEnglish, Me.TextBox1, Me.Line439, Me.txtRegularHours, Me.txtVacationHours})
        Me.Detail1.Height = 0.764!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtLastName
        '
        Me.txtLastName.DataField = "LastName"
        Me.txtLastName.Height = 0.1666667!
        Me.txtLastName.Left = 0!
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtLastName.Tag = "Source=LastName"
        Me.txtLastName.Text = "LastName"
        Me.txtLastName.Top = 0.417!
        Me.txtLastName.Width = 1.041667!
        '
        'txtFirstName
        '
        Me.txtFirstName.DataField = "FirstName"
        Me.txtFirstName.Height = 0.1666667!
        Me.txtFirstName.Left = 0!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtFirstName.Tag = "Source=FirstName"
        Me.txtFirstName.Text = "FirstName"
        Me.txtFirstName.Top = 0.04166667!
        Me.txtFirstName.Width = 1.041667!
        '
        'txtMale
        '
        Me.txtMale.DataField = "Male"
        Me.txtMale.Height = 0.1666667!
        Me.txtMale.Left = 1.041667!
        Me.txtMale.Name = "txtMale"
        Me.txtMale.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtMale.Tag = "Source=Gender"
        Me.txtMale.Text = "Male"
        Me.txtMale.Top = 0.2083333!
        Me.txtMale.Width = 0.1875!
        '
        'txtFemale
        '
        Me.txtFemale.DataField = "Female"
        Me.txtFemale.Height = 0.1666667!
        Me.txtFemale.Left = 1.229167!
        Me.txtFemale.Name = "txtFemale"
        Me.txtFemale.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFemale.Tag = "Source=Gender"
        Me.txtFemale.Text = "Female"
        Me.txtFemale.Top = 0.2083333!
        Me.txtFemale.Width = 0.1875!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.1666667!
        Me.txtBirthDate.Left = 1.416667!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-size: 7.5pt; font-weight: normal; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.txtBirthDate.Tag = "Source=Birthdate"
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.2083333!
        Me.txtBirthDate.Width = 0.5833333!
        '
        'txtrMonHours
        '
        Me.txtrMonHours.DataField = "rMonHours"
        Me.txtrMonHours.Height = 0.15625!
        Me.txtrMonHours.Left = 5.916667!
        Me.txtrMonHours.Name = "txtrMonHours"
        Me.txtrMonHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrMonHours.Tag = "Source=rMonday"
        Me.txtrMonHours.Text = "rMonHours"
        Me.txtrMonHours.Top = 0.1666667!
        Me.txtrMonHours.Width = 0.2916667!
        '
        'txtrTueHours
        '
        Me.txtrTueHours.DataField = "rTueHours"
        Me.txtrTueHours.Height = 0.15625!
        Me.txtrTueHours.Left = 6.208333!
        Me.txtrTueHours.Name = "txtrTueHours"
        Me.txtrTueHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrTueHours.Tag = "Source=rTuesday"
        Me.txtrTueHours.Text = "rTueHours"
        Me.txtrTueHours.Top = 0.1666667!
        Me.txtrTueHours.Width = 0.2916667!
        '
        'txtrWedHours
        '
        Me.txtrWedHours.DataField = "rWedHours"
        Me.txtrWedHours.Height = 0.15625!
        Me.txtrWedHours.Left = 6.5!
        Me.txtrWedHours.Name = "txtrWedHours"
        Me.txtrWedHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrWedHours.Tag = "Source=rWednesday"
        Me.txtrWedHours.Text = "rWedHours"
        Me.txtrWedHours.Top = 0.1666667!
        Me.txtrWedHours.Width = 0.2916667!
        '
        'txtrThuHours
        '
        Me.txtrThuHours.DataField = "rThuHours"
        Me.txtrThuHours.Height = 0.15625!
        Me.txtrThuHours.Left = 6.791667!
        Me.txtrThuHours.Name = "txtrThuHours"
        Me.txtrThuHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrThuHours.Tag = "Source=rThursday"
        Me.txtrThuHours.Text = "rThuHours"
        Me.txtrThuHours.Top = 0.1666667!
        Me.txtrThuHours.Width = 0.2916667!
        '
        'txtrFriHours
        '
        Me.txtrFriHours.DataField = "rFriHours"
        Me.txtrFriHours.Height = 0.15625!
        Me.txtrFriHours.Left = 7.083333!
        Me.txtrFriHours.Name = "txtrFriHours"
        Me.txtrFriHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrFriHours.Tag = "Source=rFriday"
        Me.txtrFriHours.Text = "rFriHours"
        Me.txtrFriHours.Top = 0.1666667!
        Me.txtrFriHours.Width = 0.2916667!
        '
        'txtrSatHours
        '
        Me.txtrSatHours.DataField = "rSatHours"
        Me.txtrSatHours.Height = 0.15625!
        Me.txtrSatHours.Left = 7.375!
        Me.txtrSatHours.Name = "txtrSatHours"
        Me.txtrSatHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrSatHours.Tag = "Source=rSaturday"
        Me.txtrSatHours.Text = "rSatHours"
        Me.txtrSatHours.Top = 0.1666667!
        Me.txtrSatHours.Width = 0.2916667!
        '
        'txtrSunHours
        '
        Me.txtrSunHours.DataField = "rSunHours"
        Me.txtrSunHours.Height = 0.15625!
        Me.txtrSunHours.Left = 7.666667!
        Me.txtrSunHours.Name = "txtrSunHours"
        Me.txtrSunHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtrSunHours.Tag = "Source=rSunday"
        Me.txtrSunHours.Text = "rSunHours"
        Me.txtrSunHours.Top = 0.1666667!
        Me.txtrSunHours.Width = 0.3333333!
        '
        'txtvSunHours
        '
        Me.txtvSunHours.DataField = "vSunHours"
        Me.txtvSunHours.Height = 0.15625!
        Me.txtvSunHours.Left = 7.666667!
        Me.txtvSunHours.Name = "txtvSunHours"
        Me.txtvSunHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvSunHours.Tag = "Source=vSunday"
        Me.txtvSunHours.Text = "vSunHours"
        Me.txtvSunHours.Top = 0.5416667!
        Me.txtvSunHours.Width = 0.3333333!
        '
        'txtvSatHours
        '
        Me.txtvSatHours.DataField = "vSatHours"
        Me.txtvSatHours.Height = 0.15625!
        Me.txtvSatHours.Left = 7.375!
        Me.txtvSatHours.Name = "txtvSatHours"
        Me.txtvSatHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvSatHours.Tag = "Source=vSaturday"
        Me.txtvSatHours.Text = "vSatHours"
        Me.txtvSatHours.Top = 0.5416667!
        Me.txtvSatHours.Width = 0.2916667!
        '
        'txtvFriHours
        '
        Me.txtvFriHours.DataField = "vFriHours"
        Me.txtvFriHours.Height = 0.15625!
        Me.txtvFriHours.Left = 7.083333!
        Me.txtvFriHours.Name = "txtvFriHours"
        Me.txtvFriHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvFriHours.Tag = "Source=vFriday"
        Me.txtvFriHours.Text = "vFriHours"
        Me.txtvFriHours.Top = 0.5416667!
        Me.txtvFriHours.Width = 0.2916667!
        '
        'txtvThuHours
        '
        Me.txtvThuHours.DataField = "vThuHours"
        Me.txtvThuHours.Height = 0.15625!
        Me.txtvThuHours.Left = 6.791667!
        Me.txtvThuHours.Name = "txtvThuHours"
        Me.txtvThuHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvThuHours.Tag = "Source=vThursday"
        Me.txtvThuHours.Text = "vThuHours"
        Me.txtvThuHours.Top = 0.5416667!
        Me.txtvThuHours.Width = 0.2916667!
        '
        'txtvWedHours
        '
        Me.txtvWedHours.DataField = "vWedHours"
        Me.txtvWedHours.Height = 0.15625!
        Me.txtvWedHours.Left = 6.5!
        Me.txtvWedHours.Name = "txtvWedHours"
        Me.txtvWedHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvWedHours.Tag = "Source=vWednesday"
        Me.txtvWedHours.Text = "vWedHours"
        Me.txtvWedHours.Top = 0.5416667!
        Me.txtvWedHours.Width = 0.2916667!
        '
        'txtvTueHours
        '
        Me.txtvTueHours.DataField = "vTueHours"
        Me.txtvTueHours.Height = 0.15625!
        Me.txtvTueHours.Left = 6.208333!
        Me.txtvTueHours.Name = "txtvTueHours"
        Me.txtvTueHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvTueHours.Tag = "Source=vTuesday"
        Me.txtvTueHours.Text = "vTueHours"
        Me.txtvTueHours.Top = 0.5416667!
        Me.txtvTueHours.Width = 0.2916667!
        '
        'txtvMonHours
        '
        Me.txtvMonHours.DataField = "vMonHours"
        Me.txtvMonHours.Height = 0.15625!
        Me.txtvMonHours.Left = 5.916667!
        Me.txtvMonHours.Name = "txtvMonHours"
        Me.txtvMonHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtvMonHours.Tag = "Source=vMonday"
        Me.txtvMonHours.Text = "vMonHours"
        Me.txtvMonHours.Top = 0.5416667!
        Me.txtvMonHours.Width = 0.2916667!
        '
        'txtSpecialNeedCode
        '
        Me.txtSpecialNeedCode.DataField = "SpecialNeedCode"
        Me.txtSpecialNeedCode.Height = 0.2083333!
        Me.txtSpecialNeedCode.Left = 2.041667!
        Me.txtSpecialNeedCode.Name = "txtSpecialNeedCode"
        Me.txtSpecialNeedCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSpecialNeedCode.Tag = "Source=SpecialNeedCode"
        Me.txtSpecialNeedCode.Text = "SpecialNeedCode"
        Me.txtSpecialNeedCode.Top = 0.2083333!
        Me.txtSpecialNeedCode.Width = 0.375!
        '
        'txtNativeLanguageCode
        '
        Me.txtNativeLanguageCode.DataField = "NativeLanguageCode"
        Me.txtNativeLanguageCode.Height = 0.2083333!
        Me.txtNativeLanguageCode.Left = 3.172!
        Me.txtNativeLanguageCode.Name = "txtNativeLanguageCode"
        Me.txtNativeLanguageCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtNativeLanguageCode.Tag = "Source=NativeLanguageCode"
        Me.txtNativeLanguageCode.Text = "NativeLanguageCode"
        Me.txtNativeLanguageCode.Top = 0.2083333!
        Me.txtNativeLanguageCode.Width = 0.2950001!
        '
        'Label373
        '
        Me.Label373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Height = 0.3333333!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 3.875!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label373.Tag = ""
        Me.Label373.Text = "Provider/Site Name"
        Me.Label373.Top = 0.4166667!
        Me.Label373.Width = 1.833333!
        '
        'txtProviderTypeCode
        '
        Me.txtProviderTypeCode.DataField = "ProviderTypeCode"
        Me.txtProviderTypeCode.Height = 0.15625!
        Me.txtProviderTypeCode.Left = 4.5!
        Me.txtProviderTypeCode.Name = "txtProviderTypeCode"
        Me.txtProviderTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderTypeCode.Tag = "Source=ProviderTypeCode"
        Me.txtProviderTypeCode.Text = "ProviderTypeCode"
        Me.txtProviderTypeCode.Top = 0.2083333!
        Me.txtProviderTypeCode.Width = 1.166667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.15625!
        Me.txtProviderName.Left = 3.917!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtProviderName.Tag = "Source=ProviderName"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.5416667!
        Me.txtProviderName.Width = 1.749667!
        '
        'Label376
        '
        Me.Label376.Height = 0.3645833!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 5.708333!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; vertical-a" &
    "lign: middle"
        Me.Label376.Tag = ""
        Me.Label376.Text = "S"
        Me.Label376.Top = 0.04166667!
        Me.Label376.Width = 0.2083333!
        '
        'Label377
        '
        Me.Label377.Height = 0.3229167!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 5.708333!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; vertical-a" &
    "lign: middle"
        Me.Label377.Tag = ""
        Me.Label377.Text = "V"
        Me.Label377.Top = 0.4166667!
        Me.Label377.Width = 0.2083333!
        '
        'Line378
        '
        Me.Line378.Height = 0!
        Me.Line378.Left = 5.708333!
        Me.Line378.LineWeight = 0!
        Me.Line378.Name = "Line378"
        Me.Line378.Tag = ""
        Me.Line378.Top = 0.4166667!
        Me.Line378.Width = 2.291667!
        Me.Line378.X1 = 5.708333!
        Me.Line378.X2 = 8!
        Me.Line378.Y1 = 0.4166667!
        Me.Line378.Y2 = 0.4166667!
        '
        'Line386
        '
        Me.Line386.Height = 0.75!
        Me.Line386.Left = 2.416667!
        Me.Line386.LineWeight = 0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 0!
        Me.Line386.Width = 0!
        Me.Line386.X1 = 2.416667!
        Me.Line386.X2 = 2.416667!
        Me.Line386.Y1 = 0!
        Me.Line386.Y2 = 0.75!
        '
        'Line387
        '
        Me.Line387.Height = 0.75!
        Me.Line387.Left = 2.791667!
        Me.Line387.LineWeight = 0!
        Me.Line387.Name = "Line387"
        Me.Line387.Tag = ""
        Me.Line387.Top = 0!
        Me.Line387.Width = 0!
        Me.Line387.X1 = 2.791667!
        Me.Line387.X2 = 2.791667!
        Me.Line387.Y1 = 0!
        Me.Line387.Y2 = 0.75!
        '
        'Line388
        '
        Me.Line388.Height = 0.75!
        Me.Line388.Left = 3.48!
        Me.Line388.LineWeight = 0!
        Me.Line388.Name = "Line388"
        Me.Line388.Tag = ""
        Me.Line388.Top = 0!
        Me.Line388.Width = 0!
        Me.Line388.X1 = 3.48!
        Me.Line388.X2 = 3.48!
        Me.Line388.Y1 = 0!
        Me.Line388.Y2 = 0.75!
        '
        'Line389
        '
        Me.Line389.Height = 0.75!
        Me.Line389.Left = 1.416667!
        Me.Line389.LineWeight = 0!
        Me.Line389.Name = "Line389"
        Me.Line389.Tag = ""
        Me.Line389.Top = 0!
        Me.Line389.Width = 0!
        Me.Line389.X1 = 1.416667!
        Me.Line389.X2 = 1.416667!
        Me.Line389.Y1 = 0!
        Me.Line389.Y2 = 0.75!
        '
        'Line390
        '
        Me.Line390.Height = 0.75!
        Me.Line390.Left = 5.916667!
        Me.Line390.LineWeight = 0!
        Me.Line390.Name = "Line390"
        Me.Line390.Tag = ""
        Me.Line390.Top = 0!
        Me.Line390.Width = 0!
        Me.Line390.X1 = 5.916667!
        Me.Line390.X2 = 5.916667!
        Me.Line390.Y1 = 0!
        Me.Line390.Y2 = 0.75!
        '
        'Line391
        '
        Me.Line391.Height = 0.75!
        Me.Line391.Left = 6.208333!
        Me.Line391.LineWeight = 0!
        Me.Line391.Name = "Line391"
        Me.Line391.Tag = ""
        Me.Line391.Top = 0!
        Me.Line391.Width = 0!
        Me.Line391.X1 = 6.208333!
        Me.Line391.X2 = 6.208333!
        Me.Line391.Y1 = 0!
        Me.Line391.Y2 = 0.75!
        '
        'Line392
        '
        Me.Line392.Height = 0.75!
        Me.Line392.Left = 6.5!
        Me.Line392.LineWeight = 0!
        Me.Line392.Name = "Line392"
        Me.Line392.Tag = ""
        Me.Line392.Top = 0!
        Me.Line392.Width = 0!
        Me.Line392.X1 = 6.5!
        Me.Line392.X2 = 6.5!
        Me.Line392.Y1 = 0!
        Me.Line392.Y2 = 0.75!
        '
        'Line393
        '
        Me.Line393.Height = 0.75!
        Me.Line393.Left = 6.791667!
        Me.Line393.LineWeight = 0!
        Me.Line393.Name = "Line393"
        Me.Line393.Tag = ""
        Me.Line393.Top = 0!
        Me.Line393.Width = 0!
        Me.Line393.X1 = 6.791667!
        Me.Line393.X2 = 6.791667!
        Me.Line393.Y1 = 0!
        Me.Line393.Y2 = 0.75!
        '
        'Line394
        '
        Me.Line394.Height = 0.75!
        Me.Line394.Left = 7.083333!
        Me.Line394.LineWeight = 0!
        Me.Line394.Name = "Line394"
        Me.Line394.Tag = ""
        Me.Line394.Top = 0!
        Me.Line394.Width = 0!
        Me.Line394.X1 = 7.083333!
        Me.Line394.X2 = 7.083333!
        Me.Line394.Y1 = 0!
        Me.Line394.Y2 = 0.75!
        '
        'Line395
        '
        Me.Line395.Height = 0.75!
        Me.Line395.Left = 7.375!
        Me.Line395.LineWeight = 0!
        Me.Line395.Name = "Line395"
        Me.Line395.Tag = ""
        Me.Line395.Top = 0!
        Me.Line395.Width = 0!
        Me.Line395.X1 = 7.375!
        Me.Line395.X2 = 7.375!
        Me.Line395.Y1 = 0!
        Me.Line395.Y2 = 0.75!
        '
        'Line396
        '
        Me.Line396.Height = 0.75!
        Me.Line396.Left = 7.666667!
        Me.Line396.LineWeight = 0!
        Me.Line396.Name = "Line396"
        Me.Line396.Tag = ""
        Me.Line396.Top = 0!
        Me.Line396.Width = 0!
        Me.Line396.X1 = 7.666667!
        Me.Line396.X2 = 7.666667!
        Me.Line396.Y1 = 0!
        Me.Line396.Y2 = 0.75!
        '
        'Line397
        '
        Me.Line397.Height = 0.4166667!
        Me.Line397.Left = 4.458333!
        Me.Line397.LineWeight = 0!
        Me.Line397.Name = "Line397"
        Me.Line397.Tag = ""
        Me.Line397.Top = 0!
        Me.Line397.Width = 0!
        Me.Line397.X1 = 4.458333!
        Me.Line397.X2 = 4.458333!
        Me.Line397.Y1 = 0!
        Me.Line397.Y2 = 0.4166667!
        '
        'txtEthnicityCode
        '
        Me.txtEthnicityCode.DataField = "Ethnicity"
        Me.txtEthnicityCode.Height = 0.2083333!
        Me.txtEthnicityCode.Left = 2.458333!
        Me.txtEthnicityCode.Name = "txtEthnicityCode"
        Me.txtEthnicityCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEthnicityCode.Tag = "Source=EthnicityCode"
        Me.txtEthnicityCode.Text = "Ethnicity"
        Me.txtEthnicityCode.Top = 0.2083333!
        Me.txtEthnicityCode.Width = 0.25!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.15625!
        Me.txtProgramCode.Left = 3.916667!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtProgramCode.Tag = "Source=ProgramCode"
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0.2083333!
        Me.txtProgramCode.Width = 0.5!
        '
        'Line402
        '
        Me.Line402.Height = 0.5!
        Me.Line402.Left = 2.042!
        Me.Line402.LineWeight = 0!
        Me.Line402.Name = "Line402"
        Me.Line402.Tag = ""
        Me.Line402.Top = 0!
        Me.Line402.Width = 0!
        Me.Line402.X1 = 2.042!
        Me.Line402.X2 = 2.042!
        Me.Line402.Y1 = 0!
        Me.Line402.Y2 = 0.5!
        '
        'Line403
        '
        Me.Line403.Height = 0.5!
        Me.Line403.Left = 0!
        Me.Line403.LineWeight = 0!
        Me.Line403.Name = "Line403"
        Me.Line403.Tag = ""
        Me.Line403.Top = 0!
        Me.Line403.Width = 0!
        Me.Line403.X1 = 0!
        Me.Line403.X2 = 0!
        Me.Line403.Y1 = 0!
        Me.Line403.Y2 = 0.5!
        '
        'Line404
        '
        Me.Line404.Height = 0!
        Me.Line404.Left = 0!
        Me.Line404.LineWeight = 2!
        Me.Line404.Name = "Line404"
        Me.Line404.Tag = ""
        Me.Line404.Top = 0.75!
        Me.Line404.Width = 8!
        Me.Line404.X1 = 0!
        Me.Line404.X2 = 8!
        Me.Line404.Y1 = 0.75!
        Me.Line404.Y2 = 0.75!
        '
        'Line412
        '
        Me.Line412.Height = 0.75!
        Me.Line412.Left = 8!
        Me.Line412.LineWeight = 0!
        Me.Line412.Name = "Line412"
        Me.Line412.Tag = ""
        Me.Line412.Top = 0!
        Me.Line412.Width = 0!
        Me.Line412.X1 = 8!
        Me.Line412.X2 = 8!
        Me.Line412.Y1 = 0!
        Me.Line412.Y2 = 0.75!
        '
        'Line414
        '
        Me.Line414.Height = 0.75!
        Me.Line414.Left = 5.708333!
        Me.Line414.LineWeight = 0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0!
        Me.Line414.X1 = 5.708333!
        Me.Line414.X2 = 5.708333!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.75!
        '
        'Line415
        '
        Me.Line415.Height = 0.75!
        Me.Line415.Left = 0!
        Me.Line415.LineWeight = 0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0!
        Me.Line415.X1 = 0!
        Me.Line415.X2 = 0!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.75!
        '
        'Line417
        '
        Me.Line417.Height = 0.7604167!
        Me.Line417.Left = 2.042!
        Me.Line417.LineWeight = 2!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 0!
        Me.Line417.Width = 0!
        Me.Line417.X1 = 2.042!
        Me.Line417.X2 = 2.042!
        Me.Line417.Y1 = 0!
        Me.Line417.Y2 = 0.7604167!
        '
        'Line420
        '
        Me.Line420.Height = 0.7604167!
        Me.Line420.Left = 3.875!
        Me.Line420.LineWeight = 2!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0!
        Me.Line420.Width = 0!
        Me.Line420.X1 = 3.875!
        Me.Line420.X2 = 3.875!
        Me.Line420.Y1 = 0!
        Me.Line420.Y2 = 0.7604167!
        '
        'Line422
        '
        Me.Line422.Height = 0.7604167!
        Me.Line422.Left = 5.708333!
        Me.Line422.LineWeight = 2!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 5.708333!
        Me.Line422.X2 = 5.708333!
        Me.Line422.Y1 = 0!
        Me.Line422.Y2 = 0.7604167!
        '
        'Text430
        '
        Me.Text430.DataField = "RaceDescription"
        Me.Text430.Height = 0.2083333!
        Me.Text430.Left = 2.833333!
        Me.Text430.Name = "Text430"
        Me.Text430.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text430.Tag = ""
        Me.Text430.Text = Nothing
        Me.Text430.Top = 0.2083333!
        Me.Text430.Width = 0.25!
        '
        'Line431
        '
        Me.Line431.Height = 0.75!
        Me.Line431.Left = 3.166667!
        Me.Line431.LineWeight = 0!
        Me.Line431.Name = "Line431"
        Me.Line431.Tag = ""
        Me.Line431.Top = 0!
        Me.Line431.Width = 0!
        Me.Line431.X1 = 3.166667!
        Me.Line431.X2 = 3.166667!
        Me.Line431.Y1 = 0!
        Me.Line431.Y2 = 0.75!
        '
        'Line441
        '
        Me.Line441.Height = 0.75!
        Me.Line441.Left = 1.229167!
        Me.Line441.LineWeight = 0!
        Me.Line441.Name = "Line441"
        Me.Line441.Tag = ""
        Me.Line441.Top = 0!
        Me.Line441.Width = 0!
        Me.Line441.X1 = 1.229167!
        Me.Line441.X2 = 1.229167!
        Me.Line441.Y1 = 0!
        Me.Line441.Y2 = 0.75!
        '
        'chkLimitedEnglish
        '
        Me.chkLimitedEnglish.DataField = "LimitedEnglish"
        Me.chkLimitedEnglish.Height = 0.145!
        Me.chkLimitedEnglish.Left = 3.609!
        Me.chkLimitedEnglish.Name = "chkLimitedEnglish"
        Me.chkLimitedEnglish.Style = ""
        Me.chkLimitedEnglish.Text = ""
        Me.chkLimitedEnglish.Top = 0.208!
        Me.chkLimitedEnglish.Width = 0.1349998!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "MiddleName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "MiddleName"
        Me.TextBox1.Top = 0.24!
        Me.TextBox1.Width = 1.041667!
        '
        'Line439
        '
        Me.Line439.Height = 0.75!
        Me.Line439.Left = 1.041667!
        Me.Line439.LineWeight = 0!
        Me.Line439.Name = "Line439"
        Me.Line439.Tag = ""
        Me.Line439.Top = 0!
        Me.Line439.Width = 0!
        Me.Line439.X1 = 1.041667!
        Me.Line439.X2 = 1.041667!
        Me.Line439.Y1 = 0!
        Me.Line439.Y2 = 0.75!
        '
        'txtRegularHours
        '
        Me.txtRegularHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.DataField = "RegularHours"
        Me.txtRegularHours.Height = 0.406!
        Me.txtRegularHours.Left = 5.917!
        Me.txtRegularHours.Name = "txtRegularHours"
        Me.txtRegularHours.OutputFormat = resources.GetString("txtRegularHours.OutputFormat")
        Me.txtRegularHours.Style = "background-color: White; font-family: Arial; font-size: 6pt; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtRegularHours.Text = "txtRegularHours"
        Me.txtRegularHours.Top = 0!
        Me.txtRegularHours.Visible = False
        Me.txtRegularHours.Width = 2.082999!
        '
        'txtVacationHours
        '
        Me.txtVacationHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.DataField = "VacationHours"
        Me.txtVacationHours.Height = 0.333!
        Me.txtVacationHours.Left = 5.917!
        Me.txtVacationHours.Name = "txtVacationHours"
        Me.txtVacationHours.OutputFormat = resources.GetString("txtVacationHours.OutputFormat")
        Me.txtVacationHours.Style = "background-color: White; font-family: Arial; font-size: 6pt; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtVacationHours.Text = "txtVacationHours"
        Me.txtVacationHours.Top = 0.417!
        Me.txtVacationHours.Visible = False
        Me.txtVacationHours.Width = 2.083416!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label29, Me.Label3, Me.Label31, Me.Label7, Me.Label10, Me.Label15, Me.Label28, Me.Label428, Me.Label21, Me.Label18, Me.Label432, Me.Label22, Me.Label19, Me.Label14, Me.Label11, Me.Label4, Me.Label33, Me.Label40, Me.Label16, Me.Label26, Me.Label8, Me.Label13, Me.Label17, Me.Label20, Me.Line25, Me.Label30, Me.Label32, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label39, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label100, Me.Label12, Me.Line107, Me.Line108, Me.Line421, Me.Line426, Me.Line436, Me.Line437, Me.Line438, Me.Label1, Me.Label2, Me.Label0, Me.Label24, Me.Label38})
        Me.ReportHeader.Height = 1.209!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label29
        '
        Me.Label29.Height = 0.2916667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.166667!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Native" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Language"
        Me.Label29.Top = 0.38525!
        Me.Label29.Width = 0.7083333!
        '
        'Label3
        '
        Me.Label3.Height = 0.08!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.611!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 5pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "ONLY"
        Me.Label3.Top = 1.038!
        Me.Label3.Width = 0.2239997!
        '
        'Label31
        '
        Me.Label31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Height = 0.5314167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 3.48!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 5.25pt; font-weight: normal; text-align: center; ddo-cha" &
    "r-set: 0"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Child is English Learner(School age          ) "
        Me.Label31.Top = 0.6769166!
        Me.Label31.Width = 0.3949997!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.384186E-07!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "(1)"
        Me.Label7.Top = 0.229!
        Me.Label7.Width = 1.041667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.041667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "(2)"
        Me.Label10.Top = 0.229!
        Me.Label10.Width = 0.375!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.417!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "(3)"
        Me.Label15.Top = 0.229!
        Me.Label15.Width = 0.625333!
        '
        'Label28
        '
        Me.Label28.Height = 0.15625!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.421528!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "(7)"
        Me.Label28.Top = 0.229!
        Me.Label28.Width = 0.1875!
        '
        'Label428
        '
        Me.Label428.Height = 0.1666667!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 2.796528!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label428.Tag = ""
        Me.Label428.Text = "(6)"
        Me.Label428.Top = 0.229!
        Me.Label428.Width = 0.375!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.416667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label21.Tag = ""
        Me.Label21.Text = "(5)"
        Me.Label21.Top = 0.229!
        Me.Label21.Width = 0.375!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.042!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "(4)"
        Me.Label18.Top = 0.229!
        Me.Label18.Width = 0.3746667!
        '
        'Label432
        '
        Me.Label432.Height = 0.9793333!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 2.911806!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label432.Tag = ""
        Me.Label432.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label432.Top = 0.229!
        Me.Label432.Width = 0.1354167!
        '
        'Label22
        '
        Me.Label22.Height = 0.8126667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 2.416667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 5pt; font-weight: normal; " &
    "text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y"
        Me.Label22.Top = 0.3956666!
        Me.Label22.Width = 0.375!
        '
        'Label19
        '
        Me.Label19.Height = 0.625!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.042!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Adjust-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor Code"
        Me.Label19.Top = 0.4373333!
        Me.Label19.Width = 0.3746667!
        '
        'Label14
        '
        Me.Label14.Height = 0.3333333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.416667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Birth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label14.Top = 0.4373333!
        Me.Label14.Width = 0.625333!
        '
        'Label11
        '
        Me.Label11.Height = 0.15625!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.041667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Gender"
        Me.Label11.Top = 0.479!
        Me.Label11.Width = 0.375!
        '
        'Label4
        '
        Me.Label4.Height = 0.5!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.384186E-07!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Full Name of Child Including Middle Initial"
        Me.Label4.Top = 0.3956666!
        Me.Label4.Width = 1.041667!
        '
        'Label33
        '
        Me.Label33.Height = 0.5416667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.875!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Me.Label33.Top = 0.4373333!
        Me.Label33.Width = 0.5833333!
        '
        'Label40
        '
        Me.Label40.Height = 0.3333333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.708333!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Hours of Care per Day "
        Me.Label40.Top = 0.4373333!
        Me.Label40.Width = 2.291667!
        '
        'Label16
        '
        Me.Label16.Height = 0.1458333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.416667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center"
        Me.Label16.Tag = ""
        Me.Label16.Text = "MM/DD/YYYY"
        Me.Label16.Top = 0.854!
        Me.Label16.Width = 0.5729167!
        '
        'Label26
        '
        Me.Label26.Height = 0.9793333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.042!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = ""
        Me.Label26.Top = 0.229!
        Me.Label26.Width = 0.3746667!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.9793333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.041667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = ""
        Me.Label8.Top = 0.229!
        Me.Label8.Width = 0.375!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.4376667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.229167!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "F"
        Me.Label13.Top = 0.7706666!
        Me.Label13.Width = 0.1875!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.9793333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.042!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = ""
        Me.Label17.Top = 0.229!
        Me.Label17.Width = 0.3746667!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.9793333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.416667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = ""
        Me.Label20.Top = 0.229!
        Me.Label20.Width = 0.375!
        '
        'Line25
        '
        Me.Line25.Height = 0.0003334284!
        Me.Line25.Left = 1.427083!
        Me.Line25.LineWeight = 0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.7706666!
        Me.Line25.Width = 0.614917!
        Me.Line25.X1 = 1.427083!
        Me.Line25.X2 = 2.042!
        Me.Line25.Y1 = 0.7706666!
        Me.Line25.Y2 = 0.771!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.5314167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.166667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Lan-guage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Me.Label30.Top = 0.6769166!
        Me.Label30.Width = 0.31!
        '
        'Label32
        '
        Me.Label32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.9793333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.875!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label32.Tag = ""
        Me.Label32.Text = ""
        Me.Label32.Top = 0.229!
        Me.Label32.Width = 0.5833333!
        '
        'Label34
        '
        Me.Label34.Height = 0.15625!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 4.067361!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "(8)"
        Me.Label34.Top = 0.229!
        Me.Label34.Width = 0.1875!
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.9793333!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.458333!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = ""
        Me.Label35.Top = 0.229!
        Me.Label35.Width = 1.25!
        '
        'Label36
        '
        Me.Label36.Height = 0.15625!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 4.984028!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "(9)"
        Me.Label36.Top = 0.229!
        Me.Label36.Width = 0.1875!
        '
        'Label37
        '
        Me.Label37.Height = 0.5416667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.5!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Type of Care " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Me.Label37.Top = 0.4373333!
        Me.Label37.Width = 1.166667!
        '
        'Label39
        '
        Me.Label39.Height = 0.15625!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.702778!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label39.Tag = ""
        Me.Label39.Text = "(10)"
        Me.Label39.Top = 0.229!
        Me.Label39.Width = 0.25!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.396!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 5.916667!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "M"
        Me.Label41.Top = 0.8123333!
        Me.Label41.Width = 0.2916667!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.396!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.208333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "T"
        Me.Label42.Top = 0.8123333!
        Me.Label42.Width = 0.2916667!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.396!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.5!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label43.Tag = ""
        Me.Label43.Text = "W"
        Me.Label43.Top = 0.8123333!
        Me.Label43.Width = 0.2916667!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.396!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 6.791667!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label44.Tag = ""
        Me.Label44.Text = "TH"
        Me.Label44.Top = 0.8123333!
        Me.Label44.Width = 0.2916667!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.396!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 7.083333!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label45.Tag = ""
        Me.Label45.Text = "F"
        Me.Label45.Top = 0.8123333!
        Me.Label45.Width = 0.2916667!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.396!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 7.375!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label46.Tag = ""
        Me.Label46.Text = "SA"
        Me.Label46.Top = 0.8123333!
        Me.Label46.Width = 0.2916667!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.396!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 7.666667!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label47.Tag = ""
        Me.Label47.Text = "SU"
        Me.Label47.Top = 0.8123333!
        Me.Label47.Width = 0.3333333!
        '
        'Label100
        '
        Me.Label100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.396!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 5.708333!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label100.Tag = ""
        Me.Label100.Text = ""
        Me.Label100.Top = 0.8123333!
        Me.Label100.Width = 0.2083333!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.4376667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.041667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "M"
        Me.Label12.Top = 0.7706666!
        Me.Label12.Width = 0.1875!
        '
        'Line107
        '
        Me.Line107.Height = 1.041333!
        Me.Line107.Left = 0!
        Me.Line107.LineWeight = 0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 0.1666667!
        Me.Line107.Width = 0!
        Me.Line107.X1 = 0!
        Me.Line107.X2 = 0!
        Me.Line107.Y1 = 0.1666667!
        Me.Line107.Y2 = 1.208!
        '
        'Line108
        '
        Me.Line108.Height = 0!
        Me.Line108.Left = 2.384186E-07!
        Me.Line108.LineWeight = 0!
        Me.Line108.Name = "Line108"
        Me.Line108.Tag = ""
        Me.Line108.Top = 1.208333!
        Me.Line108.Width = 1.166667!
        Me.Line108.X1 = 2.384186E-07!
        Me.Line108.X2 = 1.166667!
        Me.Line108.Y1 = 1.208333!
        Me.Line108.Y2 = 1.208333!
        '
        'Line421
        '
        Me.Line421.Height = 0.916666!
        Me.Line421.Left = 5.708333!
        Me.Line421.LineWeight = 2!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0.229!
        Me.Line421.Width = 0!
        Me.Line421.X1 = 5.708333!
        Me.Line421.X2 = 5.708333!
        Me.Line421.Y1 = 0.229!
        Me.Line421.Y2 = 1.145666!
        '
        'Line426
        '
        Me.Line426.Height = 0.1666667!
        Me.Line426.Left = 2.042!
        Me.Line426.LineWeight = 2!
        Me.Line426.Name = "Line426"
        Me.Line426.Tag = ""
        Me.Line426.Top = 0.07300001!
        Me.Line426.Width = 0!
        Me.Line426.X1 = 2.042!
        Me.Line426.X2 = 2.042!
        Me.Line426.Y1 = 0.07300001!
        Me.Line426.Y2 = 0.2396667!
        '
        'Line436
        '
        Me.Line436.Height = 0!
        Me.Line436.Left = 2.792!
        Me.Line436.LineWeight = 0!
        Me.Line436.Name = "Line436"
        Me.Line436.Tag = ""
        Me.Line436.Top = 1.208333!
        Me.Line436.Width = 0.375!
        Me.Line436.X1 = 2.792!
        Me.Line436.X2 = 3.167!
        Me.Line436.Y1 = 1.208333!
        Me.Line436.Y2 = 1.208333!
        '
        'Line437
        '
        Me.Line437.Height = 0!
        Me.Line437.Left = 2.384186E-07!
        Me.Line437.LineWeight = 2!
        Me.Line437.Name = "Line437"
        Me.Line437.Tag = ""
        Me.Line437.Top = 1.208333!
        Me.Line437.Width = 8!
        Me.Line437.X1 = 2.384186E-07!
        Me.Line437.X2 = 8!
        Me.Line437.Y1 = 1.208333!
        Me.Line437.Y2 = 1.208333!
        '
        'Line438
        '
        Me.Line438.Height = 0.4479167!
        Me.Line438.Left = 3.166667!
        Me.Line438.LineWeight = 0!
        Me.Line438.Name = "Line438"
        Me.Line438.Tag = ""
        Me.Line438.Top = 0.2394166!
        Me.Line438.Width = 0!
        Me.Line438.X1 = 3.166667!
        Me.Line438.X2 = 3.166667!
        Me.Line438.Y1 = 0.2394166!
        Me.Line438.Y2 = 0.6873333!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.229!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.042!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Complete only for children served by your agency"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.833!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.229!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.875!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "For children enrolled in more than one program or site use additional lines as ne" &
    "eded"
        Me.Label2.Top = 0!
        Me.Label2.Width = 4.125!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.229!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Complete for all children residing in the home"
        Me.Label0.Top = 0!
        Me.Label0.Width = 2.042!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.9793333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.417!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = ""
        Me.Label24.Top = 0.229!
        Me.Label24.Width = 0.625!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.9793333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.708333!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label38.Tag = ""
        Me.Label38.Text = ""
        Me.Label38.Top = 0.229!
        Me.Label38.Width = 2.291667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0002496634!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'MELRATIA9600Report_Child
        '
        Me.MasterReport = False
        OleDBDataSource1.CommandTimeout = 0
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.020834!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFemale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialNeedCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNativeLanguageCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicityCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text430, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLimitedEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
