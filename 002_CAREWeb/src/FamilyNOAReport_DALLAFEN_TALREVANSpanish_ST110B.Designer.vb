<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B
	Inherits GrapeCity.ActiveReports.SectionReport

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate_Top = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCaseName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label299 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text276 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line306 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line308 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label310 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label501 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName_Dear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text323 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line325 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label331 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label332 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label333 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName_Call = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line336 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line338 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line345 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line346 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line347 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line348 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line349 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label350 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line350 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate_Top, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName_Dear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName_Call, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label389, Me.txtSpecialistPhoneNumber, Me.txtSpecialistExtension, Me.Label256, Me.txtNOADate_Top, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.txtCaseName, Me.Label299, Me.Text276, Me.Label300, Me.Label301, Me.Label250, Me.Line306, Me.Line308, Me.txtAgencyPhone, Me.Label310, Me.Label311, Me.Label312, Me.Label313, Me.Label314, Me.Label501, Me.txtFamilyName_Dear, Me.Text323, Me.Line325, Me.Label327, Me.Label331, Me.Label332, Me.Label333, Me.txtSpecialistName_Call, Me.Line336, Me.Line338, Me.Label340, Me.txtAgencyAddress, Me.txtAgencyPhoneNumber, Me.txtAgencyName, Me.Line345, Me.Line346, Me.Line347, Me.Line348, Me.Line349, Me.Label350, Me.Label352, Me.Label433, Me.Line350, Me.Label351, Me.Label353})
        Me.GroupHeader1.Height = 7.010417!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.156!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ST1-10B (5/10) (Confirmation of Receipt of Participant Request-Change) SPANISH"
        Me.Label1.Top = 0.083!
        Me.Label1.Width = 5.166667!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 5.052083!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label389.Tag = ""
        Me.Label389.Text = "[Telephone Number]"
        Me.Label389.Top = 4.916667!
        Me.Label389.Width = 1.65625!
        '
        'txtSpecialistPhoneNumber
        '
        Me.txtSpecialistPhoneNumber.CanGrow = False
        Me.txtSpecialistPhoneNumber.DataField = "SpecialistNumber"
        Me.txtSpecialistPhoneNumber.Height = 0.2083333!
        Me.txtSpecialistPhoneNumber.Left = 5.051583!
        Me.txtSpecialistPhoneNumber.Name = "txtSpecialistPhoneNumber"
        Me.txtSpecialistPhoneNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtSpecialistPhoneNumber.Tag = ""
        Me.txtSpecialistPhoneNumber.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")"
        Me.txtSpecialistPhoneNumber.Top = 4.708333!
        Me.txtSpecialistPhoneNumber.Width = 1.521333!
        '
        'txtSpecialistExtension
        '
        Me.txtSpecialistExtension.DataField = "SpecialistExtension"
        Me.txtSpecialistExtension.Height = 0.2083333!
        Me.txtSpecialistExtension.Left = 6.114583!
        Me.txtSpecialistExtension.Name = "txtSpecialistExtension"
        Me.txtSpecialistExtension.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialistExtension.Tag = ""
        Me.txtSpecialistExtension.Text = "SpecialistExtension"
        Me.txtSpecialistExtension.Top = 4.708333!
        Me.txtSpecialistExtension.Width = 0.59375!
        '
        'Label256
        '
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 4.239583!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label256.Tag = ""
        Me.Label256.Text = "[Date]"
        Me.Label256.Top = 6.125!
        Me.Label256.Width = 1.520833!
        '
        'txtNOADate_Top
        '
        Me.txtNOADate_Top.DataField = "NOADate"
        Me.txtNOADate_Top.Height = 0.2083333!
        Me.txtNOADate_Top.Left = 0.3229164!
        Me.txtNOADate_Top.Name = "txtNOADate_Top"
        Me.txtNOADate_Top.OutputFormat = resources.GetString("txtNOADate_Top.OutputFormat")
        Me.txtNOADate_Top.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtNOADate_Top.Tag = ""
        Me.txtNOADate_Top.Text = "NOADate"
        Me.txtNOADate_Top.Top = 0.5833334!
        Me.txtNOADate_Top.Width = 2.958333!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.CanGrow = False
        Me.txtFamilyAddress.DataField = "StreetAddress"
        Me.txtFamilyAddress.Height = 0.2083333!
        Me.txtFamilyAddress.Left = 0.3229164!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyAddress.Tag = ""
        Me.txtFamilyAddress.Text = "StreetAddress"
        Me.txtFamilyAddress.Top = 1.083333!
        Me.txtFamilyAddress.Width = 2.958333!
        '
        'txtFamilyCityStateZip
        '
        Me.txtFamilyCityStateZip.CanGrow = False
        Me.txtFamilyCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Height = 0.2083333!
        Me.txtFamilyCityStateZip.Left = 0.3229164!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyCityStateZip.Tag = ""
        Me.txtFamilyCityStateZip.Text = "=([CityState]) & ""  "" & (FormatField([ZipCode],""ZipCode""))"
        Me.txtFamilyCityStateZip.Top = 1.333333!
        Me.txtFamilyCityStateZip.Width = 2.958333!
        '
        'txtCaseName
        '
        Me.txtCaseName.CanGrow = False
        Me.txtCaseName.DataField = "CaseName"
        Me.txtCaseName.Height = 0.2083333!
        Me.txtCaseName.Left = 0.3229164!
        Me.txtCaseName.Name = "txtCaseName"
        Me.txtCaseName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCaseName.Tag = ""
        Me.txtCaseName.Text = "CaseName"
        Me.txtCaseName.Top = 0.8333334!
        Me.txtCaseName.Width = 2.958333!
        '
        'Label299
        '
        Me.Label299.Height = 0.2083333!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.3229164!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = "Su solicitud para servicios de Cuidado Infantil de CalWORKs Etapa 1 recibida en"
        Me.Label299.Top = 2.5!
        Me.Label299.Width = 5.0!
        '
        'Text276
        '
        Me.Text276.CanGrow = False
        Me.Text276.DataField = "SpecialistName"
        Me.Text276.Height = 0.2083333!
        Me.Text276.Left = 0.3437497!
        Me.Text276.Name = "Text276"
        Me.Text276.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text276.Tag = ""
        Me.Text276.Text = "SpecialistName"
        Me.Text276.Top = 5.916667!
        Me.Text276.Width = 3.666667!
        '
        'Label300
        '
        Me.Label300.Height = 0.2083333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.3229164!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Gracias."
        Me.Label300.Top = 5.291667!
        Me.Label300.Width = 0.9166667!
        '
        'Label301
        '
        Me.Label301.Height = 0.2083333!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.3229164!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Sinceramente,"
        Me.Label301.Top = 5.666667!
        Me.Label301.Width = 0.9375!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.3229164!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label250.Tag = ""
        Me.Label250.Text = "[Staff Name]"
        Me.Label250.Top = 6.125!
        Me.Label250.Width = 3.665972!
        '
        'Line306
        '
        Me.Line306.Height = 0!
        Me.Line306.Left = 0.3229164!
        Me.Line306.LineWeight = 0!
        Me.Line306.Name = "Line306"
        Me.Line306.Tag = ""
        Me.Line306.Top = 6.125!
        Me.Line306.Width = 3.665972!
        Me.Line306.X1 = 0.3229164!
        Me.Line306.X2 = 3.988888!
        Me.Line306.Y1 = 6.125!
        Me.Line306.Y2 = 6.125!
        '
        'Line308
        '
        Me.Line308.Height = 0!
        Me.Line308.Left = 4.239583!
        Me.Line308.LineWeight = 0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 6.125!
        Me.Line308.Width = 1.520833!
        Me.Line308.X1 = 4.239583!
        Me.Line308.X2 = 5.760417!
        Me.Line308.Y1 = 6.125!
        Me.Line308.Y2 = 6.125!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "NOADate"
        Me.txtAgencyPhone.Height = 0.2083333!
        Me.txtAgencyPhone.Left = 4.239583!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.OutputFormat = resources.GetString("txtAgencyPhone.OutputFormat")
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "NOADate"
        Me.txtAgencyPhone.Top = 5.906667!
        Me.txtAgencyPhone.Width = 1.520833!
        '
        'Label310
        '
        Me.Label310.Height = 0.2083333!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.03124976!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Confirmación de Recibo de su Solicitud de Cuidado Infantil de CalWORKs-Cambio"
        Me.Label310.Top = 8.195639E-08!
        Me.Label310.Width = 6.919445!
        '
        'Label311
        '
        Me.Label311.Height = 0.2083333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 3.322916!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "[Date]"
        Me.Label311.Top = 0.5833334!
        Me.Label311.Width = 0.9166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.2083333!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 3.322916!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "[Case Name]"
        Me.Label312.Top = 0.8333334!
        Me.Label312.Width = 0.9166667!
        '
        'Label313
        '
        Me.Label313.Height = 0.2083333!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 3.322916!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "[Address]"
        Me.Label313.Top = 1.083333!
        Me.Label313.Width = 0.9166667!
        '
        'Label314
        '
        Me.Label314.Height = 0.2083333!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 3.322916!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "[City, State, Zip Code]"
        Me.Label314.Top = 1.333333!
        Me.Label314.Width = 1.385417!
        '
        'Label501
        '
        Me.Label501.Height = 0.2083333!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 0.3229164!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Estimado(a)"
        Me.Label501.Top = 1.833333!
        Me.Label501.Width = 0.7916667!
        '
        'txtFamilyName_Dear
        '
        Me.txtFamilyName_Dear.CanGrow = False
        Me.txtFamilyName_Dear.DataField = "FamilyName"
        Me.txtFamilyName_Dear.Height = 0.2083333!
        Me.txtFamilyName_Dear.Left = 1.145833!
        Me.txtFamilyName_Dear.Name = "txtFamilyName_Dear"
        Me.txtFamilyName_Dear.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtFamilyName_Dear.Tag = ""
        Me.txtFamilyName_Dear.Text = "FamilyName"
        Me.txtFamilyName_Dear.Top = 1.833333!
        Me.txtFamilyName_Dear.Width = 2.218055!
        '
        'Text323
        '
        Me.Text323.DataField = "EffectiveDate"
        Me.Text323.Height = 0.2083333!
        Me.Text323.Left = 5.3125!
        Me.Text323.Name = "Text323"
        Me.Text323.OutputFormat = resources.GetString("Text323.OutputFormat")
        Me.Text323.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Text323.Tag = ""
        Me.Text323.Text = "EffectiveDate"
        Me.Text323.Top = 2.5!
        Me.Text323.Width = 0.7916667!
        '
        'Line325
        '
        Me.Line325.Height = 0!
        Me.Line325.Left = 5.3125!
        Me.Line325.LineWeight = 0!
        Me.Line325.Name = "Line325"
        Me.Line325.Tag = ""
        Me.Line325.Top = 2.697917!
        Me.Line325.Width = 0.791667!
        Me.Line325.X1 = 5.3125!
        Me.Line325.X2 = 6.104167!
        Me.Line325.Y1 = 2.697917!
        Me.Line325.Y2 = 2.697917!
        '
        'Label327
        '
        Me.Label327.Height = 0.2083333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.3229164!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "ha sido referida a la siguiente agencia de cuidado infantil:"
        Me.Label327.Top = 2.854167!
        Me.Label327.Width = 5.911806!
        '
        'Label331
        '
        Me.Label331.Height = 0.2083333!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 0.322222!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label331.Tag = ""
        Me.Label331.Text = "La agencia anotada anteriormente estará a cargo de su solicitud y le asistirá con " &
    "sus necesidades de"
        Me.Label331.Top = 4.208333!
        Me.Label331.Width = 6.416667!
        '
        'Label332
        '
        Me.Label332.Height = 0.2083333!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 0.3229164!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label332.Tag = ""
        Me.Label332.Text = "cuidado infantil.  Usted debe ser contactado por esta agencia en los próxima días." &
    "  Si tiene alguna pregunta"
        Me.Label332.Top = 4.458333!
        Me.Label332.Width = 6.645833!
        '
        'Label333
        '
        Me.Label333.Height = 0.2083333!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.3229164!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label333.Tag = ""
        Me.Label333.Text = "acerca de esta carta, por favor llame a"
        Me.Label333.Top = 4.708333!
        Me.Label333.Width = 2.4375!
        '
        'txtSpecialistName_Call
        '
        Me.txtSpecialistName_Call.CanGrow = False
        Me.txtSpecialistName_Call.DataField = "SpecialistName"
        Me.txtSpecialistName_Call.Height = 0.2083333!
        Me.txtSpecialistName_Call.Left = 2.760416!
        Me.txtSpecialistName_Call.Name = "txtSpecialistName_Call"
        Me.txtSpecialistName_Call.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialistName_Call.Tag = ""
        Me.txtSpecialistName_Call.Text = "SpecialistName"
        Me.txtSpecialistName_Call.Top = 4.708333!
        Me.txtSpecialistName_Call.Width = 2.09375!
        '
        'Line336
        '
        Me.Line336.Height = 0!
        Me.Line336.Left = 2.729166!
        Me.Line336.LineWeight = 0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 4.916667!
        Me.Line336.Width = 2.125!
        Me.Line336.X1 = 2.729166!
        Me.Line336.X2 = 4.854167!
        Me.Line336.Y1 = 4.916667!
        Me.Line336.Y2 = 4.916667!
        '
        'Line338
        '
        Me.Line338.Height = 0!
        Me.Line338.Left = 5.052083!
        Me.Line338.LineWeight = 0!
        Me.Line338.Name = "Line338"
        Me.Line338.Tag = ""
        Me.Line338.Top = 4.916667!
        Me.Line338.Width = 1.677083!
        Me.Line338.X1 = 5.052083!
        Me.Line338.X2 = 6.729167!
        Me.Line338.Y1 = 4.916667!
        Me.Line338.Y2 = 4.916667!
        '
        'Label340
        '
        Me.Label340.Height = 0.2083333!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 4.854167!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label340.Tag = ""
        Me.Label340.Text = "al"
        Me.Label340.Top = 4.708333!
        Me.Label340.Width = 0.1770833!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyCityStateZipFormatted"
        Me.txtAgencyAddress.Height = 0.2083333!
        Me.txtAgencyAddress.Left = 0.03124976!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "=([AgencyStreetAddress]) & "", "" & ([AgencyCityState]) & ""  "" & (FormatField([Age" &
    "ncyZipCode],""ZipCode""))"
        Me.txtAgencyAddress.Top = 3.583333!
        Me.txtAgencyAddress.Width = 6.916667!
        '
        'txtAgencyPhoneNumber
        '
        Me.txtAgencyPhoneNumber.CanGrow = False
        Me.txtAgencyPhoneNumber.DataField = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Height = 0.2083333!
        Me.txtAgencyPhoneNumber.Left = 0.03124976!
        Me.txtAgencyPhoneNumber.Name = "txtAgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyPhoneNumber.Tag = ""
        Me.txtAgencyPhoneNumber.Text = "=FormatField([AgencyPhoneNumber],""PhoneNumber"")"
        Me.txtAgencyPhoneNumber.Top = 3.833333!
        Me.txtAgencyPhoneNumber.Width = 6.916667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0.03124976!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 3.333333!
        Me.txtAgencyName.Width = 6.916667!
        '
        'Line345
        '
        Me.Line345.Height = 0!
        Me.Line345.Left = 0.1562498!
        Me.Line345.LineWeight = 2!
        Me.Line345.Name = "Line345"
        Me.Line345.Tag = ""
        Me.Line345.Top = 0.2083334!
        Me.Line345.Width = 6.6875!
        Me.Line345.X1 = 0.1562498!
        Me.Line345.X2 = 6.84375!
        Me.Line345.Y1 = 0.2083334!
        Me.Line345.Y2 = 0.2083334!
        '
        'Line346
        '
        Me.Line346.Height = 0!
        Me.Line346.Left = 0.3229164!
        Me.Line346.LineWeight = 0!
        Me.Line346.Name = "Line346"
        Me.Line346.Tag = ""
        Me.Line346.Top = 0.7916667!
        Me.Line346.Width = 2.957639!
        Me.Line346.X1 = 0.3229164!
        Me.Line346.X2 = 3.280555!
        Me.Line346.Y1 = 0.7916667!
        Me.Line346.Y2 = 0.7916667!
        '
        'Line347
        '
        Me.Line347.Height = 0!
        Me.Line347.Left = 0.3229164!
        Me.Line347.LineWeight = 0!
        Me.Line347.Name = "Line347"
        Me.Line347.Tag = ""
        Me.Line347.Top = 1.041667!
        Me.Line347.Width = 2.957639!
        Me.Line347.X1 = 0.3229164!
        Me.Line347.X2 = 3.280555!
        Me.Line347.Y1 = 1.041667!
        Me.Line347.Y2 = 1.041667!
        '
        'Line348
        '
        Me.Line348.Height = 0!
        Me.Line348.Left = 0.3229164!
        Me.Line348.LineWeight = 0!
        Me.Line348.Name = "Line348"
        Me.Line348.Tag = ""
        Me.Line348.Top = 1.291667!
        Me.Line348.Width = 2.957639!
        Me.Line348.X1 = 0.3229164!
        Me.Line348.X2 = 3.280555!
        Me.Line348.Y1 = 1.291667!
        Me.Line348.Y2 = 1.291667!
        '
        'Line349
        '
        Me.Line349.Height = 0!
        Me.Line349.Left = 0.3229164!
        Me.Line349.LineWeight = 0!
        Me.Line349.Name = "Line349"
        Me.Line349.Tag = ""
        Me.Line349.Top = 1.541667!
        Me.Line349.Width = 2.957639!
        Me.Line349.X1 = 0.3229164!
        Me.Line349.X2 = 3.280555!
        Me.Line349.Y1 = 1.541667!
        Me.Line349.Y2 = 1.541667!
        '
        'Label350
        '
        Me.Label350.Height = 0.1666667!
        Me.Label350.HyperLink = Nothing
        Me.Label350.Left = 6.739583!
        Me.Label350.Name = "Label350"
        Me.Label350.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label350.Tag = ""
        Me.Label350.Text = "."
        Me.Label350.Top = 4.75!
        Me.Label350.Width = 0.08333334!
        '
        'Label352
        '
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 1.145833!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label352.Tag = ""
        Me.Label352.Text = "[Participant's Name]"
        Me.Label352.Top = 2.041667!
        Me.Label352.Width = 2.218055!
        '
        'Label433
        '
        Me.Label433.Height = 0.2083333!
        Me.Label433.HyperLink = Nothing
        Me.Label433.Left = 3.364583!
        Me.Label433.Name = "Label433"
        Me.Label433.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label433.Tag = ""
        Me.Label433.Text = ","
        Me.Label433.Top = 1.875!
        Me.Label433.Width = 0.08333334!
        '
        'Line350
        '
        Me.Line350.Height = 0!
        Me.Line350.Left = 1.145833!
        Me.Line350.LineWeight = 0!
        Me.Line350.Name = "Line350"
        Me.Line350.Tag = ""
        Me.Line350.Top = 2.041667!
        Me.Line350.Width = 2.218055!
        Me.Line350.X1 = 1.145833!
        Me.Line350.X2 = 3.363888!
        Me.Line350.Y1 = 2.041667!
        Me.Line350.Y2 = 2.041667!
        '
        'Label351
        '
        Me.Label351.Height = 0.1666667!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 5.311805!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label351.Tag = ""
        Me.Label351.Text = "[Date]"
        Me.Label351.Top = 2.708333!
        Me.Label351.Width = 0.7916667!
        '
        'Label353
        '
        Me.Label353.Height = 0.1666667!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 2.760416!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label353.Tag = ""
        Me.Label353.Text = "[Staff Name]"
        Me.Label353.Top = 4.916667!
        Me.Label353.Width = 2.09375!
        '
        'FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST110B]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" &
            "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate_Top, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName_Dear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName_Call, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label350, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOADate_Top As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCaseName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text276 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line306 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line308 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label310 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label501 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName_Dear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text323 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line325 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label331 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label332 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label333 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName_Call As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line336 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line338 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label340 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line345 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line346 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line347 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line348 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line349 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label350 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line350 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
