Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox28 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox29 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox30 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox31 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox32 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox33 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox34 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox35 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox36 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox37 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox38 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line336 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line338 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtAgencyStaffExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyStaffPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistExtensionQuestions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistPhoneQuestions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyStaffPerson = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line384 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line385 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStaffExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStaffPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistExtensionQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhoneQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStaffPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.TextBox5, Me.Label2, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.TextBox10, Me.TextBox11, Me.Line1, Me.Label9, Me.Label10, Me.TextBox12, Me.Line2, Me.Line3, Me.TextBox13, Me.Line4, Me.Line5, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Line6, Me.Label17, Me.Label18, Me.Label19, Me.TextBox14, Me.Line7, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.TextBox15, Me.Label28, Me.Label29, Me.Label30, Me.TextBox16, Me.Label31, Me.Label32, Me.Line8, Me.Label33, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Label34, Me.Shape1, Me.TextBox17, Me.TextBox18, Me.Label35, Me.TextBox19, Me.CheckBox26, Me.CheckBox27, Me.CheckBox28, Me.CheckBox29, Me.CheckBox30, Me.CheckBox31, Me.CheckBox32, Me.CheckBox33, Me.CheckBox34, Me.CheckBox35, Me.CheckBox36, Me.CheckBox37, Me.CheckBox38, Me.Line336, Me.Line338})
        Me.GroupHeader2.Height = 8.822917!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "GAINCCCPhoneNumber"
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 4.042361!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=FormatField([GainCoordinatorPhoneNo],""PhoneNumber"")"
        Me.TextBox4.Top = 4.59375!
        Me.TextBox4.Width = 2.916667!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "SpecialistName"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 2.792!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "SpecialistName"
        Me.TextBox5.Top = 2.417333!
        Me.TextBox5.Width = 3.9375!
        '
        'Label2
        '
        Me.Label2.Height = 0.125!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.86545!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "[Período]"
        Me.Label2.Top = 6.197816!
        Me.Label2.Width = 1.425694!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "NOADate"
        Me.TextBox6.Height = 0.2083333!
        Me.TextBox6.Left = 0.04166668!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "NOADate"
        Me.TextBox6.Top = 1.676381E-07!
        Me.TextBox6.Width = 2.958333!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "StreetAddress"
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 0.04166668!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "StreetAddress"
        Me.TextBox7.Top = 0.5000002!
        Me.TextBox7.Width = 2.958333!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "FamilyCityStateZip"
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 0.04166668!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "=([CityState]) & ""  "" & (FormatField([ZipCode],""ZipCode""))"
        Me.TextBox8.Top = 0.7500002!
        Me.TextBox8.Width = 2.958333!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "CaseName"
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 0.04166668!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "CaseName"
        Me.TextBox9.Top = 0.2500001!
        Me.TextBox9.Width = 2.958333!
        '
        'Label3
        '
        Me.Label3.Height = 0.5!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.04166668!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.Top = 2.09375!
        Me.Label3.Width = 6.916667!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.041667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "[Date]"
        Me.Label4.Top = 1.676381E-07!
        Me.Label4.Width = 0.6666667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.041667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "[Case Name]"
        Me.Label5.Top = 0.2500001!
        Me.Label5.Width = 0.9166667!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.041667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "[Address]"
        Me.Label6.Top = 0.5000002!
        Me.Label6.Width = 1.0!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.041667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "[City, State, Zip Code]"
        Me.Label7.Top = 0.7500002!
        Me.Label7.Width = 1.625!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.04166668!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Estimado(a)"
        Me.Label8.Top = 1.677083!
        Me.Label8.Width = 0.8645833!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "FamilyName"
        Me.TextBox10.Height = 0.2083333!
        Me.TextBox10.Left = 0.90625!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "FamilyName"
        Me.TextBox10.Top = 1.677083!
        Me.TextBox10.Width = 2.677083!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "EffectiveDate"
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 5.291999!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "EffectiveDate"
        Me.TextBox11.Top = 2.781334!
        Me.TextBox11.Width = 1.666667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 5.291667!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 3.0!
        Me.Line1.Width = 1.666666!
        Me.Line1.X1 = 5.291667!
        Me.Line1.X2 = 6.958333!
        Me.Line1.Y1 = 3.0!
        Me.Line1.Y2 = 3.0!
        '
        'Label9
        '
        Me.Label9.Height = 0.8229167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.04166668!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.Top = 3.21875!
        Me.Label9.Width = 6.9375!
        '
        'Label10
        '
        Me.Label10.Height = 0.3333333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.04166668!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Si usted necesita ayuda para reunir los documentos, por favor comuníquese con su " &
    "trabajador de cuidado infantil y/o el Coordinador de Cuidado Infantil de GAIN (C" &
    "CC) para pedir ayuda."
        Me.Label10.Top = 4.135417!
        Me.Label10.Width = 6.916667!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "GainCoordinatorName"
        Me.TextBox12.Height = 0.2083333!
        Me.TextBox12.Left = 0.03194445!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "GainCoordinatorName"
        Me.TextBox12.Top = 4.59375!
        Me.TextBox12.Width = 3.885417!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.03125!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 4.802083!
        Me.Line2.Width = 3.884722!
        Me.Line2.X1 = 0.03125!
        Me.Line2.X2 = 3.915972!
        Me.Line2.Y1 = 4.802083!
        Me.Line2.Y2 = 4.802083!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.042361!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 4.802083!
        Me.Line3.Width = 2.916667!
        Me.Line3.X1 = 4.042361!
        Me.Line3.X2 = 6.959028!
        Me.Line3.Y1 = 4.802083!
        Me.Line3.Y2 = 4.802083!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "AgencySpecialistPhoneNumber"
        Me.TextBox13.Height = 0.2083333!
        Me.TextBox13.Left = 2.59375!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")"
        Me.TextBox13.Top = 2.802083!
        Me.TextBox13.Width = 1.697917!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.04166668!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.2083335!
        Me.Line4.Width = 2.957638!
        Me.Line4.X1 = 0.04166668!
        Me.Line4.X2 = 2.999305!
        Me.Line4.Y1 = 0.2083335!
        Me.Line4.Y2 = 0.2083335!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.04166668!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.4583335!
        Me.Line5.Width = 2.957638!
        Me.Line5.X1 = 0.04166668!
        Me.Line5.X2 = 2.999305!
        Me.Line5.Y1 = 0.4583335!
        Me.Line5.Y2 = 0.4583335!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.04166668!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "RE:  Control de Participante Etapa 1 de CalWORKs:"
        Me.Label11.Top = 1.083333!
        Me.Label11.Width = 3.375!
        '
        'Label12
        '
        Me.Label12.Height = 0.2083333!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.572917!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Confirmación de la Solicitud de Cuidado Infantil "
        Me.Label12.Top = 1.083333!
        Me.Label12.Width = 2.979167!
        '
        'Label13
        '
        Me.Label13.Height = 0.2083333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.576389!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Extensión/Reautorización/Cambio      "
        Me.Label13.Top = 1.291667!
        Me.Label13.Width = 2.635417!
        '
        'Label14
        '
        Me.Label14.Height = 0.2083333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.576389!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Documentos que faltan/Caso pendiente"
        Me.Label14.Top = 1.5!
        Me.Label14.Width = 2.635417!
        '
        'Label15
        '
        Me.Label15.Height = 0.125!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.9111111!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "[Nombre del Participante]"
        Me.Label15.Top = 1.885417!
        Me.Label15.Width = 2.71875!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.771!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "[Personal de la Agencia]"
        Me.Label16.Top = 2.604749!
        Me.Label16.Width = 3.958333!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 2.771!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 2.594334!
        Me.Line6.Width = 3.958334!
        Me.Line6.X1 = 2.771!
        Me.Line6.X2 = 6.729334!
        Me.Line6.Y1 = 2.594334!
        Me.Line6.Y2 = 2.594334!
        '
        'Label17
        '
        Me.Label17.Height = 0.125!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.04166668!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "[Nombre de la Agencia]"
        Me.Label17.Top = 3.010417!
        Me.Label17.Width = 4.25!
        '
        'Label18
        '
        Me.Label18.Height = 0.125!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.291667!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "[Fecha de Vencimiento]"
        Me.Label18.Top = 3.010417!
        Me.Label18.Width = 1.666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.25!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.760417!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "en"
        Me.Label19.Top = 2.427083!
        Me.Label19.Width = 0.1979167!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "AgencyName"
        Me.TextBox14.Height = 0.2083333!
        Me.TextBox14.Left = 0.08333334!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "AgencyName"
        Me.TextBox14.Top = 2.802083!
        Me.TextBox14.Width = 2.510417!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.04166668!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 3.0!
        Me.Line7.Width = 4.25!
        Me.Line7.X1 = 0.04166668!
        Me.Line7.X2 = 4.291667!
        Me.Line7.Y1 = 3.0!
        Me.Line7.Y2 = 3.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.2083333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.291667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "a más tardar el"
        Me.Label20.Top = 2.802083!
        Me.Label20.Width = 1.0!
        '
        'Label21
        '
        Me.Label21.Height = 0.125!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.03125!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label21.Tag = ""
        Me.Label21.Text = "[CCC de GAIN]"
        Me.Label21.Top = 4.802083!
        Me.Label21.Width = 3.885417!
        '
        'Label22
        '
        Me.Label22.Height = 0.125!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.046528!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "[Número de teléfono]"
        Me.Label22.Top = 4.802083!
        Me.Label22.Width = 2.916667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Información/Documentación que se Necesita del Participante:"
        Me.Label23.Top = 4.96875!
        Me.Label23.Width = 4.625!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.2041667!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Cuidado Infantil del Participante Etapa 1 de CalWORKs – Solicitud de Servicios de" &
    "l Proveedor (ST1-05) "
        Me.Label24.Top = 5.21875!
        Me.Label24.Width = 6.416667!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.2041667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Tamaño de la Familia e Información del Ingreso (ST1-19)"
        Me.Label25.Top = 5.479167!
        Me.Label25.Width = 3.802083!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.2041667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Verificación del Empleo (ST1-20) completado y firmado por su empleador"
        Me.Label26.Top = 5.739583!
        Me.Label26.Width = 6.052083!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.204!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Talones de cheques para"
        Me.Label27.Top = 5.989483!
        Me.Label27.Width = 1.65625!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "CheckStubPayPeriod"
        Me.TextBox15.Height = 0.2083333!
        Me.TextBox15.Left = 1.865!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "CheckStubPayPeriod"
        Me.TextBox15.Top = 5.979334!
        Me.TextBox15.Width = 1.426389!
        '
        'Label28
        '
        Me.Label28.Height = 0.5!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.204!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = resources.GetString("Label28.Text")
        Me.Label28.Top = 6.322816!
        Me.Label28.Width = 6.458333!
        '
        'Label29
        '
        Me.Label29.Height = 0.3333333!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.2041667!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Verificación de Entrenamiento (ST1-20A) – completado y regresado por su escuela/" &
    "programa de entrenamiento"
        Me.Label29.Top = 6.90625!
        Me.Label29.Width = 6.666667!
        '
        'Label30
        '
        Me.Label30.Height = 0.2083333!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.2083333!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Formulario de información de la escuela, ciclo escolar y Calendario Escolar (ST1-2" &
    "6) para los siguientes niños"
        Me.Label30.Top = 7.614583!
        Me.Label30.Width = 6.791667!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "SchoolChildren"
        Me.TextBox16.Height = 0.2083333!
        Me.TextBox16.Left = 0.2083333!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "SchoolChildren"
        Me.TextBox16.Top = 7.822917!
        Me.TextBox16.Width = 6.749306!
        '
        'Label31
        '
        Me.Label31.Height = 0.2083333!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.2083333!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Declaración jurada del proveedor de Cuidado Infantil en el Hogar completada por el" &
    " Participante (ST1-22) "
        Me.Label31.Top = 8.114584!
        Me.Label31.Width = 6.53125!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.2083333!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Otro:"
        Me.Label32.Top = 8.40625!
        Me.Label32.Width = 0.375!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.2083333!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 8.03125!
        Me.Line8.Width = 6.749306!
        Me.Line8.X1 = 0.2083333!
        Me.Line8.X2 = 6.957639!
        Me.Line8.Y1 = 8.03125!
        Me.Line8.Y2 = 8.03125!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.2041667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Verificación de la Actividad WTW (ST1-23)"
        Me.Label33.Top = 7.322917!
        Me.Label33.Width = 5.041667!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 1.866!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 6.198333!
        Me.Line9.Width = 1.427083!
        Me.Line9.X1 = 1.866!
        Me.Line9.X2 = 3.293083!
        Me.Line9.Y1 = 6.198333!
        Me.Line9.Y2 = 6.198333!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.04166668!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.7083335!
        Me.Line10.Width = 2.957638!
        Me.Line10.X1 = 0.04166668!
        Me.Line10.X2 = 2.999305!
        Me.Line10.Y1 = 0.7083335!
        Me.Line10.Y2 = 0.7083335!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.04166668!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.9583335!
        Me.Line11.Width = 2.957638!
        Me.Line11.X1 = 0.04166668!
        Me.Line11.X2 = 2.999305!
        Me.Line11.Y1 = 0.9583335!
        Me.Line11.Y2 = 0.9583335!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.90625!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.885417!
        Me.Line12.Width = 2.686805!
        Me.Line12.X1 = 0.90625!
        Me.Line12.X2 = 3.593055!
        Me.Line12.Y1 = 1.885417!
        Me.Line12.Y2 = 1.885417!
        '
        'Label34
        '
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 3.583333!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = ","
        Me.Label34.Top = 1.729167!
        Me.Label34.Width = 0.08333334!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.7298611!
        Me.Shape1.Left = 4.125!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 1.676381E-07!
        Me.Shape1.Width = 2.791667!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "Notice"
        Me.TextBox17.Height = 0.21875!
        Me.TextBox17.Left = 4.166667!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Notice"
        Me.TextBox17.Top = 0.04166683!
        Me.TextBox17.Width = 2.708333!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "ParticipantOtherDocuments"
        Me.TextBox18.Height = 0.2083333!
        Me.TextBox18.Left = 0.2083333!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "ParticipantOtherDocuments"
        Me.TextBox18.Top = 8.614584!
        Me.TextBox18.Width = 6.749306!
        '
        'Label35
        '
        Me.Label35.Height = 0.2916667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.291667!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Si usted no necesita servicios de cuidado infantil por favor communiqué con su tr" &
    "abajadora al "
        Me.Label35.Top = 0.2486113!
        Me.Label35.Width = 2.541667!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "SpecialistContact"
        Me.TextBox19.Height = 0.1645833!
        Me.TextBox19.Left = 4.291667!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")+"" ""+[SpecialistExtension]"
        Me.TextBox19.Top = 0.5416668!
        Me.TextBox19.Width = 2.375!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "ApplicationAcknowledgement"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 3.4167!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = "CheckBox1"
        Me.CheckBox26.Top = 1.104133!
        Me.CheckBox26.Width = 0.1667!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "ExtensionReauthorizationChange"
        Me.CheckBox27.Height = 0.125!
        Me.CheckBox27.Left = 3.4167!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = "CheckBox1"
        Me.CheckBox27.Top = 1.312533!
        Me.CheckBox27.Width = 0.1667!
        '
        'CheckBox28
        '
        Me.CheckBox28.DataField = "MissingDocsCasePending"
        Me.CheckBox28.Height = 0.125!
        Me.CheckBox28.Left = 3.4167!
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Style = ""
        Me.CheckBox28.Text = "CheckBox1"
        Me.CheckBox28.Top = 1.520833!
        Me.CheckBox28.Width = 0.1667!
        '
        'CheckBox29
        '
        Me.CheckBox29.DataField = "ParticipantCalWORKs"
        Me.CheckBox29.Height = 0.125!
        Me.CheckBox29.Left = 0.031!
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox29.Text = "CheckBox1"
        Me.CheckBox29.Top = 5.240502!
        Me.CheckBox29.Width = 0.1667!
        '
        'CheckBox30
        '
        Me.CheckBox30.DataField = "FamilySizeIncome"
        Me.CheckBox30.Height = 0.125!
        Me.CheckBox30.Left = 0.031!
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox30.Text = "CheckBox1"
        Me.CheckBox30.Top = 5.500901!
        Me.CheckBox30.Width = 0.1667!
        '
        'CheckBox31
        '
        Me.CheckBox31.DataField = "CheckStub"
        Me.CheckBox31.Height = 0.125!
        Me.CheckBox31.Left = 0.0313!
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox31.Text = "CheckBox1"
        Me.CheckBox31.Top = 5.989903!
        Me.CheckBox31.Width = 0.1667!
        '
        'CheckBox32
        '
        Me.CheckBox32.DataField = "EmploymentVerification"
        Me.CheckBox32.Height = 0.125!
        Me.CheckBox32.Left = 0.031!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox32.Text = "CheckBox1"
        Me.CheckBox32.Top = 5.761302!
        Me.CheckBox32.Width = 0.1667!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "SchoolTrackCalendar"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 0.0417!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox33.Text = "CheckBox1"
        Me.CheckBox33.Top = 7.63543!
        Me.CheckBox33.Width = 0.1667!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "WTWVerification"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 0.0417!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox34.Text = "CheckBox1"
        Me.CheckBox34.Top = 7.343737!
        Me.CheckBox34.Width = 0.1667!
        '
        'CheckBox35
        '
        Me.CheckBox35.DataField = "TrainingVerification"
        Me.CheckBox35.Height = 0.125!
        Me.CheckBox35.Left = 0.031!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox35.Text = "CheckBox1"
        Me.CheckBox35.Top = 6.928!
        Me.CheckBox35.Width = 0.1667!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "SelfEmploymentIncome"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 0.0313!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox36.Text = "CheckBox1"
        Me.CheckBox36.Top = 6.323202!
        Me.CheckBox36.Width = 0.1667!
        '
        'CheckBox37
        '
        Me.CheckBox37.DataField = "ParticipantOther"
        Me.CheckBox37.Height = 0.125!
        Me.CheckBox37.Left = 0.0417!
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox37.Text = "CheckBox1"
        Me.CheckBox37.Top = 8.447931!
        Me.CheckBox37.Width = 0.1667!
        '
        'CheckBox38
        '
        Me.CheckBox38.DataField = "InHomeCare"
        Me.CheckBox38.Height = 0.125!
        Me.CheckBox38.Left = 0.0417!
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Style = "font-size: 9.75pt; font-weight: bold"
        Me.CheckBox38.Text = "CheckBox1"
        Me.CheckBox38.Top = 8.135431!
        Me.CheckBox38.Width = 0.1667!
        '
        'Line336
        '
        Me.Line336.Height = 0.0!
        Me.Line336.Left = 0.0!
        Me.Line336.LineWeight = 0.0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 4.802!
        Me.Line336.Width = 3.884722!
        Me.Line336.X1 = 0.0!
        Me.Line336.X2 = 3.884722!
        Me.Line336.Y1 = 4.802!
        Me.Line336.Y2 = 4.802!
        '
        'Line338
        '
        Me.Line338.Height = 0.0!
        Me.Line338.Left = 4.011111!
        Me.Line338.LineWeight = 0.0!
        Me.Line338.Name = "Line338"
        Me.Line338.Tag = ""
        Me.Line338.Top = 4.802!
        Me.Line338.Width = 2.916667!
        Me.Line338.X1 = 4.011111!
        Me.Line338.X2 = 6.927778!
        Me.Line338.Y1 = 4.802!
        Me.Line338.Y2 = 4.802!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label436, Me.Label1})
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.PrintAtBottom = True
        '
        'Label436
        '
        Me.Label436.Height = 0.16667!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 0.0!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Arial Narrow; font-size: 8.25pt; font-weight: normal; " &
    "text-align: left"
        Me.Label436.Tag = ""
        Me.Label436.Text = "ST1-10A (Participant Checklist)  (8/09) SPANISH"
        Me.Label436.Top = 0.0!
        Me.Label436.Width = 3.0833!
        '
        'Label1
        '
        Me.Label1.Height = 0.16667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.2965!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "VÉASE AL DORSO ->"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 3.0833!
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2})
        Me.Header1.Height = 0.479!
        Me.Header1.Name = "Header1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyAddress"
        Me.TextBox1.Height = 0.2604!
        Me.TextBox1.Left = 0.04165006!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=([AgencyStreetAddress]) & "", "" & ([AgencyCityState]) & ""  "" & (FormatField([Age" &
    "ncyZipCode],""ZipCode""))"
        Me.TextBox1.Top = 0.2188!
        Me.TextBox1.Width = 6.9167!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "AgencyName"
        Me.TextBox2.Height = 0.2188!
        Me.TextBox2.Left = 0.04165006!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "AgencyName"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 6.9167!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyStaffExtension, Me.txtAgencyStaffPhone, Me.txtSpecialistExtensionQuestions, Me.txtSpecialistPhoneQuestions, Me.TextBox3, Me.Label382, Me.txtAgencyStaffPerson, Me.Line384, Me.Line385, Me.Label388, Me.Label389, Me.Label390, Me.Label392, Me.Label394, Me.Label396, Me.Label398, Me.Label401, Me.Label403, Me.Label405, Me.Label408, Me.Label410, Me.Label414, Me.Label416, Me.Label417, Me.Label419, Me.Label421, Me.Label422, Me.txtStaffName, Me.Line424, Me.Line425, Me.Label428, Me.Label429, Me.Line430, Me.Label431, Me.Label432, Me.txtProviderOtherDocuments, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24, Me.CheckBox25})
        Me.GroupFooter1.Height = 6.416667!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtAgencyStaffExtension
        '
        Me.txtAgencyStaffExtension.DataField = "NoProviderSpecialistExtension"
        Me.txtAgencyStaffExtension.Height = 0.2083333!
        Me.txtAgencyStaffExtension.Left = 6.256001!
        Me.txtAgencyStaffExtension.Name = "txtAgencyStaffExtension"
        Me.txtAgencyStaffExtension.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyStaffExtension.Tag = ""
        Me.txtAgencyStaffExtension.Text = "NoProviderSpecialistExtension"
        Me.txtAgencyStaffExtension.Top = 1.166667!
        Me.txtAgencyStaffExtension.Width = 0.7030272!
        '
        'txtAgencyStaffPhone
        '
        Me.txtAgencyStaffPhone.CanGrow = False
        Me.txtAgencyStaffPhone.DataField = "AgencyStaffPhone"
        Me.txtAgencyStaffPhone.Height = 0.2083333!
        Me.txtAgencyStaffPhone.Left = 3.985!
        Me.txtAgencyStaffPhone.Name = "txtAgencyStaffPhone"
        Me.txtAgencyStaffPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyStaffPhone.Tag = ""
        Me.txtAgencyStaffPhone.Text = "=FormatField([NoProviderSpecialistPhone],""PhoneNumber"")"
        Me.txtAgencyStaffPhone.Top = 1.167!
        Me.txtAgencyStaffPhone.Width = 2.270833!
        '
        'txtSpecialistExtensionQuestions
        '
        Me.txtSpecialistExtensionQuestions.DataField = "SpecialistExtension2"
        Me.txtSpecialistExtensionQuestions.Height = 0.2083333!
        Me.txtSpecialistExtensionQuestions.Left = 6.291667!
        Me.txtSpecialistExtensionQuestions.Name = "txtSpecialistExtensionQuestions"
        Me.txtSpecialistExtensionQuestions.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialistExtensionQuestions.Tag = ""
        Me.txtSpecialistExtensionQuestions.Text = "SpecialistExtension2"
        Me.txtSpecialistExtensionQuestions.Top = 5.333333!
        Me.txtSpecialistExtensionQuestions.Width = 0.6666667!
        '
        'txtSpecialistPhoneQuestions
        '
        Me.txtSpecialistPhoneQuestions.CanGrow = False
        Me.txtSpecialistPhoneQuestions.DataField = "SpecialistPhoneQuestions"
        Me.txtSpecialistPhoneQuestions.Height = 0.2083333!
        Me.txtSpecialistPhoneQuestions.Left = 4.719!
        Me.txtSpecialistPhoneQuestions.Name = "txtSpecialistPhoneQuestions"
        Me.txtSpecialistPhoneQuestions.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialistPhoneQuestions.Tag = ""
        Me.txtSpecialistPhoneQuestions.Text = "=FormatField([SpecialistPhone2],""PhoneNumber"")"
        Me.txtSpecialistPhoneQuestions.Top = 5.333!
        Me.txtSpecialistPhoneQuestions.Width = 1.572999!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "SpecialistTitle2"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 4.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "SpecialistTitle"
        Me.TextBox3.Top = 6.042!
        Me.TextBox3.Width = 2.833667!
        '
        'Label382
        '
        Me.Label382.Height = 0.375!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 0.1979167!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "En cuanto usted haya seleccionado a un proveedor de cuidado infantil o si usted n" &
    "ecesita asistencia para encontrar un proveedor de cuidado infantil, por favor ll" &
    "ame:"
        Me.Label382.Top = 0.6666667!
        Me.Label382.Width = 6.71875!
        '
        'txtAgencyStaffPerson
        '
        Me.txtAgencyStaffPerson.CanGrow = False
        Me.txtAgencyStaffPerson.DataField = "NoProviderSpecialistName"
        Me.txtAgencyStaffPerson.Height = 0.2083333!
        Me.txtAgencyStaffPerson.Left = 0.3548611!
        Me.txtAgencyStaffPerson.Name = "txtAgencyStaffPerson"
        Me.txtAgencyStaffPerson.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyStaffPerson.Tag = ""
        Me.txtAgencyStaffPerson.Text = "NoProviderSpecialistName"
        Me.txtAgencyStaffPerson.Top = 1.166667!
        Me.txtAgencyStaffPerson.Width = 3.478139!
        '
        'Line384
        '
        Me.Line384.Height = 0.0!
        Me.Line384.Left = 0.3541667!
        Me.Line384.LineWeight = 0.0!
        Me.Line384.Name = "Line384"
        Me.Line384.Tag = ""
        Me.Line384.Top = 1.375!
        Me.Line384.Width = 3.478833!
        Me.Line384.X1 = 0.3541667!
        Me.Line384.X2 = 3.833!
        Me.Line384.Y1 = 1.375!
        Me.Line384.Y2 = 1.375!
        '
        'Line385
        '
        Me.Line385.Height = 0.0!
        Me.Line385.Left = 4.031944!
        Me.Line385.LineWeight = 0.0!
        Me.Line385.Name = "Line385"
        Me.Line385.Tag = ""
        Me.Line385.Top = 1.375!
        Me.Line385.Width = 2.927084!
        Me.Line385.X1 = 4.031944!
        Me.Line385.X2 = 6.959028!
        Me.Line385.Y1 = 1.375!
        Me.Line385.Y2 = 1.375!
        '
        'Label388
        '
        Me.Label388.Height = 0.1666667!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0.3541667!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label388.Tag = ""
        Me.Label388.Text = "[Personal de la Agencia]"
        Me.Label388.Top = 1.375!
        Me.Label388.Width = 3.478833!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 4.03125!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label389.Tag = ""
        Me.Label389.Text = "[Número de teléfono]"
        Me.Label389.Top = 1.375!
        Me.Label389.Width = 2.927083!
        '
        'Label390
        '
        Me.Label390.Height = 0.2083333!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 0.0!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label390.Tag = ""
        Me.Label390.Text = "Información/Documentación del Proveedor:"
        Me.Label390.Top = 0.125!
        Me.Label390.Width = 3.354167!
        '
        'Label392
        '
        Me.Label392.Height = 0.2083333!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 0.3333333!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label392.Tag = ""
        Me.Label392.Text = "Cuidado Infantil del Participante Etapa 1 de CalWORKs – Solicitud de Servicios de" &
    "l Proveedor (ST1-05)"
        Me.Label392.Top = 1.958333!
        Me.Label392.Width = 6.583667!
        '
        'Label394
        '
        Me.Label394.Height = 0.2083333!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 0.3326389!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label394.Tag = ""
        Me.Label394.Text = "Tarifa General del Proveedor"
        Me.Label394.Top = 2.25!
        Me.Label394.Width = 3.802083!
        '
        'Label396
        '
        Me.Label396.Height = 0.2083333!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 0.3333333!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label396.Tag = ""
        Me.Label396.Text = "Copia de la Licencia vigente de la División de Licenciamiento para Ofrecer Cuidad" &
    "o en la Comunidad"
        Me.Label396.Top = 2.541667!
        Me.Label396.Width = 6.291667!
        '
        'Label398
        '
        Me.Label398.Height = 0.1875!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 0.1979167!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.Label398.Tag = ""
        Me.Label398.Text = "Usted no ha seleccionado a un proveedor de cuidado infantil."
        Me.Label398.Top = 0.4583333!
        Me.Label398.Width = 4.260417!
        '
        'Label401
        '
        Me.Label401.Height = 0.2083333!
        Me.Label401.HyperLink = Nothing
        Me.Label401.Left = 0.2013889!
        Me.Label401.Name = "Label401"
        Me.Label401.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.Label401.Tag = ""
        Me.Label401.Text = "Si usted ha seleccionado a un proveedor de cuidado infantil, necesitamos lo sigui" &
    "ente:"
        Me.Label401.Top = 1.666667!
        Me.Label401.Width = 5.916667!
        '
        'Label403
        '
        Me.Label403.Height = 0.375!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 0.3333333!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label403.Tag = ""
        Me.Label403.Text = "Comprobante de su edad (pasaporte que no esté expirado o identificación con foto e" &
    "mitida por el gobierno).  La Tarjeta de Identificación original tiene que ser pr" &
    "esentada en nuestra oficina."
        Me.Label403.Top = 2.833333!
        Me.Label403.Width = 6.625!
        '
        'Label405
        '
        Me.Label405.Height = 0.2083333!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 0.3326389!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label405.Tag = ""
        Me.Label405.Text = "Formulario W-9"
        Me.Label405.Top = 3.583333!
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
        Me.Label408.Text = "Formulario de Auto Certificación de Salud y Seguridad (CCP 4)"
        Me.Label408.Top = 3.875!
        Me.Label408.Width = 4.479167!
        '
        'Label410
        '
        Me.Label410.Height = 0.1875!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 0.3333333!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label410.Tag = ""
        Me.Label410.Text = "Otro: "
        Me.Label410.Top = 4.75!
        Me.Label410.Width = 0.3958333!
        '
        'Label414
        '
        Me.Label414.Height = 0.2083333!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 0.3326389!
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label414.Tag = ""
        Me.Label414.Text = "Copia "
        Me.Label414.Top = 3.291667!
        Me.Label414.Width = 0.4479167!
        '
        'Label416
        '
        Me.Label416.Height = 0.2083333!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 0.7291667!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label416.Tag = ""
        Me.Label416.Text = "firmada"
        Me.Label416.Top = 3.291667!
        Me.Label416.Width = 0.5416667!
        '
        'Label417
        '
        Me.Label417.Height = 0.2083333!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 1.28125!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label417.Tag = ""
        Me.Label417.Text = "de la tarjeta de Seguro Social  "
        Me.Label417.Top = 3.291667!
        Me.Label417.Width = 1.927083!
        '
        'Label419
        '
        Me.Label419.Height = 0.2083333!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 0.3326389!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label419.Tag = ""
        Me.Label419.Text = "Declaración de Exención (CCP 1)"
        Me.Label419.Top = 4.166667!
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
        Me.Label421.Text = "Solicitud de Registro con Trustline (TRL 1)/Escáner"
        Me.Label421.Top = 4.458333!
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
        Me.Label422.Text = "Si usted tiene alguna pregunta o duda, por favor comuníquese conmigo al "
        Me.Label422.Top = 5.333333!
        Me.Label422.Width = 4.770334!
        '
        'txtStaffName
        '
        Me.txtStaffName.CanGrow = False
        Me.txtStaffName.DataField = "SpecialistName2"
        Me.txtStaffName.Height = 0.2083333!
        Me.txtStaffName.Left = 0.04236111!
        Me.txtStaffName.Name = "txtStaffName"
        Me.txtStaffName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtStaffName.Tag = ""
        Me.txtStaffName.Text = "SpecialistName2"
        Me.txtStaffName.Top = 6.041667!
        Me.txtStaffName.Width = 3.791667!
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
        Me.Line425.Left = 4.635417!
        Me.Line425.LineWeight = 0.0!
        Me.Line425.Name = "Line425"
        Me.Line425.Tag = ""
        Me.Line425.Top = 5.541667!
        Me.Line425.Width = 2.354166!
        Me.Line425.X1 = 4.635417!
        Me.Line425.X2 = 6.989583!
        Me.Line425.Y1 = 5.541667!
        Me.Line425.Y2 = 5.541667!
        '
        'Label428
        '
        Me.Label428.Height = 0.1666667!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 0.04652778!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label428.Tag = ""
        Me.Label428.Text = "[Nombre del personal]"
        Me.Label428.Top = 6.25!
        Me.Label428.Width = 3.791667!
        '
        'Label429
        '
        Me.Label429.Height = 0.1666667!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 3.958333!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label429.Tag = ""
        Me.Label429.Text = "[Título]"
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
        Me.Label431.Text = "Atentamente,"
        Me.Label431.Top = 5.666667!
        Me.Label431.Width = 1.302083!
        '
        'Label432
        '
        Me.Label432.Height = 0.2083333!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 3.854167!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label432.Tag = ""
        Me.Label432.Text = ","
        Me.Label432.Top = 6.09375!
        Me.Label432.Width = 0.08333334!
        '
        'txtProviderOtherDocuments
        '
        Me.txtProviderOtherDocuments.DataField = "ProviderOtherDocuments"
        Me.txtProviderOtherDocuments.Height = 0.2083333!
        Me.txtProviderOtherDocuments.Left = 0.3333333!
        Me.txtProviderOtherDocuments.Name = "txtProviderOtherDocuments"
        Me.txtProviderOtherDocuments.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtProviderOtherDocuments.Tag = ""
        Me.txtProviderOtherDocuments.Text = "ProviderOtherDocuments"
        Me.txtProviderOtherDocuments.Top = 4.989583!
        Me.txtProviderOtherDocuments.Width = 6.624306!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NoProvider"
        Me.CheckBox14.Height = 0.125!
        Me.CheckBox14.Left = 0.0417!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox1"
        Me.CheckBox14.Top = 0.4792!
        Me.CheckBox14.Width = 0.1667!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "SelectedProvider"
        Me.CheckBox15.Height = 0.125!
        Me.CheckBox15.Left = 0.00417!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox1"
        Me.CheckBox15.Top = 1.6875!
        Me.CheckBox15.Width = 0.1667!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "ProviderCalWORKs"
        Me.CheckBox16.Height = 0.125!
        Me.CheckBox16.Left = 0.1667!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox1"
        Me.CheckBox16.Top = 1.9792!
        Me.CheckBox16.Width = 0.1667!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "ProviderRateSheet"
        Me.CheckBox17.Height = 0.125!
        Me.CheckBox17.Left = 0.1667!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox1"
        Me.CheckBox17.Top = 2.2708!
        Me.CheckBox17.Width = 0.1667!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "CareLicense"
        Me.CheckBox18.Height = 0.125!
        Me.CheckBox18.Left = 0.1667!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox1"
        Me.CheckBox18.Top = 2.5625!
        Me.CheckBox18.Width = 0.1667!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "ProofOfAge"
        Me.CheckBox19.Height = 0.125!
        Me.CheckBox19.Left = 0.1667!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox1"
        Me.CheckBox19.Top = 2.8542!
        Me.CheckBox19.Width = 0.1667!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "SocialSecurityCard"
        Me.CheckBox20.Height = 0.125!
        Me.CheckBox20.Left = 0.1667!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = "CheckBox1"
        Me.CheckBox20.Top = 3.3125!
        Me.CheckBox20.Width = 0.1667!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "W9Form"
        Me.CheckBox21.Height = 0.125!
        Me.CheckBox21.Left = 0.1667!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox1"
        Me.CheckBox21.Top = 3.6042!
        Me.CheckBox21.Width = 0.1667!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "HealthSafetyCert"
        Me.CheckBox22.Height = 0.125!
        Me.CheckBox22.Left = 0.1667!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = "CheckBox1"
        Me.CheckBox22.Top = 3.8958!
        Me.CheckBox22.Width = 0.1667!
        '
        'CheckBox23
        '
        Me.CheckBox23.DataField = "Exempt"
        Me.CheckBox23.Height = 0.125!
        Me.CheckBox23.Left = 0.1667!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = "CheckBox1"
        Me.CheckBox23.Top = 4.1875!
        Me.CheckBox23.Width = 0.1667!
        '
        'CheckBox24
        '
        Me.CheckBox24.DataField = "ProviderOther"
        Me.CheckBox24.Height = 0.125!
        Me.CheckBox24.Left = 0.1667!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = "CheckBox1"
        Me.CheckBox24.Top = 4.7917!
        Me.CheckBox24.Width = 0.1667!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "TrustlineRegistry"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 0.1667!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = "CheckBox1"
        Me.CheckBox25.Top = 4.4792!
        Me.CheckBox25.Width = 0.1667!
        '
        'FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERep" &
    "ort2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST110A]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStaffExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStaffPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistExtensionQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhoneQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStaffPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
