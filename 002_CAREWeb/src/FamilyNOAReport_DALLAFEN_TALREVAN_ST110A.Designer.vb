Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST110A
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST110A))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtAgencyStaffExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyStaffPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyStaffPerson = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line384 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line385 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label392 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label394 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label396 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label401 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label416 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label422 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStaffName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line424 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line425 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialistPhoneQuestions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistExtensionQuestions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line430 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderOtherDocuments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label435 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box434 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtNOADate_Top = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCaseName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label299 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label501 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName_Dear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line325 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label331 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label332 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtGAINCCC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line336 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line338 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtGAINCCCPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencySpecialistPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line346 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line347 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNotice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line360 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line365 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCheckStubPayPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchoolChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line375 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line379 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line380 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line381 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParticipantOtherDocuments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label446 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line378 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label448 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStaffExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStaffPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStaffPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStaffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhoneQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistExtensionQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderOtherDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate_Top, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName_Dear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGAINCCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGAINCCCPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencySpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckStubPayPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParticipantOtherDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2})
        Me.GroupHeader1.Height = 0.4792!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyAddress"
        Me.TextBox1.Height = 0.2604!
        Me.TextBox1.Left = 0.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=([AgencyStreetAddress]) & "", "" & ([AgencyCityState]) & ""  "" & (FormatField([Agenc" &
    "yZipCode],""ZipCode""))"
        Me.TextBox1.Top = 0.2188!
        Me.TextBox1.Width = 6.9167!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "AgencyName"
        Me.TextBox2.Height = 0.2188!
        Me.TextBox2.Left = 0.0417!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "AgencyName"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 6.9167!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyStaffExtension, Me.txtAgencyStaffPhone, Me.Label389, Me.Label382, Me.txtAgencyStaffPerson, Me.Line384, Me.Line385, Me.Label388, Me.Label390, Me.Label392, Me.Label394, Me.Label396, Me.Label398, Me.Label401, Me.Label403, Me.Label405, Me.Label408, Me.Label410, Me.Label414, Me.Label416, Me.Label417, Me.Label419, Me.Label421, Me.Label422, Me.txtStaffName, Me.Line424, Me.Line425, Me.txtSpecialistPhoneQuestions, Me.txtSpecialistExtensionQuestions, Me.Label428, Me.Label429, Me.Line430, Me.Label431, Me.Label432, Me.txtProviderOtherDocuments, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24, Me.CheckBox25, Me.TextBox3})
        Me.GroupFooter1.Height = 6.520834!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'txtAgencyStaffExtension
        '
        Me.txtAgencyStaffExtension.CanGrow = False
        Me.txtAgencyStaffExtension.DataField = "NoProviderSpecialistExtension"
        Me.txtAgencyStaffExtension.Height = 0.2083333!
        Me.txtAgencyStaffExtension.Left = 5.666!
        Me.txtAgencyStaffExtension.Name = "txtAgencyStaffExtension"
        Me.txtAgencyStaffExtension.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyStaffExtension.Tag = ""
        Me.txtAgencyStaffExtension.Text = "NoProviderSpecialistExtension"
        Me.txtAgencyStaffExtension.Top = 1.166667!
        Me.txtAgencyStaffExtension.Width = 1.293027!
        '
        'txtAgencyStaffPhone
        '
        Me.txtAgencyStaffPhone.CanGrow = False
        Me.txtAgencyStaffPhone.DataField = "AgencyStaffPhone"
        Me.txtAgencyStaffPhone.Height = 0.2083333!
        Me.txtAgencyStaffPhone.Left = 4.222!
        Me.txtAgencyStaffPhone.Name = "txtAgencyStaffPhone"
        Me.txtAgencyStaffPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyStaffPhone.Tag = ""
        Me.txtAgencyStaffPhone.Text = Nothing
        Me.txtAgencyStaffPhone.Top = 1.167!
        Me.txtAgencyStaffPhone.Width = 1.371!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 4.042361!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label389.Tag = ""
        Me.Label389.Text = "[Telephone Number]"
        Me.Label389.Top = 1.375!
        Me.Label389.Width = 2.916667!
        '
        'Label382
        '
        Me.Label382.Height = 0.375!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 0.2083333!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "Once you have chosen a child care provider or if you need assistance in finding a " &
    "child care provider please call:"
        Me.Label382.Top = 0.6666667!
        Me.Label382.Width = 6.375!
        '
        'txtAgencyStaffPerson
        '
        Me.txtAgencyStaffPerson.CanGrow = False
        Me.txtAgencyStaffPerson.DataField = "NoProviderSpecialistName"
        Me.txtAgencyStaffPerson.Height = 0.2083333!
        Me.txtAgencyStaffPerson.Left = 0.365!
        Me.txtAgencyStaffPerson.Name = "txtAgencyStaffPerson"
        Me.txtAgencyStaffPerson.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyStaffPerson.Tag = ""
        Me.txtAgencyStaffPerson.Text = "NoProviderSpecialistName"
        Me.txtAgencyStaffPerson.Top = 1.167!
        Me.txtAgencyStaffPerson.Width = 3.59375!
        '
        'Line384
        '
        Me.Line384.Height = 0.0!
        Me.Line384.Left = 0.3645833!
        Me.Line384.LineWeight = 0.0!
        Me.Line384.Name = "Line384"
        Me.Line384.Tag = ""
        Me.Line384.Top = 1.375!
        Me.Line384.Width = 3.593056!
        Me.Line384.X1 = 0.3645833!
        Me.Line384.X2 = 3.957639!
        Me.Line384.Y1 = 1.375!
        Me.Line384.Y2 = 1.375!
        '
        'Line385
        '
        Me.Line385.Height = 0.0!
        Me.Line385.Left = 4.042361!
        Me.Line385.LineWeight = 0.0!
        Me.Line385.Name = "Line385"
        Me.Line385.Tag = ""
        Me.Line385.Top = 1.375!
        Me.Line385.Width = 2.916667!
        Me.Line385.X1 = 4.042361!
        Me.Line385.X2 = 6.959028!
        Me.Line385.Y1 = 1.375!
        Me.Line385.Y2 = 1.375!
        '
        'Label388
        '
        Me.Label388.Height = 0.1666667!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0.3645833!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label388.Tag = ""
        Me.Label388.Text = "[Agency Staff Person]"
        Me.Label388.Top = 1.375!
        Me.Label388.Width = 3.59375!
        '
        'Label390
        '
        Me.Label390.Height = 0.2083333!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 0.0!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label390.Tag = ""
        Me.Label390.Text = "Provider Information/Documentation Needed:"
        Me.Label390.Top = 0.125!
        Me.Label390.Width = 3.354167!
        '
        'Label392
        '
        Me.Label392.Height = 0.2083333!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 0.3326389!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label392.Tag = ""
        Me.Label392.Text = "CalWORKs Stage 1 Child Care Participant - Provider Services Application (ST1-05)"
        Me.Label392.Top = 1.958333!
        Me.Label392.Width = 5.427083!
        '
        'Label394
        '
        Me.Label394.Height = 0.2083333!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 0.3326389!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label394.Tag = ""
        Me.Label394.Text = "Provider Rate Sheet"
        Me.Label394.Top = 2.25!
        Me.Label394.Width = 3.802083!
        '
        'Label396
        '
        Me.Label396.Height = 0.2083333!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 0.3326389!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label396.Tag = ""
        Me.Label396.Text = "Copy of current License from Community Care Licensing Division"
        Me.Label396.Top = 2.541667!
        Me.Label396.Width = 6.052083!
        '
        'Label398
        '
        Me.Label398.Height = 0.2083333!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 0.2118056!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.Label398.Tag = ""
        Me.Label398.Text = "You have not chosen a child care provider."
        Me.Label398.Top = 0.4583333!
        Me.Label398.Width = 3.427083!
        '
        'Label401
        '
        Me.Label401.Height = 0.2083333!
        Me.Label401.HyperLink = Nothing
        Me.Label401.Left = 0.2118056!
        Me.Label401.Name = "Label401"
        Me.Label401.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.Label401.Tag = ""
        Me.Label401.Text = "You have selected a child care provider and we need the following:"
        Me.Label401.Top = 1.666667!
        Me.Label401.Width = 5.916667!
        '
        'Label403
        '
        Me.Label403.Height = 0.34375!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 0.3333333!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label403.Tag = ""
        Me.Label403.Text = "Proof of Age (non-expired passport or government issued photo ID). Original must b" &
    "e seen by a TALREVAN Representative."
        Me.Label403.Top = 2.833333!
        Me.Label403.Width = 5.895833!
        '
        'Label405
        '
        Me.Label405.Height = 0.2083333!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 0.3326389!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label405.Tag = ""
        Me.Label405.Text = "W-9 Form"
        Me.Label405.Top = 3.53125!
        Me.Label405.Width = 5.635417!
        '
        'Label408
        '
        Me.Label408.Height = 0.2083333!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 0.3326389!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label408.Tag = ""
        Me.Label408.Text = "Health and Safety Self-Certification form (CCP 4)"
        Me.Label408.Top = 3.822917!
        Me.Label408.Width = 4.479167!
        '
        'Label410
        '
        Me.Label410.Height = 0.1666667!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 0.3326389!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label410.Tag = ""
        Me.Label410.Text = "Other:"
        Me.Label410.Top = 4.697917!
        Me.Label410.Width = 0.4270833!
        '
        'Label414
        '
        Me.Label414.Height = 0.2083333!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 0.3326389!
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label414.Tag = ""
        Me.Label414.Text = "Copy of "
        Me.Label414.Top = 3.239583!
        Me.Label414.Width = 0.5625!
        '
        'Label416
        '
        Me.Label416.Height = 0.2083333!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 0.8541667!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label416.Tag = ""
        Me.Label416.Text = "signed"
        Me.Label416.Top = 3.239583!
        Me.Label416.Width = 0.4791667!
        '
        'Label417
        '
        Me.Label417.Height = 0.2083333!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 1.34375!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Social Security Card"
        Me.Label417.Top = 3.239583!
        Me.Label417.Width = 1.291667!
        '
        'Label419
        '
        Me.Label419.Height = 0.2083333!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 0.3326389!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label419.Tag = ""
        Me.Label419.Text = "Declaration of Exemption (CCP 1)"
        Me.Label419.Top = 4.114583!
        Me.Label419.Width = 4.479167!
        '
        'Label421
        '
        Me.Label421.Height = 0.2083333!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 0.3326389!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label421.Tag = ""
        Me.Label421.Text = "Trustline Registry Application (TRL 1)/Livescan"
        Me.Label421.Top = 4.40625!
        Me.Label421.Width = 4.479167!
        '
        'Label422
        '
        Me.Label422.Height = 0.2083333!
        Me.Label422.HyperLink = Nothing
        Me.Label422.Left = 0.04166668!
        Me.Label422.Name = "Label422"
        Me.Label422.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label422.Tag = ""
        Me.Label422.Text = "If you have any questions or concerns, please contact me at"
        Me.Label422.Top = 5.333333!
        Me.Label422.Width = 3.708333!
        '
        'txtStaffName
        '
        Me.txtStaffName.CanGrow = False
        Me.txtStaffName.DataField = "SpecialistName2"
        Me.txtStaffName.Height = 0.2083333!
        Me.txtStaffName.Left = 0.148!
        Me.txtStaffName.Name = "txtStaffName"
        Me.txtStaffName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtStaffName.Tag = ""
        Me.txtStaffName.Text = "SpecialistName2"
        Me.txtStaffName.Top = 6.042!
        Me.txtStaffName.Width = 3.654!
        '
        'Line424
        '
        Me.Line424.Height = 0.0!
        Me.Line424.Left = 0.04166668!
        Me.Line424.LineWeight = 0.0!
        Me.Line424.Name = "Line424"
        Me.Line424.Tag = ""
        Me.Line424.Top = 6.25!
        Me.Line424.Width = 3.790972!
        Me.Line424.X1 = 0.04166668!
        Me.Line424.X2 = 3.832639!
        Me.Line424.Y1 = 6.25!
        Me.Line424.Y2 = 6.25!
        '
        'Line425
        '
        Me.Line425.Height = 0.0!
        Me.Line425.Left = 3.802!
        Me.Line425.LineWeight = 0.0!
        Me.Line425.Name = "Line425"
        Me.Line425.Tag = ""
        Me.Line425.Top = 5.552!
        Me.Line425.Width = 2.916667!
        Me.Line425.X1 = 3.802!
        Me.Line425.X2 = 6.718667!
        Me.Line425.Y1 = 5.552!
        Me.Line425.Y2 = 5.552!
        '
        'txtSpecialistPhoneQuestions
        '
        Me.txtSpecialistPhoneQuestions.CanGrow = False
        Me.txtSpecialistPhoneQuestions.DataField = "SpecialistPhoneQuestions"
        Me.txtSpecialistPhoneQuestions.Height = 0.2083333!
        Me.txtSpecialistPhoneQuestions.Left = 3.874!
        Me.txtSpecialistPhoneQuestions.Name = "txtSpecialistPhoneQuestions"
        Me.txtSpecialistPhoneQuestions.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtSpecialistPhoneQuestions.Tag = ""
        Me.txtSpecialistPhoneQuestions.Text = "=FormatField([SpecialistPhone2],""PhoneNumber"")"
        Me.txtSpecialistPhoneQuestions.Top = 5.333!
        Me.txtSpecialistPhoneQuestions.Width = 1.791667!
        '
        'txtSpecialistExtensionQuestions
        '
        Me.txtSpecialistExtensionQuestions.CanGrow = False
        Me.txtSpecialistExtensionQuestions.DataField = "SpecialistExtension2"
        Me.txtSpecialistExtensionQuestions.Height = 0.2083333!
        Me.txtSpecialistExtensionQuestions.Left = 5.708333!
        Me.txtSpecialistExtensionQuestions.Name = "txtSpecialistExtensionQuestions"
        Me.txtSpecialistExtensionQuestions.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtSpecialistExtensionQuestions.Tag = ""
        Me.txtSpecialistExtensionQuestions.Text = "SpecialistExtension2"
        Me.txtSpecialistExtensionQuestions.Top = 5.333333!
        Me.txtSpecialistExtensionQuestions.Width = 0.9716671!
        '
        'Label428
        '
        Me.Label428.Height = 0.1666667!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 0.04166668!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label428.Tag = ""
        Me.Label428.Text = "[Staff Name]"
        Me.Label428.Top = 6.25!
        Me.Label428.Width = 3.791667!
        '
        'Label429
        '
        Me.Label429.Height = 0.1666667!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 3.958333!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label429.Tag = ""
        Me.Label429.Text = "[Title]"
        Me.Label429.Top = 6.25!
        Me.Label429.Width = 3.0!
        '
        'Line430
        '
        Me.Line430.Height = 0.0!
        Me.Line430.Left = 3.957639!
        Me.Line430.LineWeight = 0.0!
        Me.Line430.Name = "Line430"
        Me.Line430.Tag = ""
        Me.Line430.Top = 6.25!
        Me.Line430.Width = 3.0!
        Me.Line430.X1 = 3.957639!
        Me.Line430.X2 = 6.957639!
        Me.Line430.Y1 = 6.25!
        Me.Line430.Y2 = 6.25!
        '
        'Label431
        '
        Me.Label431.Height = 0.2083333!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 0.04166668!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "Sincerely,"
        Me.Label431.Top = 5.666667!
        Me.Label431.Width = 0.7083333!
        '
        'Label432
        '
        Me.Label432.Height = 0.2083333!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 3.875!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label432.Tag = ""
        Me.Label432.Text = ","
        Me.Label432.Top = 6.072917!
        Me.Label432.Width = 0.08333334!
        '
        'txtProviderOtherDocuments
        '
        Me.txtProviderOtherDocuments.DataField = "ProviderOtherDocuments"
        Me.txtProviderOtherDocuments.Height = 0.2083333!
        Me.txtProviderOtherDocuments.Left = 0.3333333!
        Me.txtProviderOtherDocuments.Name = "txtProviderOtherDocuments"
        Me.txtProviderOtherDocuments.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtProviderOtherDocuments.Tag = ""
        Me.txtProviderOtherDocuments.Text = "ProviderOtherDocuments"
        Me.txtProviderOtherDocuments.Top = 4.90625!
        Me.txtProviderOtherDocuments.Width = 6.624306!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NoProvider"
        Me.CheckBox14.Height = 0.19825!
        Me.CheckBox14.Left = 0.04200006!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox14.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox14.Top = 0.4580002!
        Me.CheckBox14.Width = 0.1770001!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "SelectedProvider"
        Me.CheckBox15.Height = 0.1982501!
        Me.CheckBox15.Left = 0.0!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox15.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox15.Top = 1.667!
        Me.CheckBox15.Width = 0.1770001!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "ProviderCalWORKs"
        Me.CheckBox16.Height = 0.1982501!
        Me.CheckBox16.Left = 0.148!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox16.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox16.Top = 1.958!
        Me.CheckBox16.Width = 0.1770001!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "ProviderRateSheet"
        Me.CheckBox17.Height = 0.1982501!
        Me.CheckBox17.Left = 0.148!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox17.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox17.Top = 2.239!
        Me.CheckBox17.Width = 0.1770001!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "CareLicense"
        Me.CheckBox18.Height = 0.1982501!
        Me.CheckBox18.Left = 0.148!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox18.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox18.Top = 2.54!
        Me.CheckBox18.Width = 0.1770001!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "ProofOfAge"
        Me.CheckBox19.Height = 0.1982501!
        Me.CheckBox19.Left = 0.148!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox19.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox19.Top = 2.831!
        Me.CheckBox19.Width = 0.1770001!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "SocialSecurityCard"
        Me.CheckBox20.Height = 0.1982501!
        Me.CheckBox20.Left = 0.148!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox20.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox20.Top = 3.231!
        Me.CheckBox20.Width = 0.1770001!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "W9Form"
        Me.CheckBox21.Height = 0.1982501!
        Me.CheckBox21.Left = 0.148!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox21.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox21.Top = 3.522!
        Me.CheckBox21.Width = 0.1770001!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "HealthSafetyCert"
        Me.CheckBox22.Height = 0.1982501!
        Me.CheckBox22.Left = 0.148!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox22.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox22.Top = 3.813!
        Me.CheckBox22.Width = 0.1770001!
        '
        'CheckBox23
        '
        Me.CheckBox23.DataField = "Exempt"
        Me.CheckBox23.Height = 0.1982501!
        Me.CheckBox23.Left = 0.148!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox23.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox23.Top = 4.114!
        Me.CheckBox23.Width = 0.1770001!
        '
        'CheckBox24
        '
        Me.CheckBox24.DataField = "TrustlineRegistry"
        Me.CheckBox24.Height = 0.1982501!
        Me.CheckBox24.Left = 0.148!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox24.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox24.Top = 4.404!
        Me.CheckBox24.Width = 0.1770001!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "ProviderOther"
        Me.CheckBox25.Height = 0.1982501!
        Me.CheckBox25.Left = 0.148!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox25.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox25.Top = 4.685!
        Me.CheckBox25.Width = 0.1770001!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "SpecialistTitle2"
        Me.TextBox3.Height = 0.208!
        Me.TextBox3.Left = 4.052!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "SpecialistTitle"
        Me.TextBox3.Top = 6.032!
        Me.TextBox3.Width = 2.833667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label363, Me.Label435, Me.Box434, Me.txtNOADate_Top, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.txtCaseName, Me.Label299, Me.Label311, Me.Label312, Me.Label313, Me.Label314, Me.Label501, Me.txtFamilyName_Dear, Me.txtDueDate, Me.Line325, Me.Label331, Me.Label332, Me.txtGAINCCC, Me.Line336, Me.Line338, Me.txtGAINCCCPhoneNumber, Me.txtAgencySpecialistPhoneNumber, Me.Line346, Me.Line347, Me.txtNotice, Me.Label354, Me.Label82, Me.Label84, Me.Label86, Me.Label357, Me.txtSpecialistName, Me.Label359, Me.Line360, Me.Label361, Me.Label362, Me.txtSpecialistAgency, Me.Line365, Me.Label367, Me.Label368, Me.Label369, Me.Label371, Me.Label88, Me.Label90, Me.Label92, Me.Label94, Me.txtCheckStubPayPeriod, Me.Label97, Me.Label99, Me.Label101, Me.txtSchoolChildren, Me.Label104, Me.Label106, Me.Line375, Me.Label377, Me.Line379, Me.Line380, Me.Line381, Me.Label433, Me.txtParticipantOtherDocuments, Me.Label446, Me.Text447, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.Line378})
        Me.GroupHeader2.Height = 8.591666!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label363
        '
        Me.Label363.Height = 0.2083333!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 2.734028!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "at"
        Me.Label363.Top = 2.75!
        Me.Label363.Width = 0.15625!
        '
        'Label435
        '
        Me.Label435.Height = 0.1666667!
        Me.Label435.HyperLink = Nothing
        Me.Label435.Left = 1.475361!
        Me.Label435.Name = "Label435"
        Me.Label435.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label435.Tag = ""
        Me.Label435.Text = "[Period]"
        Me.Label435.Top = 6.35175!
        Me.Label435.Width = 1.425694!
        '
        'Box434
        '
        Me.Box434.BackColor = System.Drawing.Color.White
        Me.Box434.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box434.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box434.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box434.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box434.Height = 0.8020833!
        Me.Box434.Left = 4.192361!
        Me.Box434.Name = "Box434"
        Me.Box434.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box434.Tag = ""
        Me.Box434.Top = 0.0!
        Me.Box434.Width = 2.791667!
        '
        'txtNOADate_Top
        '
        Me.txtNOADate_Top.DataField = "NOADate"
        Me.txtNOADate_Top.Height = 0.2083333!
        Me.txtNOADate_Top.Left = 0.1090278!
        Me.txtNOADate_Top.Name = "txtNOADate_Top"
        Me.txtNOADate_Top.OutputFormat = resources.GetString("txtNOADate_Top.OutputFormat")
        Me.txtNOADate_Top.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtNOADate_Top.Tag = ""
        Me.txtNOADate_Top.Text = "NOADate"
        Me.txtNOADate_Top.Top = 0.05208334!
        Me.txtNOADate_Top.Width = 2.958333!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.CanGrow = False
        Me.txtFamilyAddress.DataField = "StreetAddress"
        Me.txtFamilyAddress.Height = 0.2083333!
        Me.txtFamilyAddress.Left = 0.1090278!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtFamilyAddress.Tag = ""
        Me.txtFamilyAddress.Text = "StreetAddress"
        Me.txtFamilyAddress.Top = 0.5520833!
        Me.txtFamilyAddress.Width = 2.958333!
        '
        'txtFamilyCityStateZip
        '
        Me.txtFamilyCityStateZip.CanGrow = False
        Me.txtFamilyCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Height = 0.2083333!
        Me.txtFamilyCityStateZip.Left = 0.1090278!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtFamilyCityStateZip.Tag = ""
        Me.txtFamilyCityStateZip.Text = Nothing
        Me.txtFamilyCityStateZip.Top = 0.8020833!
        Me.txtFamilyCityStateZip.Width = 2.958333!
        '
        'txtCaseName
        '
        Me.txtCaseName.CanGrow = False
        Me.txtCaseName.DataField = "CaseName"
        Me.txtCaseName.Height = 0.2083333!
        Me.txtCaseName.Left = 0.1090278!
        Me.txtCaseName.Name = "txtCaseName"
        Me.txtCaseName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtCaseName.Tag = ""
        Me.txtCaseName.Text = "CaseName"
        Me.txtCaseName.Top = 0.3020833!
        Me.txtCaseName.Width = 2.958333!
        '
        'Label299
        '
        Me.Label299.Height = 0.375!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.1090278!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = resources.GetString("Label299.Text")
        Me.Label299.Top = 2.25!
        Me.Label299.Width = 6.916667!
        '
        'Label311
        '
        Me.Label311.Height = 0.2083333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 3.109028!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "[Date]"
        Me.Label311.Top = 0.05208334!
        Me.Label311.Width = 0.6666667!
        '
        'Label312
        '
        Me.Label312.Height = 0.2083333!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 3.109028!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "[Case Name]"
        Me.Label312.Top = 0.3020833!
        Me.Label312.Width = 0.9166667!
        '
        'Label313
        '
        Me.Label313.Height = 0.2083333!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 3.109028!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "[Address]"
        Me.Label313.Top = 0.5520833!
        Me.Label313.Width = 1.0!
        '
        'Label314
        '
        Me.Label314.Height = 0.2083333!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 3.109028!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "[City, State, Zip Code]"
        Me.Label314.Top = 0.8020833!
        Me.Label314.Width = 1.625!
        '
        'Label501
        '
        Me.Label501.Height = 0.2083333!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 0.1090278!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-cha" &
    "r-set: 1"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Dear"
        Me.Label501.Top = 1.75!
        Me.Label501.Width = 0.3333333!
        '
        'txtFamilyName_Dear
        '
        Me.txtFamilyName_Dear.CanGrow = False
        Me.txtFamilyName_Dear.DataField = "FamilyName"
        Me.txtFamilyName_Dear.Height = 0.2083333!
        Me.txtFamilyName_Dear.Left = 0.4943611!
        Me.txtFamilyName_Dear.Name = "txtFamilyName_Dear"
        Me.txtFamilyName_Dear.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtFamilyName_Dear.Tag = ""
        Me.txtFamilyName_Dear.Text = "FamilyName"
        Me.txtFamilyName_Dear.Top = 1.74975!
        Me.txtFamilyName_Dear.Width = 3.166667!
        '
        'txtDueDate
        '
        Me.txtDueDate.DataField = "EffectiveDate"
        Me.txtDueDate.Height = 0.2083333!
        Me.txtDueDate.Left = 6.213195!
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.OutputFormat = resources.GetString("txtDueDate.OutputFormat")
        Me.txtDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtDueDate.Tag = ""
        Me.txtDueDate.Text = "EffectiveDate"
        Me.txtDueDate.Top = 2.75!
        Me.txtDueDate.Width = 0.8125!
        '
        'Line325
        '
        Me.Line325.Height = 0.0!
        Me.Line325.Left = 6.213195!
        Me.Line325.LineWeight = 0.0!
        Me.Line325.Name = "Line325"
        Me.Line325.Tag = ""
        Me.Line325.Top = 2.947917!
        Me.Line325.Width = 0.8125!
        Me.Line325.X1 = 6.213195!
        Me.Line325.X2 = 7.025695!
        Me.Line325.Y1 = 2.947917!
        Me.Line325.Y2 = 2.947917!
        '
        'Label331
        '
        Me.Label331.Height = 0.7083333!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 0.1090278!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label331.Tag = ""
        Me.Label331.Text = resources.GetString("Label331.Text")
        Me.Label331.Top = 3.25!
        Me.Label331.Width = 6.916667!
        '
        'Label332
        '
        Me.Label332.Height = 0.375!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 0.1090278!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label332.Tag = ""
        Me.Label332.Text = "If you need help collecting the documents, please contact your child care worker a" &
    "nd/or the GAIN Child Care Coordinator (CCC) to ask for help."
        Me.Label332.Top = 4.083333!
        Me.Label332.Width = 6.916667!
        '
        'txtGAINCCC
        '
        Me.txtGAINCCC.CanGrow = False
        Me.txtGAINCCC.DataField = "GainCoordinatorName"
        Me.txtGAINCCC.Height = 0.2083333!
        Me.txtGAINCCC.Left = 0.09930557!
        Me.txtGAINCCC.Name = "txtGAINCCC"
        Me.txtGAINCCC.Style = "color: Black; font-weight: normal; text-align: left"
        Me.txtGAINCCC.Tag = ""
        Me.txtGAINCCC.Text = "GainCoordinatorName"
        Me.txtGAINCCC.Top = 4.583333!
        Me.txtGAINCCC.Width = 3.885417!
        '
        'Line336
        '
        Me.Line336.Height = 0.0!
        Me.Line336.Left = 0.09861112!
        Me.Line336.LineWeight = 0.0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 4.791667!
        Me.Line336.Width = 3.884722!
        Me.Line336.X1 = 0.09861112!
        Me.Line336.X2 = 3.983333!
        Me.Line336.Y1 = 4.791667!
        Me.Line336.Y2 = 4.791667!
        '
        'Line338
        '
        Me.Line338.Height = 0.0!
        Me.Line338.Left = 4.109722!
        Me.Line338.LineWeight = 0.0!
        Me.Line338.Name = "Line338"
        Me.Line338.Tag = ""
        Me.Line338.Top = 4.791667!
        Me.Line338.Width = 2.916667!
        Me.Line338.X1 = 4.109722!
        Me.Line338.X2 = 7.026389!
        Me.Line338.Y1 = 4.791667!
        Me.Line338.Y2 = 4.791667!
        '
        'txtGAINCCCPhoneNumber
        '
        Me.txtGAINCCCPhoneNumber.CanGrow = False
        Me.txtGAINCCCPhoneNumber.DataField = "GAINCCCPhoneNumber"
        Me.txtGAINCCCPhoneNumber.Height = 0.2083333!
        Me.txtGAINCCCPhoneNumber.Left = 4.289361!
        Me.txtGAINCCCPhoneNumber.Name = "txtGAINCCCPhoneNumber"
        Me.txtGAINCCCPhoneNumber.Style = "color: Black; font-weight: normal; text-align: left"
        Me.txtGAINCCCPhoneNumber.Tag = ""
        Me.txtGAINCCCPhoneNumber.Text = "=FormatField([GainCoordinatorPhoneNo],""PhoneNumber"")"
        Me.txtGAINCCCPhoneNumber.Top = 4.57375!
        Me.txtGAINCCCPhoneNumber.Width = 2.458!
        '
        'txtAgencySpecialistPhoneNumber
        '
        Me.txtAgencySpecialistPhoneNumber.CanGrow = False
        Me.txtAgencySpecialistPhoneNumber.DataField = "AgencySpecialistPhoneNumber"
        Me.txtAgencySpecialistPhoneNumber.Height = 0.2083333!
        Me.txtAgencySpecialistPhoneNumber.Left = 4.734!
        Me.txtAgencySpecialistPhoneNumber.Name = "txtAgencySpecialistPhoneNumber"
        Me.txtAgencySpecialistPhoneNumber.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtAgencySpecialistPhoneNumber.Tag = ""
        Me.txtAgencySpecialistPhoneNumber.Text = Nothing
        Me.txtAgencySpecialistPhoneNumber.Top = 2.75!
        Me.txtAgencySpecialistPhoneNumber.Width = 1.292!
        '
        'Line346
        '
        Me.Line346.Height = 0.0!
        Me.Line346.Left = 0.1090278!
        Me.Line346.LineWeight = 0.0!
        Me.Line346.Name = "Line346"
        Me.Line346.Tag = ""
        Me.Line346.Top = 0.2604167!
        Me.Line346.Width = 2.957638!
        Me.Line346.X1 = 0.1090278!
        Me.Line346.X2 = 3.066666!
        Me.Line346.Y1 = 0.2604167!
        Me.Line346.Y2 = 0.2604167!
        '
        'Line347
        '
        Me.Line347.Height = 0.0!
        Me.Line347.Left = 0.1090278!
        Me.Line347.LineWeight = 0.0!
        Me.Line347.Name = "Line347"
        Me.Line347.Tag = ""
        Me.Line347.Top = 0.5104167!
        Me.Line347.Width = 2.957638!
        Me.Line347.X1 = 0.1090278!
        Me.Line347.X2 = 3.066666!
        Me.Line347.Y1 = 0.5104167!
        Me.Line347.Y2 = 0.5104167!
        '
        'txtNotice
        '
        Me.txtNotice.DataField = "Notice"
        Me.txtNotice.Height = 0.21875!
        Me.txtNotice.Left = 4.234028!
        Me.txtNotice.Name = "txtNotice"
        Me.txtNotice.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.txtNotice.Tag = ""
        Me.txtNotice.Text = "Notice"
        Me.txtNotice.Top = 0.03125!
        Me.txtNotice.Width = 2.697917!
        '
        'Label354
        '
        Me.Label354.Height = 0.2083333!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 0.1090278!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label354.Tag = ""
        Me.Label354.Text = "RE:  CalWORKs Stage 1 Participant Checklist:"
        Me.Label354.Top = 1.135417!
        Me.Label354.Width = 3.375!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 3.64375!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "Child Care Application Acknowledgement"
        Me.Label82.Top = 1.135417!
        Me.Label82.Width = 2.635417!
        '
        'Label84
        '
        Me.Label84.Height = 0.2083333!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 3.64375!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label84.Tag = ""
        Me.Label84.Text = "Extension/Reauthorization/Change"
        Me.Label84.Top = 1.34375!
        Me.Label84.Width = 2.635417!
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 3.64375!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Missing Documents/Case Pending"
        Me.Label86.Top = 1.552083!
        Me.Label86.Width = 2.635417!
        '
        'Label357
        '
        Me.Label357.Height = 0.1666667!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 0.4840278!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label357.Tag = ""
        Me.Label357.Text = "[Participant Name]"
        Me.Label357.Top = 1.958333!
        Me.Label357.Width = 3.166667!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.CanGrow = False
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.2083333!
        Me.txtSpecialistName.Left = 0.1090278!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 2.75!
        Me.txtSpecialistName.Width = 2.520333!
        '
        'Label359
        '
        Me.Label359.Height = 0.1666667!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 0.1090278!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label359.Tag = ""
        Me.Label359.Text = "[Agency Staff Person]"
        Me.Label359.Top = 2.958333!
        Me.Label359.Width = 2.625!
        '
        'Line360
        '
        Me.Line360.Height = 0.0!
        Me.Line360.Left = 0.1090278!
        Me.Line360.LineWeight = 0.0!
        Me.Line360.Name = "Line360"
        Me.Line360.Tag = ""
        Me.Line360.Top = 2.947917!
        Me.Line360.Width = 2.625!
        Me.Line360.X1 = 0.1090278!
        Me.Line360.X2 = 2.734028!
        Me.Line360.Y1 = 2.947917!
        Me.Line360.Y2 = 2.947917!
        '
        'Label361
        '
        Me.Label361.Height = 0.1666667!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 2.890278!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label361.Tag = ""
        Me.Label361.Text = "[Agency Name]"
        Me.Label361.Top = 2.958333!
        Me.Label361.Width = 3.135417!
        '
        'Label362
        '
        Me.Label362.Height = 0.1666667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 6.213195!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label362.Tag = ""
        Me.Label362.Text = "[Due Date]"
        Me.Label362.Top = 2.958333!
        Me.Label362.Width = 0.8125!
        '
        'txtSpecialistAgency
        '
        Me.txtSpecialistAgency.DataField = "AgencyName"
        Me.txtSpecialistAgency.Height = 0.2083333!
        Me.txtSpecialistAgency.Left = 2.890278!
        Me.txtSpecialistAgency.Name = "txtSpecialistAgency"
        Me.txtSpecialistAgency.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 0"
        Me.txtSpecialistAgency.Tag = ""
        Me.txtSpecialistAgency.Text = "AgencyName"
        Me.txtSpecialistAgency.Top = 2.75!
        Me.txtSpecialistAgency.Width = 1.95!
        '
        'Line365
        '
        Me.Line365.Height = 0.0!
        Me.Line365.Left = 2.890278!
        Me.Line365.LineWeight = 0.0!
        Me.Line365.Name = "Line365"
        Me.Line365.Tag = ""
        Me.Line365.Top = 2.947917!
        Me.Line365.Width = 3.14514!
        Me.Line365.X1 = 2.890278!
        Me.Line365.X2 = 6.035418!
        Me.Line365.Y1 = 2.947917!
        Me.Line365.Y2 = 2.947917!
        '
        'Label367
        '
        Me.Label367.Height = 0.2083333!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 6.025695!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label367.Tag = ""
        Me.Label367.Text = "by"
        Me.Label367.Top = 2.75!
        Me.Label367.Width = 0.1875!
        '
        'Label368
        '
        Me.Label368.Height = 0.1666667!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.1093611!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label368.Tag = ""
        Me.Label368.Text = "[GAIN CCC]"
        Me.Label368.Top = 4.801751!
        Me.Label368.Width = 3.875!
        '
        'Label369
        '
        Me.Label369.Height = 0.1666667!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 4.109361!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label369.Tag = ""
        Me.Label369.Text = "[Telephone Number]"
        Me.Label369.Top = 4.801751!
        Me.Label369.Width = 2.916667!
        '
        'Label371
        '
        Me.Label371.Height = 0.2083333!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 0.06736112!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label371.Tag = ""
        Me.Label371.Text = "Participant Information/Documentation Needed:"
        Me.Label371.Top = 5.08175!
        Me.Label371.Width = 3.333333!
        '
        'Label88
        '
        Me.Label88.Height = 0.2083333!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.4000002!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label88.Tag = ""
        Me.Label88.Text = "CalWORKs Stage 1 Child Care Participant - Provider Services Application (ST1-05)"
        Me.Label88.Top = 5.383333!
        Me.Label88.Width = 6.625361!
        '
        'Label90
        '
        Me.Label90.Height = 0.2083333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.4000002!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Family Size and Income Information (ST1-19)"
        Me.Label90.Top = 5.64375!
        Me.Label90.Width = 6.58436!
        '
        'Label92
        '
        Me.Label92.Height = 0.2083333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.4000002!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label92.Tag = ""
        Me.Label92.Text = "Employment Verification (ST1-20) completed and signed by your employer"
        Me.Label92.Top = 5.904167!
        Me.Label92.Width = 6.58436!
        '
        'Label94
        '
        Me.Label94.Height = 0.2083333!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.3953611!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label94.Tag = ""
        Me.Label94.Text = "Check Stubs for"
        Me.Label94.Top = 6.214749!
        Me.Label94.Width = 1.072917!
        '
        'txtCheckStubPayPeriod
        '
        Me.txtCheckStubPayPeriod.DataField = "CheckStubPayPeriod"
        Me.txtCheckStubPayPeriod.Height = 0.2083333!
        Me.txtCheckStubPayPeriod.Left = 1.464945!
        Me.txtCheckStubPayPeriod.Name = "txtCheckStubPayPeriod"
        Me.txtCheckStubPayPeriod.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtCheckStubPayPeriod.Tag = ""
        Me.txtCheckStubPayPeriod.Text = "CheckStubPayPeriod"
        Me.txtCheckStubPayPeriod.Top = 6.16425!
        Me.txtCheckStubPayPeriod.Width = 1.601416!
        '
        'Label97
        '
        Me.Label97.Height = 0.34375!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.3920284!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label97.Tag = ""
        Me.Label97.Text = "Self-Employment Income - Proof of income or self-declaration signed under penalty" &
    " of perjury, copies of tax returns or statement of estimated income for tax purp" &
    "oses"
        Me.Label97.Top = 6.508!
        Me.Label97.Width = 6.633333!
        '
        'Label99
        '
        Me.Label99.Height = 0.2083333!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.4000002!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label99.Tag = ""
        Me.Label99.Text = "Training Verification (ST1-20A) - completed and returned by your school/training prog" &
    "ram"
        Me.Label99.Top = 6.89375!
        Me.Label99.Width = 6.626361!
        '
        'Label101
        '
        Me.Label101.Height = 0.2083333!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.4000002!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label101.Tag = ""
        Me.Label101.Text = "School and Track information form and School Calendar (ST1-26) for the following c" &
    "hildren:"
        Me.Label101.Top = 7.414583!
        Me.Label101.Width = 6.625361!
        '
        'txtSchoolChildren
        '
        Me.txtSchoolChildren.CanGrow = False
        Me.txtSchoolChildren.DataField = "SchoolChildren"
        Me.txtSchoolChildren.Height = 0.2083333!
        Me.txtSchoolChildren.Left = 0.4006945!
        Me.txtSchoolChildren.Name = "txtSchoolChildren"
        Me.txtSchoolChildren.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtSchoolChildren.Tag = ""
        Me.txtSchoolChildren.Text = "SchoolChildren"
        Me.txtSchoolChildren.Top = 7.64375!
        Me.txtSchoolChildren.Width = 6.624306!
        '
        'Label104
        '
        Me.Label104.Height = 0.1875!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.4006945!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label104.Tag = ""
        Me.Label104.Text = "In-Home Child Care Provider Affidavit completed by Participant (ST1-22)"
        Me.Label104.Top = 7.914583!
        Me.Label104.Width = 6.624668!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.4!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Other:"
        Me.Label106.Top = 8.114583!
        Me.Label106.Width = 0.4270833!
        '
        'Line375
        '
        Me.Line375.Height = 0.0!
        Me.Line375.Left = 0.4006945!
        Me.Line375.LineWeight = 0.0!
        Me.Line375.Name = "Line375"
        Me.Line375.Tag = ""
        Me.Line375.Top = 7.852083!
        Me.Line375.Width = 6.624306!
        Me.Line375.X1 = 0.4006945!
        Me.Line375.X2 = 7.025!
        Me.Line375.Y1 = 7.852083!
        Me.Line375.Y2 = 7.852083!
        '
        'Label377
        '
        Me.Label377.Height = 0.2083333!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 0.4000002!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label377.Tag = ""
        Me.Label377.Text = "Verification of WTW Activity (ST1-23)"
        Me.Label377.Top = 7.154167!
        Me.Label377.Width = 6.625361!
        '
        'Line379
        '
        Me.Line379.Height = 0.0!
        Me.Line379.Left = 0.1090278!
        Me.Line379.LineWeight = 0.0!
        Me.Line379.Name = "Line379"
        Me.Line379.Tag = ""
        Me.Line379.Top = 0.7604167!
        Me.Line379.Width = 2.957638!
        Me.Line379.X1 = 0.1090278!
        Me.Line379.X2 = 3.066666!
        Me.Line379.Y1 = 0.7604167!
        Me.Line379.Y2 = 0.7604167!
        '
        'Line380
        '
        Me.Line380.Height = 0.0!
        Me.Line380.Left = 0.1090278!
        Me.Line380.LineWeight = 0.0!
        Me.Line380.Name = "Line380"
        Me.Line380.Tag = ""
        Me.Line380.Top = 1.010417!
        Me.Line380.Width = 2.957638!
        Me.Line380.X1 = 0.1090278!
        Me.Line380.X2 = 3.066666!
        Me.Line380.Y1 = 1.010417!
        Me.Line380.Y2 = 1.010417!
        '
        'Line381
        '
        Me.Line381.Height = 0.0!
        Me.Line381.Left = 0.4840278!
        Me.Line381.LineWeight = 0.0!
        Me.Line381.Name = "Line381"
        Me.Line381.Tag = ""
        Me.Line381.Top = 1.958333!
        Me.Line381.Width = 3.176388!
        Me.Line381.X1 = 0.4840278!
        Me.Line381.X2 = 3.660416!
        Me.Line381.Y1 = 1.958333!
        Me.Line381.Y2 = 1.958333!
        '
        'Label433
        '
        Me.Label433.Height = 0.2083333!
        Me.Label433.HyperLink = Nothing
        Me.Label433.Left = 3.661111!
        Me.Label433.Name = "Label433"
        Me.Label433.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label433.Tag = ""
        Me.Label433.Text = ","
        Me.Label433.Top = 1.78125!
        Me.Label433.Width = 0.08333334!
        '
        'txtParticipantOtherDocuments
        '
        Me.txtParticipantOtherDocuments.DataField = "ParticipantOtherDocuments"
        Me.txtParticipantOtherDocuments.Height = 0.2083333!
        Me.txtParticipantOtherDocuments.Left = 0.4006945!
        Me.txtParticipantOtherDocuments.Name = "txtParticipantOtherDocuments"
        Me.txtParticipantOtherDocuments.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtParticipantOtherDocuments.Tag = ""
        Me.txtParticipantOtherDocuments.Text = "ParticipantOtherDocuments"
        Me.txtParticipantOtherDocuments.Top = 8.383333!
        Me.txtParticipantOtherDocuments.Width = 6.624306!
        '
        'Label446
        '
        Me.Label446.Height = 0.35!
        Me.Label446.HyperLink = Nothing
        Me.Label446.Left = 4.442361!
        Me.Label446.Name = "Label446"
        Me.Label446.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label446.Tag = ""
        Me.Label446.Text = "If you don’t need childcare services, please contact your case specialist at "
        Me.Label446.Top = 0.2604167!
        Me.Label446.Width = 2.375!
        '
        'Text447
        '
        Me.Text447.DataField = "SpecialistContact"
        Me.Text447.Height = 0.2083333!
        Me.Text447.Left = 4.442361!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text447.Tag = ""
        Me.Text447.Text = Nothing
        Me.Text447.Top = 0.5784721!
        Me.Text447.Width = 2.375!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "ApplicationAcknowledgement"
        Me.CheckBox1.Height = 0.1564166!
        Me.CheckBox1.Left = 3.498361!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 1.15775!
        Me.CheckBox1.Width = 0.1458333!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "ExtensionReauthorizationChange"
        Me.CheckBox2.Height = 0.1564166!
        Me.CheckBox2.Left = 3.505361!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 1.36575!
        Me.CheckBox2.Width = 0.1458333!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "MissingDocsCasePending"
        Me.CheckBox3.Height = 0.1564166!
        Me.CheckBox3.Left = 3.505361!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 1.56375!
        Me.CheckBox3.Width = 0.1458333!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "ParticipantCalWORKs"
        Me.CheckBox4.Height = 0.1458333!
        Me.CheckBox4.Left = 0.1823611!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Top = 5.39375!
        Me.CheckBox4.Width = 0.1666667!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "FamilySizeIncome"
        Me.CheckBox5.Height = 0.1458333!
        Me.CheckBox5.Left = 0.1823611!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox5.Text = "CheckBox4"
        Me.CheckBox5.Top = 5.64175!
        Me.CheckBox5.Width = 0.1666667!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "EmploymentVerification"
        Me.CheckBox6.Height = 0.1458333!
        Me.CheckBox6.Left = 0.1823611!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox6.Text = "CheckBox4"
        Me.CheckBox6.Top = 5.92075!
        Me.CheckBox6.Width = 0.1666667!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "CheckStub"
        Me.CheckBox7.Height = 0.1458333!
        Me.CheckBox7.Left = 0.1823611!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox7.Text = "CheckBox4"
        Me.CheckBox7.Top = 6.21875!
        Me.CheckBox7.Width = 0.1666667!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "SelfEmploymentIncome"
        Me.CheckBox8.Height = 0.1458333!
        Me.CheckBox8.Left = 0.1823611!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox8.Text = "CheckBox4"
        Me.CheckBox8.Top = 6.526751!
        Me.CheckBox8.Width = 0.1666667!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "TrainingVerification"
        Me.CheckBox9.Height = 0.1458333!
        Me.CheckBox9.Left = 0.1823611!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox9.Text = "CheckBox4"
        Me.CheckBox9.Top = 6.905749!
        Me.CheckBox9.Width = 0.1666667!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "WTWVerification"
        Me.CheckBox10.Height = 0.1458333!
        Me.CheckBox10.Left = 0.1823611!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox10.Text = "CheckBox4"
        Me.CheckBox10.Top = 7.16375!
        Me.CheckBox10.Width = 0.1666667!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "SchoolTrackCalendar"
        Me.CheckBox11.Height = 0.1458333!
        Me.CheckBox11.Left = 0.1823611!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox11.Text = "CheckBox4"
        Me.CheckBox11.Top = 7.42175!
        Me.CheckBox11.Width = 0.1666667!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "InHomeCare"
        Me.CheckBox12.Height = 0.1458333!
        Me.CheckBox12.Left = 0.1823611!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox12.Text = "CheckBox4"
        Me.CheckBox12.Top = 7.94075!
        Me.CheckBox12.Width = 0.1666667!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "ParticipantOther"
        Me.CheckBox13.Height = 0.1458333!
        Me.CheckBox13.Left = 0.1823611!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = "font-family: Arial Black; font-size: 9.75pt; font-weight: bold"
        Me.CheckBox13.Text = "CheckBox4"
        Me.CheckBox13.Top = 8.13875!
        Me.CheckBox13.Width = 0.1666667!
        '
        'Line378
        '
        Me.Line378.Height = 0.0001659393!
        Me.Line378.Left = 1.464945!
        Me.Line378.LineWeight = 0.0!
        Me.Line378.Name = "Line378"
        Me.Line378.Tag = ""
        Me.Line378.Top = 6.372584!
        Me.Line378.Width = 1.601416!
        Me.Line378.X1 = 1.464945!
        Me.Line378.X2 = 3.066361!
        Me.Line378.Y1 = 6.372584!
        Me.Line378.Y2 = 6.37275!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label448, Me.Label449})
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.PrintAtBottom = True
        '
        'Label448
        '
        Me.Label448.Height = 0.1667!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 0.0!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "ST1-10A (Participant Checklist)  7/09"
        Me.Label448.Top = 0.0!
        Me.Label448.Width = 2.4167!
        '
        'Label449
        '
        Me.Label449.Height = 0.1667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 6.323!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label449.Tag = ""
        Me.Label449.Text = "OVER ->"
        Me.Label449.Top = 0.0!
        Me.Label449.Width = 0.5624995!
        '
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST110A
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST110A]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.09375!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStaffExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStaffPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStaffPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label401, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label422, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStaffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhoneQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistExtensionQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderOtherDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate_Top, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName_Dear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGAINCCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGAINCCCPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencySpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckStubPayPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParticipantOtherDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
