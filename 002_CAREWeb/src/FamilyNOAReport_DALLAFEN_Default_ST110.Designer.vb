<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyNOAReport_DALLAFEN_Default_ST110
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST110))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label500 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label501 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyNameCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label547 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label489 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label546 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label553 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label573 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label580 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line596 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label598 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySpecialistPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label533 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label534 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label535 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label537 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line539 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line540 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNOASpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOASpecialistPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOASpecialistExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilySpecialistExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line600 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyNameCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label580, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialistPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOASpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOASpecialistPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOASpecialistExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label500, Me.Label501, Me.txtNOADate, Me.txtFamilyNameCaseNumber, Me.txtAddress, Me.txtCityStateZipCode, Me.txtFamilyName, Me.TextBox1, Me.Picture1})
        Me.GroupHeader1.Height = 2.947933!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label500
        '
        Me.Label500.Height = 0.1666667!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 0.1043334!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label500.Tag = ""
        Me.Label500.Text = "RE:  CalWORKs Child Care Application Acknowledgement"
        Me.Label500.Top = 2.197933!
        Me.Label500.Width = 3.15625!
        '
        'Label501
        '
        Me.Label501.Height = 0.1666667!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 0.1043334!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Dear"
        Me.Label501.Top = 2.531267!
        Me.Label501.Width = 0.28125!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 0.146!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.9479333!
        Me.txtNOADate.Width = 1.375!
        '
        'txtFamilyNameCaseNumber
        '
        Me.txtFamilyNameCaseNumber.DataField = "FamilyNameCaseNumber"
        Me.txtFamilyNameCaseNumber.Height = 0.1666667!
        Me.txtFamilyNameCaseNumber.Left = 0.146!
        Me.txtFamilyNameCaseNumber.Name = "txtFamilyNameCaseNumber"
        Me.txtFamilyNameCaseNumber.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilyNameCaseNumber.Tag = ""
        Me.txtFamilyNameCaseNumber.Text = "FamilyNameCaseNumber"
        Me.txtFamilyNameCaseNumber.Top = 1.322933!
        Me.txtFamilyNameCaseNumber.Width = 3.114667!
        '
        'txtAddress
        '
        Me.txtAddress.DataField = "Address"
        Me.txtAddress.Height = 0.1666667!
        Me.txtAddress.Left = 0.146!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtAddress.Tag = ""
        Me.txtAddress.Text = "=[Address1] & "" "" & [Address2]"
        Me.txtAddress.Top = 1.4896!
        Me.txtAddress.Width = 3.114667!
        '
        'txtCityStateZipCode
        '
        Me.txtCityStateZipCode.DataField = "CityStateZip"
        Me.txtCityStateZipCode.Height = 0.1666667!
        Me.txtCityStateZipCode.Left = 0.146!
        Me.txtCityStateZipCode.Name = "txtCityStateZipCode"
        Me.txtCityStateZipCode.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtCityStateZipCode.Tag = ""
        Me.txtCityStateZipCode.Text = "=FixCityStateZip([City],[State],[ZipCode],True)"
        Me.txtCityStateZipCode.Top = 1.656267!
        Me.txtCityStateZipCode.Width = 3.114667!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.4376667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 2.531267!
        Me.txtFamilyName.Width = 7.458!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 6.229367!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: LightSeaGreen; color: Black; font-family: Times New Roman; font-" &
    "size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "LogoFile"
        Me.TextBox1.Top = 0.1145999!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.6667!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.0833!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 3.093966!
        Me.Picture1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Top = -5.681068E-08!
        Me.Picture1.Width = 1.9583!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ST1-10 (CalWORKs Child Care Application Acknowledgement)"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 4.0!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label547, Me.Label489, Me.Label546, Me.Label553, Me.Label562, Me.Label573, Me.Label580, Me.Label581, Me.Label582, Me.Label583, Me.Label590, Me.Label591, Me.Label592, Me.Label593, Me.txtFamilySpecialistName, Me.Line596, Me.Label598, Me.txtFamilySpecialistPhone, Me.Label602, Me.Label533, Me.Label534, Me.Label535, Me.Label536, Me.Label537, Me.Line538, Me.Line539, Me.Line540, Me.txtNOASpecialistName, Me.txtNOASpecialistPhone, Me.txtNOASpecialistExtension, Me.txtFamilySpecialistExtension, Me.Line600, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10})
        Me.GroupHeader2.Height = 7.03125!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label547
        '
        Me.Label547.Height = 0.6041667!
        Me.Label547.HyperLink = Nothing
        Me.Label547.Left = 0.5364584!
        Me.Label547.Name = "Label547"
        Me.Label547.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label547.Tag = ""
        Me.Label547.Text = resources.GetString("Label547.Text")
        Me.Label547.Top = 0.9166667!
        Me.Label547.Width = 7.260417!
        '
        'Label489
        '
        Me.Label489.Height = 0.4166667!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 0.09895842!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label489.Tag = ""
        Me.Label489.Text = resources.GetString("Label489.Text")
        Me.Label489.Top = 0.0!
        Me.Label489.Width = 7.791667!
        '
        'Label546
        '
        Me.Label546.Height = 0.15625!
        Me.Label546.HyperLink = Nothing
        Me.Label546.Left = 0.09895842!
        Me.Label546.Name = "Label546"
        Me.Label546.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label546.Tag = ""
        Me.Label546.Text = "Your request has been handled as follows:"
        Me.Label546.Top = 0.6979167!
        Me.Label546.Width = 2.541667!
        '
        'Label553
        '
        Me.Label553.Height = 0.1666667!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 0.5364584!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label553.Tag = ""
        Me.Label553.Text = "We have referred your request to:"
        Me.Label553.Top = 1.625!
        Me.Label553.Width = 1.9375!
        '
        'Label562
        '
        Me.Label562.Height = 0.4583333!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 0.5364584!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label562.Tag = ""
        Me.Label562.Text = resources.GetString("Label562.Text")
        Me.Label562.Top = 2.416667!
        Me.Label562.Width = 7.354167!
        '
        'Label573
        '
        Me.Label573.Height = 0.1666667!
        Me.Label573.HyperLink = Nothing
        Me.Label573.Left = 0.5364584!
        Me.Label573.Name = "Label573"
        Me.Label573.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label573.Tag = ""
        Me.Label573.Text = "We have determined that we need additional information by ____________________ as " &
    "follows:"
        Me.Label573.Top = 3.041667!
        Me.Label573.Width = 5.604167!
        '
        'Label580
        '
        Me.Label580.Height = 0.1666667!
        Me.Label580.HyperLink = Nothing
        Me.Label580.Left = 0.09895842!
        Me.Label580.Name = "Label580"
        Me.Label580.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label580.Tag = ""
        Me.Label580.Text = "There are several kinds of providers for you to choose from as follows:"
        Me.Label580.Top = 4.125!
        Me.Label580.Width = 3.833333!
        '
        'Label581
        '
        Me.Label581.Height = 0.1666667!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 0.5364584!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label581.Tag = ""
        Me.Label581.Text = "Licensed child care centers,"
        Me.Label581.Top = 4.375!
        Me.Label581.Width = 1.479167!
        '
        'Label582
        '
        Me.Label582.Height = 0.1666667!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 0.5364584!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Licensed family child care homes,"
        Me.Label582.Top = 4.625!
        Me.Label582.Width = 1.8125!
        '
        'Label583
        '
        Me.Label583.Height = 0.3333333!
        Me.Label583.HyperLink = Nothing
        Me.Label583.Left = 0.5364584!
        Me.Label583.Name = "Label583"
        Me.Label583.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label583.Tag = ""
        Me.Label583.Text = resources.GetString("Label583.Text")
        Me.Label583.Top = 4.875!
        Me.Label583.Width = 7.375!
        '
        'Label590
        '
        Me.Label590.Height = 0.3645833!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 0.3281251!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label590.Tag = ""
        Me.Label590.Text = "."
        Me.Label590.Top = 4.208333!
        Me.Label590.Width = 0.125!
        '
        'Label591
        '
        Me.Label591.Height = 0.3645833!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 0.3281251!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label591.Tag = ""
        Me.Label591.Text = "."
        Me.Label591.Top = 4.458333!
        Me.Label591.Width = 0.125!
        '
        'Label592
        '
        Me.Label592.Height = 0.3645833!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.3281251!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label592.Tag = ""
        Me.Label592.Text = "."
        Me.Label592.Top = 4.71875!
        Me.Label592.Width = 0.125!
        '
        'Label593
        '
        Me.Label593.Height = 0.2916667!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 0.09895842!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label593.Tag = ""
        Me.Label593.Text = "Child care providers may be paid up to the rate they charge or the rate based on y" &
    "our area's child care costs, whichever is less.  If you need help in finding a ch" &
    "ild care provider, please contact"
        Me.Label593.Top = 5.375!
        Me.Label593.Width = 7.510417!
        '
        'txtFamilySpecialistName
        '
        Me.txtFamilySpecialistName.DataField = "FamilySpecialistName"
        Me.txtFamilySpecialistName.Height = 0.1666667!
        Me.txtFamilySpecialistName.Left = 1.234375!
        Me.txtFamilySpecialistName.Name = "txtFamilySpecialistName"
        Me.txtFamilySpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilySpecialistName.Tag = ""
        Me.txtFamilySpecialistName.Text = "FamilySpecialistName"
        Me.txtFamilySpecialistName.Top = 5.520833!
        Me.txtFamilySpecialistName.Width = 1.697917!
        '
        'Line596
        '
        Me.Line596.Height = 0!
        Me.Line596.Left = 1.234375!
        Me.Line596.LineWeight = 0!
        Me.Line596.Name = "Line596"
        Me.Line596.Tag = ""
        Me.Line596.Top = 5.677083!
        Me.Line596.Width = 1.697917!
        Me.Line596.X1 = 1.234375!
        Me.Line596.X2 = 2.932292!
        Me.Line596.Y1 = 5.677083!
        Me.Line596.Y2 = 5.677083!
        '
        'Label598
        '
        Me.Label598.Height = 0.15625!
        Me.Label598.HyperLink = Nothing
        Me.Label598.Left = 2.942708!
        Me.Label598.Name = "Label598"
        Me.Label598.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label598.Tag = ""
        Me.Label598.Text = "at"
        Me.Label598.Top = 5.53125!
        Me.Label598.Width = 0.1354167!
        '
        'txtFamilySpecialistPhone
        '
        Me.txtFamilySpecialistPhone.DataField = "FamilySpecialistPhone"
        Me.txtFamilySpecialistPhone.Height = 0.1666667!
        Me.txtFamilySpecialistPhone.Left = 3.088542!
        Me.txtFamilySpecialistPhone.Name = "txtFamilySpecialistPhone"
        Me.txtFamilySpecialistPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilySpecialistPhone.Tag = ""
        Me.txtFamilySpecialistPhone.Text = "=FormatField([FamilySpecialistPhone],""PhoneNumber"")"
        Me.txtFamilySpecialistPhone.Top = 5.520833!
        Me.txtFamilySpecialistPhone.Width = 0.875!
        '
        'Label602
        '
        Me.Label602.Height = 0.1666667!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 4.473958!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label602.Tag = ""
        Me.Label602.Text = "to request referrals to licensed child care."
        Me.Label602.Top = 5.520833!
        Me.Label602.Width = 2.614583!
        '
        'Label533
        '
        Me.Label533.Height = 0.1666667!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 0.09895842!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label533.Tag = ""
        Me.Label533.Text = "Thank you."
        Me.Label533.Top = 5.96875!
        Me.Label533.Width = 0.6666667!
        '
        'Label534
        '
        Me.Label534.Height = 0.1666667!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 0.09900001!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label534.Tag = ""
        Me.Label534.Text = "Sincerely,"
        Me.Label534.Top = 6.292!
        Me.Label534.Width = 0.6666667!
        '
        'Label535
        '
        Me.Label535.Height = 0.1458333!
        Me.Label535.HyperLink = Nothing
        Me.Label535.Left = 0.09900001!
        Me.Label535.Name = "Label535"
        Me.Label535.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label535.Tag = ""
        Me.Label535.Text = "Staff Name"
        Me.Label535.Top = 6.8545!
        Me.Label535.Width = 2.0!
        '
        'Label536
        '
        Me.Label536.Height = 0.1458333!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 2.296916!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label536.Tag = ""
        Me.Label536.Text = "Title"
        Me.Label536.Top = 6.8545!
        Me.Label536.Width = 1.625!
        '
        'Label537
        '
        Me.Label537.Height = 0.1458333!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 4.724!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label537.Tag = ""
        Me.Label537.Text = "Telephone #"
        Me.Label537.Top = 6.8545!
        Me.Label537.Width = 0.59375!
        '
        'Line538
        '
        Me.Line538.Height = 0!
        Me.Line538.Left = 0.08858334!
        Me.Line538.LineWeight = 0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 6.833667!
        Me.Line538.Width = 2.041666!
        Me.Line538.X1 = 0.08858334!
        Me.Line538.X2 = 2.13025!
        Me.Line538.Y1 = 6.833667!
        Me.Line538.Y2 = 6.833667!
        '
        'Line539
        '
        Me.Line539.Height = 0!
        Me.Line539.Left = 2.307333!
        Me.Line539.LineWeight = 0!
        Me.Line539.Name = "Line539"
        Me.Line539.Tag = ""
        Me.Line539.Top = 6.833667!
        Me.Line539.Width = 1.614583!
        Me.Line539.X1 = 2.307333!
        Me.Line539.X2 = 3.921916!
        Me.Line539.Y1 = 6.833667!
        Me.Line539.Y2 = 6.833667!
        '
        'Line540
        '
        Me.Line540.Height = 0!
        Me.Line540.Left = 4.224!
        Me.Line540.LineWeight = 0!
        Me.Line540.Name = "Line540"
        Me.Line540.Tag = ""
        Me.Line540.Top = 6.833667!
        Me.Line540.Width = 1.614584!
        Me.Line540.X1 = 4.224!
        Me.Line540.X2 = 5.838584!
        Me.Line540.Y1 = 6.833667!
        Me.Line540.Y2 = 6.833667!
        '
        'txtNOASpecialistName
        '
        Me.txtNOASpecialistName.DataField = "NOASpecialistName"
        Me.txtNOASpecialistName.Height = 0.1666667!
        Me.txtNOASpecialistName.Left = 0.09900001!
        Me.txtNOASpecialistName.Name = "txtNOASpecialistName"
        Me.txtNOASpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtNOASpecialistName.Tag = ""
        Me.txtNOASpecialistName.Text = "NOASpecialistName"
        Me.txtNOASpecialistName.Top = 6.646167!
        Me.txtNOASpecialistName.Width = 2.0!
        '
        'txtNOASpecialistPhone
        '
        Me.txtNOASpecialistPhone.DataField = "NOASpecialistPhone"
        Me.txtNOASpecialistPhone.Height = 0.1666667!
        Me.txtNOASpecialistPhone.Left = 4.234417!
        Me.txtNOASpecialistPhone.Name = "txtNOASpecialistPhone"
        Me.txtNOASpecialistPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtNOASpecialistPhone.Tag = ""
        Me.txtNOASpecialistPhone.Text = "=FormatField([NOASpecialistPhone],""PhoneNumber"")"
        Me.txtNOASpecialistPhone.Top = 6.646167!
        Me.txtNOASpecialistPhone.Width = 0.875!
        '
        'txtNOASpecialistExtension
        '
        Me.txtNOASpecialistExtension.DataField = "NOASpecialistExtensionField"
        Me.txtNOASpecialistExtension.Height = 0.1666667!
        Me.txtNOASpecialistExtension.Left = 5.1615!
        Me.txtNOASpecialistExtension.Name = "txtNOASpecialistExtension"
        Me.txtNOASpecialistExtension.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtNOASpecialistExtension.Tag = ""
        Me.txtNOASpecialistExtension.Text = Nothing
        Me.txtNOASpecialistExtension.Top = 6.646167!
        Me.txtNOASpecialistExtension.Width = 0.78125!
        '
        'txtFamilySpecialistExtension
        '
        Me.txtFamilySpecialistExtension.DataField = "FamilySpecialistExtension"
        Me.txtFamilySpecialistExtension.Height = 0.15625!
        Me.txtFamilySpecialistExtension.Left = 3.963542!
        Me.txtFamilySpecialistExtension.Name = "txtFamilySpecialistExtension"
        Me.txtFamilySpecialistExtension.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilySpecialistExtension.Tag = ""
        Me.txtFamilySpecialistExtension.Text = "=""Ext. "" & [FamilySpecialistExtension]"
        Me.txtFamilySpecialistExtension.Top = 5.520833!
        Me.txtFamilySpecialistExtension.Width = 0.4479167!
        '
        'Line600
        '
        Me.Line600.Height = 0!
        Me.Line600.Left = 3.088542!
        Me.Line600.LineWeight = 0!
        Me.Line600.Name = "Line600"
        Me.Line600.Tag = ""
        Me.Line600.Top = 5.677083!
        Me.Line600.Width = 1.375!
        Me.Line600.X1 = 3.088542!
        Me.Line600.X2 = 4.463542!
        Me.Line600.Y1 = 5.677083!
        Me.Line600.Y2 = 5.677083!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "EnclosedCalWORKsAgreement"
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 0.2872918!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.917!
        Me.CheckBox1.Width = 0.1449997!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "RequestReffered"
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 0.2872918!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 1.625!
        Me.CheckBox2.Width = 0.1449997!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "RequestAdditionInformation"
        Me.CheckBox3.Height = 0.2!
        Me.CheckBox3.Left = 0.2872918!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 3.008!
        Me.CheckBox3.Width = 0.1449997!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "EffectiveDate"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.8802918!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox2.Text = "EffectiveDate"
        Me.TextBox2.Top = 1.159!
        Me.TextBox2.Width = 0.864!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "RequestRefferedDescription"
        Me.TextBox3.Height = 0.5849999!
        Me.TextBox3.Left = 1.932292!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Times New Roman; font-size: 8.25pt; text-decoration: underline; ddo-" &
    "char-set: 0"
        Me.TextBox3.Text = "RequestRefferedDescription"
        Me.TextBox3.Top = 1.792!
        Me.TextBox3.Width = 2.719!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "RequestHandlerName"
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 0.5362917!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox4.Text = "RequestHandlerName"
        Me.TextBox4.Top = 2.417!
        Me.TextBox4.Width = 2.281!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "AgreementRecievedFrom"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 4.000292!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox5.Text = "AgreementRecievedFrom"
        Me.TextBox5.Top = 2.535!
        Me.TextBox5.Width = 2.14!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "RequestRefferedContactName"
        Me.TextBox6.Height = 0.1579999!
        Me.TextBox6.Left = 0.5702917!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set: " &
    "1; ddo-wrap-mode: nowrap"
        Me.TextBox6.Text = "RequestRefferedContactName"
        Me.TextBox6.Top = 2.675!
        Me.TextBox6.Width = 1.692!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "RequestRefferedPhoneNumber"
        Me.TextBox7.Height = 0.1579999!
        Me.TextBox7.Left = 2.474292!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox7.Text = "RequestRefferedPhoneNumber"
        Me.TextBox7.Top = 2.675!
        Me.TextBox7.Width = 1.098!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "AdditionInformationFrom"
        Me.TextBox8.Height = 0.1579999!
        Me.TextBox8.Left = 3.313292!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox8.Text = "AdditionInformationFrom"
        Me.TextBox8.Top = 3.05!
        Me.TextBox8.Width = 1.098!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "AdditionInformationDescription"
        Me.TextBox9.Height = 0.689!
        Me.TextBox9.Left = 0.5152916!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Times New Roman; font-size: 8.25pt; text-decoration: underline; ddo-" &
    "char-set: 0"
        Me.TextBox9.Text = "AdditionInformationDescription"
        Me.TextBox9.Top = 3.301!
        Me.TextBox9.Width = 7.229!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "NOASpecialistTitle"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 2.297333!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "NOASpecialistTitle"
        Me.TextBox10.Top = 6.64625!
        Me.TextBox10.Width = 1.625!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FamilyNOAReport_DALLAFEN_Default_ST110
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ST110]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.459!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyNameCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label580, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label535, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOASpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOASpecialistPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOASpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label500 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label501 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyNameCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label547 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label546 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label553 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label562 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label573 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label580 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label581 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label582 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label583 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label590 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label591 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label593 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilySpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line596 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label598 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilySpecialistPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label535 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label537 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line539 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line540 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOASpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOASpecialistPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOASpecialistExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilySpecialistExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line600 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
