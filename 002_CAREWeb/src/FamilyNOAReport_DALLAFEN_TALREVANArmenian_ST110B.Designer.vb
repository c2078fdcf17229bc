<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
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
        Dim ChildReportSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line325 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Line353 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label305})
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label305
        '
        Me.Label305.Height = 0.1666667!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.104!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "ST1-10B (5/10) (Confirmation of Receipt of Participant Request-Change)"
        Me.Label305.Top = 0.0!
        Me.Label305.Width = 5.166667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label356, Me.txtSpecialistName_Call, Me.Label354, Me.Label299, Me.txtSpecialistPhoneNumber, Me.txtSpecialistExtension, Me.Label256, Me.txtNOADate_Top, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.txtCaseName, Me.Text276, Me.Label300, Me.Label301, Me.Label250, Me.Line306, Me.Line308, Me.txtAgencyPhone, Me.Label310, Me.Label311, Me.Label312, Me.Label313, Me.Label314, Me.Label501, Me.txtFamilyName_Dear, Me.txtEffectiveDate, Me.Line325, Me.Label326, Me.Label327, Me.Label331, Me.Label332, Me.Label333, Me.Line338, Me.Label340, Me.txtAgencyAddress, Me.txtAgencyPhoneNumber, Me.txtAgencyName, Me.Line345, Me.Line346, Me.Line347, Me.Line348, Me.Line349, Me.Label350, Me.Label352, Me.Label433, Me.Line353, Me.Line1, Me.Label355, Me.Line336, Me.Label1})
        Me.GroupHeader2.Height = 7.041667!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'txtSpecialistPhoneNumber
        '
        Me.txtSpecialistPhoneNumber.DataField = "SpecialistNumber"
        Me.txtSpecialistPhoneNumber.Height = 0.2083333!
        Me.txtSpecialistPhoneNumber.Left = 4.552!
        Me.txtSpecialistPhoneNumber.Name = "txtSpecialistPhoneNumber"
        Me.txtSpecialistPhoneNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtSpecialistPhoneNumber.Tag = ""
        Me.txtSpecialistPhoneNumber.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")"
        Me.txtSpecialistPhoneNumber.Top = 4.812!
        Me.txtSpecialistPhoneNumber.Width = 1.520833!
        '
        'txtSpecialistExtension
        '
        Me.txtSpecialistExtension.DataField = "SpecialistExtension"
        Me.txtSpecialistExtension.Height = 0.2083333!
        Me.txtSpecialistExtension.Left = 5.6145!
        Me.txtSpecialistExtension.Name = "txtSpecialistExtension"
        Me.txtSpecialistExtension.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtSpecialistExtension.Tag = ""
        Me.txtSpecialistExtension.Text = "SpecialistExtension"
        Me.txtSpecialistExtension.Top = 4.812!
        Me.txtSpecialistExtension.Width = 0.59375!
        '
        'Label256
        '
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 4.291834!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label256.Tag = ""
        Me.Label256.Text = "[Ամսաթիվ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label256.Top = 6.239333!
        Me.Label256.Width = 1.520833!
        '
        'txtNOADate_Top
        '
        Me.txtNOADate_Top.DataField = "NOADate"
        Me.txtNOADate_Top.Height = 0.2083333!
        Me.txtNOADate_Top.Left = 0.375!
        Me.txtNOADate_Top.Name = "txtNOADate_Top"
        Me.txtNOADate_Top.OutputFormat = resources.GetString("txtNOADate_Top.OutputFormat")
        Me.txtNOADate_Top.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtNOADate_Top.Tag = ""
        Me.txtNOADate_Top.Text = "NOADate"
        Me.txtNOADate_Top.Top = 0.6041667!
        Me.txtNOADate_Top.Width = 2.958333!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.CanGrow = False
        Me.txtFamilyAddress.DataField = "StreetAddress"
        Me.txtFamilyAddress.Height = 0.2083333!
        Me.txtFamilyAddress.Left = 0.375!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyAddress.Tag = ""
        Me.txtFamilyAddress.Text = "StreetAddress"
        Me.txtFamilyAddress.Top = 1.104167!
        Me.txtFamilyAddress.Width = 2.958333!
        '
        'txtFamilyCityStateZip
        '
        Me.txtFamilyCityStateZip.CanGrow = False
        Me.txtFamilyCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Height = 0.2083333!
        Me.txtFamilyCityStateZip.Left = 0.375!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyCityStateZip.Tag = ""
        Me.txtFamilyCityStateZip.Text = "=([CityState]) & ""  "" & (FormatField([ZipCode],""ZipCode""))"
        Me.txtFamilyCityStateZip.Top = 1.354167!
        Me.txtFamilyCityStateZip.Width = 2.958333!
        '
        'txtCaseName
        '
        Me.txtCaseName.CanGrow = False
        Me.txtCaseName.DataField = "CaseName"
        Me.txtCaseName.Height = 0.2083333!
        Me.txtCaseName.Left = 0.375!
        Me.txtCaseName.Name = "txtCaseName"
        Me.txtCaseName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap"
        Me.txtCaseName.Tag = ""
        Me.txtCaseName.Text = "CaseName"
        Me.txtCaseName.Top = 0.8541667!
        Me.txtCaseName.Width = 2.958333!
        '
        'Label299
        '
        Me.Label299.Height = 0.2083333!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.375!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label299.Tag = ""
        Me.Label299.Text = "CalWORKs Փուլ 1 երեխայի խնամքի ծառայությունների Ձեր դիմումը՝ ստացված  "
        Me.Label299.Top = 2.604167!
        Me.Label299.Width = 6.063!
        '
        'Text276
        '
        Me.Text276.CanGrow = False
        Me.Text276.DataField = "SpecialistName"
        Me.Text276.Height = 0.2083333!
        Me.Text276.Left = 0.396!
        Me.Text276.Name = "Text276"
        Me.Text276.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text276.Tag = ""
        Me.Text276.Text = "SpecialistName"
        Me.Text276.Top = 6.031!
        Me.Text276.Width = 3.666667!
        '
        'Label300
        '
        Me.Label300.Height = 0.2083333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.375!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Շնորհակալո"
        Me.Label300.Top = 5.229167!
        Me.Label300.Width = 1.823!
        '
        'Label301
        '
        Me.Label301.Height = 0.2083333!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.375!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "ւթյուն."
        Me.Label301.Top = 5.438!
        Me.Label301.Width = 0.9166667!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.3751667!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: nowrap"
        Me.Label250.Tag = ""
        Me.Label250.Text = "[Գործակալության ներկայացուցչի անուն]"
        Me.Label250.Top = 6.239333!
        Me.Label250.Width = 3.665972!
        '
        'Line306
        '
        Me.Line306.Height = 0.0!
        Me.Line306.Left = 0.3751667!
        Me.Line306.LineWeight = 0.0!
        Me.Line306.Name = "Line306"
        Me.Line306.Tag = ""
        Me.Line306.Top = 6.239333!
        Me.Line306.Width = 3.665972!
        Me.Line306.X1 = 0.3751667!
        Me.Line306.X2 = 4.041139!
        Me.Line306.Y1 = 6.239333!
        Me.Line306.Y2 = 6.239333!
        '
        'Line308
        '
        Me.Line308.Height = 0.0!
        Me.Line308.Left = 4.291834!
        Me.Line308.LineWeight = 0.0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 6.239333!
        Me.Line308.Width = 1.520833!
        Me.Line308.X1 = 4.291834!
        Me.Line308.X2 = 5.812667!
        Me.Line308.Y1 = 6.239333!
        Me.Line308.Y2 = 6.239333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "NOADate"
        Me.txtAgencyPhone.Height = 0.2083333!
        Me.txtAgencyPhone.Left = 4.291501!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.OutputFormat = resources.GetString("txtAgencyPhone.OutputFormat")
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "NOADate"
        Me.txtAgencyPhone.Top = 6.010333!
        Me.txtAgencyPhone.Width = 1.520833!
        '
        'Label310
        '
        Me.Label310.Height = 0.448!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.0!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Ձեր CalWORKs երեխայի խնամքի փոփոխության դիմումի ստացման հաստատում"
        Me.Label310.Top = 0.0!
        Me.Label310.Width = 6.919445!
        '
        'Label311
        '
        Me.Label311.Height = 0.2083333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 3.375!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "[Ամսաթիվ]"
        Me.Label311.Top = 0.6041667!
        Me.Label311.Width = 0.9166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.2083333!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 3.375!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "[Գործի անուն]"
        Me.Label312.Top = 0.8541667!
        Me.Label312.Width = 1.5!
        '
        'Label313
        '
        Me.Label313.Height = 0.2083333!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 3.375!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "[Հասցե]"
        Me.Label313.Top = 1.104167!
        Me.Label313.Width = 0.9166667!
        '
        'Label314
        '
        Me.Label314.Height = 0.2083333!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 3.375!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "[Քաղաք, Պետություն, Ինդեքս]"
        Me.Label314.Top = 1.354167!
        Me.Label314.Width = 2.437!
        '
        'Label501
        '
        Me.Label501.Height = 0.2083333!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 0.375!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Հարգելի"
        Me.Label501.Top = 1.896!
        Me.Label501.Width = 0.646!
        '
        'txtFamilyName_Dear
        '
        Me.txtFamilyName_Dear.CanGrow = False
        Me.txtFamilyName_Dear.DataField = "FamilyName"
        Me.txtFamilyName_Dear.Height = 0.2083333!
        Me.txtFamilyName_Dear.Left = 1.021!
        Me.txtFamilyName_Dear.Name = "txtFamilyName_Dear"
        Me.txtFamilyName_Dear.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilyName_Dear.Tag = ""
        Me.txtFamilyName_Dear.Text = "FamilyName"
        Me.txtFamilyName_Dear.Top = 1.896!
        Me.txtFamilyName_Dear.Width = 2.21875!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.2083333!
        Me.txtEffectiveDate.Left = 5.01!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 2.552!
        Me.txtEffectiveDate.Width = 0.7916667!
        '
        'Line325
        '
        Me.Line325.Height = 0.0!
        Me.Line325.Left = 5.021!
        Me.Line325.LineWeight = 0.0!
        Me.Line325.Name = "Line325"
        Me.Line325.Tag = ""
        Me.Line325.Top = 2.76!
        Me.Line325.Width = 0.791666!
        Me.Line325.X1 = 5.021!
        Me.Line325.X2 = 5.812666!
        Me.Line325.Y1 = 2.76!
        Me.Line325.Y2 = 2.76!
        '
        'Label326
        '
        Me.Label326.Height = 0.2083333!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 5.813!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label326.Tag = ""
        Me.Label326.Text = "-ին,"
        Me.Label326.Top = 2.604!
        Me.Label326.Width = 0.6458333!
        '
        'Label327
        '
        Me.Label327.Height = 0.2083333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.375!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label327.Tag = ""
        Me.Label327.Text = "ուղարկվել է երեխաների խնամակալությամբ զբաղվող հետևյալ գործակալություն՝"
        Me.Label327.Top = 2.895833!
        Me.Label327.Width = 4.589!
        '
        'Label331
        '
        Me.Label331.Height = 0.2083333!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 0.375!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label331.Tag = ""
        Me.Label331.Text = "Վերոնշյալ գործակալությունը կվերանայի Ձեր դիմումը և Ձեզ օժանդակություն կտրամադրի Ձե" &
    "ր երեխայի "
        Me.Label331.Top = 4.145833!
        Me.Label331.Width = 6.245!
        '
        'Label332
        '
        Me.Label332.Height = 0.2083333!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 0.375!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label332.Tag = ""
        Me.Label332.Text = "խնամքի կարիքների առնչությամբ: Առաջիկա մի քանի օրերի ընթացքում այս գործակալությունը " &
    "կապ "
        Me.Label332.Top = 4.395833!
        Me.Label332.Width = 6.245!
        '
        'Label333
        '
        Me.Label333.Height = 0.2083333!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.375!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label333.Tag = ""
        Me.Label333.Text = "կհաստատի Ձեզ հետ: Եթե այս նամակի հետ կապված որևէ հարց ունեք, խնդրում եմ զանգահարե" &
    "ք "
        Me.Label333.Top = 4.604!
        Me.Label333.Width = 7.167!
        '
        'txtSpecialistName_Call
        '
        Me.txtSpecialistName_Call.DataField = "SpecialistName"
        Me.txtSpecialistName_Call.Height = 0.2083333!
        Me.txtSpecialistName_Call.Left = 0.375!
        Me.txtSpecialistName_Call.Name = "txtSpecialistName_Call"
        Me.txtSpecialistName_Call.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; " &
    "white-space: nowrap"
        Me.txtSpecialistName_Call.Tag = ""
        Me.txtSpecialistName_Call.Text = "SpecialistName"
        Me.txtSpecialistName_Call.Top = 4.812!
        Me.txtSpecialistName_Call.Width = 2.312!
        '
        'Line336
        '
        Me.Line336.Height = 0.000333786!
        Me.Line336.Left = 0.34375!
        Me.Line336.LineWeight = 0.0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 5.02!
        Me.Line336.Width = 2.34325!
        Me.Line336.X1 = 0.34375!
        Me.Line336.X2 = 2.687!
        Me.Line336.Y1 = 5.020334!
        Me.Line336.Y2 = 5.02!
        '
        'Line338
        '
        Me.Line338.Height = 0.0!
        Me.Line338.Left = 4.552!
        Me.Line338.LineWeight = 0.0!
        Me.Line338.Name = "Line338"
        Me.Line338.Tag = ""
        Me.Line338.Top = 5.02!
        Me.Line338.Width = 1.677083!
        Me.Line338.X1 = 4.552!
        Me.Line338.X2 = 6.229083!
        Me.Line338.Y1 = 5.02!
        Me.Line338.Y2 = 5.02!
        '
        'Label340
        '
        Me.Label340.Height = 0.2083333!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 2.594!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label340.Tag = ""
        Me.Label340.Text = "հետևյալ հեռախոսահամարով "
        Me.Label340.Top = 4.834!
        Me.Label340.Width = 1.937!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyCityStateZipFormatted"
        Me.txtAgencyAddress.Height = 0.2083333!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "=([AgencyStreetAddress]) & "", "" & ([AgencyCityState]) & ""  "" & (FormatField([Age" &
    "ncyZipCode],""ZipCode""))"
        Me.txtAgencyAddress.Top = 3.520833!
        Me.txtAgencyAddress.Width = 6.916667!
        '
        'txtAgencyPhoneNumber
        '
        Me.txtAgencyPhoneNumber.CanGrow = False
        Me.txtAgencyPhoneNumber.DataField = "AgencyPhone"
        Me.txtAgencyPhoneNumber.Height = 0.2083333!
        Me.txtAgencyPhoneNumber.Left = 0.0!
        Me.txtAgencyPhoneNumber.Name = "txtAgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyPhoneNumber.Tag = ""
        Me.txtAgencyPhoneNumber.Text = "=FormatField([AgencyPhoneNumber],""PhoneNumber"")"
        Me.txtAgencyPhoneNumber.Top = 3.770833!
        Me.txtAgencyPhoneNumber.Width = 6.916667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 3.270833!
        Me.txtAgencyName.Width = 6.916667!
        '
        'Line345
        '
        Me.Line345.Height = 0.0!
        Me.Line345.Left = 0.0!
        Me.Line345.LineWeight = 2.0!
        Me.Line345.Name = "Line345"
        Me.Line345.Tag = ""
        Me.Line345.Top = 0.219!
        Me.Line345.Width = 6.208333!
        Me.Line345.X1 = 0.0!
        Me.Line345.X2 = 6.208333!
        Me.Line345.Y1 = 0.219!
        Me.Line345.Y2 = 0.219!
        '
        'Line346
        '
        Me.Line346.Height = 0.0!
        Me.Line346.Left = 0.375!
        Me.Line346.LineWeight = 0.0!
        Me.Line346.Name = "Line346"
        Me.Line346.Tag = ""
        Me.Line346.Top = 0.8125!
        Me.Line346.Width = 2.957638!
        Me.Line346.X1 = 0.375!
        Me.Line346.X2 = 3.332638!
        Me.Line346.Y1 = 0.8125!
        Me.Line346.Y2 = 0.8125!
        '
        'Line347
        '
        Me.Line347.Height = 0.0!
        Me.Line347.Left = 0.375!
        Me.Line347.LineWeight = 0.0!
        Me.Line347.Name = "Line347"
        Me.Line347.Tag = ""
        Me.Line347.Top = 1.0625!
        Me.Line347.Width = 2.957638!
        Me.Line347.X1 = 0.375!
        Me.Line347.X2 = 3.332638!
        Me.Line347.Y1 = 1.0625!
        Me.Line347.Y2 = 1.0625!
        '
        'Line348
        '
        Me.Line348.Height = 0.0!
        Me.Line348.Left = 0.375!
        Me.Line348.LineWeight = 0.0!
        Me.Line348.Name = "Line348"
        Me.Line348.Tag = ""
        Me.Line348.Top = 1.3125!
        Me.Line348.Width = 2.957638!
        Me.Line348.X1 = 0.375!
        Me.Line348.X2 = 3.332638!
        Me.Line348.Y1 = 1.3125!
        Me.Line348.Y2 = 1.3125!
        '
        'Line349
        '
        Me.Line349.Height = 0.0!
        Me.Line349.Left = 0.375!
        Me.Line349.LineWeight = 0.0!
        Me.Line349.Name = "Line349"
        Me.Line349.Tag = ""
        Me.Line349.Top = 1.5625!
        Me.Line349.Width = 2.957638!
        Me.Line349.X1 = 0.375!
        Me.Line349.X2 = 3.332638!
        Me.Line349.Y1 = 1.5625!
        Me.Line349.Y2 = 1.5625!
        '
        'Label350
        '
        Me.Label350.Height = 0.1875!
        Me.Label350.HyperLink = Nothing
        Me.Label350.Left = 6.2395!
        Me.Label350.Name = "Label350"
        Me.Label350.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label350.Tag = ""
        Me.Label350.Text = "."
        Me.Label350.Top = 4.853667!
        Me.Label350.Width = 0.08333334!
        '
        'Label352
        '
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 1.021!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label352.Tag = ""
        Me.Label352.Text = "[Մասնակցի անուն]"
        Me.Label352.Top = 2.104334!
        Me.Label352.Width = 2.218055!
        '
        'Label433
        '
        Me.Label433.Height = 0.2083333!
        Me.Label433.HyperLink = Nothing
        Me.Label433.Left = 3.239!
        Me.Label433.Name = "Label433"
        Me.Label433.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label433.Tag = ""
        Me.Label433.Text = ","
        Me.Label433.Top = 1.896!
        Me.Label433.Width = 0.08333334!
        '
        'Line353
        '
        Me.Line353.Height = 0.0!
        Me.Line353.Left = 1.021!
        Me.Line353.LineWeight = 0.0!
        Me.Line353.Name = "Line353"
        Me.Line353.Tag = ""
        Me.Line353.Top = 2.104334!
        Me.Line353.Width = 2.218055!
        Me.Line353.X1 = 1.021!
        Me.Line353.X2 = 3.239055!
        Me.Line353.Y1 = 2.104334!
        Me.Line353.Y2 = 2.104334!
        '
        'Label354
        '
        Me.Label354.Height = 0.1666667!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 5.021!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label354.Tag = ""
        Me.Label354.Text = "[Ամսաթիվ"
        Me.Label354.Top = 2.76025!
        Me.Label354.Width = 0.7916667!
        '
        'Label355
        '
        Me.Label355.Height = 0.1666667!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 0.375!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space" &
    ": nowrap"
        Me.Label355.Tag = ""
        Me.Label355.Text = "[Գործակալության ներկալացուցչի անուն]"
        Me.Label355.Top = 5.02!
        Me.Label355.Width = 2.375!
        '
        'Label356
        '
        Me.Label356.Height = 0.1666667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.552!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label356.Tag = ""
        Me.Label356.Text = "[Telephone Number]"
        Me.Label356.Top = 5.020334!
        Me.Label356.Width = 1.65625!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.448!
        Me.Line1.Width = 1.292!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 1.292!
        Me.Line1.Y1 = 0.448!
        Me.Line1.Y2 = 0.448!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Հարգանքով՝"
        Me.Label1.Top = 5.698!
        Me.Label1.Width = 1.24!
        '
        'FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B
        '
        Me.MasterReport = False
        ChildReportSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18).mdb"
        ChildReportSource1.SQL = "Select * from [qrptFamilyNOA_TALREVANArmenian_ST110B]"
        Me.DataSource = ChildReportSource1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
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
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line325 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Line353 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label355 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
