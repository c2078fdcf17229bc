<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyRequestForDocumentationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyRequestForDocumentationReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.RequiredDocument = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lnRequiredDocument = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblDeclarationSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitleSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box29 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDateSentFooter = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDeclaration = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblAgencyRepresentative = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyPhoneNumberExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDateSentFooterSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAgencyRepresentativeSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpanishFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderList = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblReportTitleTALREVAN = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblReportTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblReportTitleSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDateSent = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDateDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialistPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtSpecialistExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBananasFamilyPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildList = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpanishHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOAText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDateSentSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSpecialistExtension = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDateDueSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text68 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.cntrlEmail = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RequiredDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDeclarationSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitleSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateSentFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDeclaration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgencyRepresentative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneNumberExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateSentFooterSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgencyRepresentativeSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanishFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReportTitleTALREVAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReportTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReportTitleSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateSent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBananasFamilyPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanishHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateSentSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialistExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateDueSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.8750001!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.04199982!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 2.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.RequiredDocument, Me.lnRequiredDocument})
        Me.Detail1.Height = 0.3125!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'RequiredDocument
        '
        Me.RequiredDocument.DataField = "RequiredDocument"
        Me.RequiredDocument.Height = 0.1666667!
        Me.RequiredDocument.Left = 0.8420001!
        Me.RequiredDocument.Name = "RequiredDocument"
        Me.RequiredDocument.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.RequiredDocument.Tag = ""
        Me.RequiredDocument.Text = "RequiredDocument"
        Me.RequiredDocument.Top = 0.052!
        Me.RequiredDocument.Width = 6.708333!
        '
        'lnRequiredDocument
        '
        Me.lnRequiredDocument.Height = 0!
        Me.lnRequiredDocument.Left = 0.04166667!
        Me.lnRequiredDocument.LineWeight = 0!
        Me.lnRequiredDocument.Name = "lnRequiredDocument"
        Me.lnRequiredDocument.Tag = ""
        Me.lnRequiredDocument.Top = 0.1666667!
        Me.lnRequiredDocument.Width = 0.7383333!
        Me.lnRequiredDocument.X1 = 0.04166667!
        Me.lnRequiredDocument.X2 = 0.78!
        Me.lnRequiredDocument.Y1 = 0.1666667!
        Me.lnRequiredDocument.Y2 = 0.1666667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'lblDeclarationSpanish
        '
        Me.lblDeclarationSpanish.Height = 0.375!
        Me.lblDeclarationSpanish.HyperLink = Nothing
        Me.lblDeclarationSpanish.Left = 0!
        Me.lblDeclarationSpanish.Name = "lblDeclarationSpanish"
        Me.lblDeclarationSpanish.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblDeclarationSpanish.Tag = ""
        Me.lblDeclarationSpanish.Text = "Yo declaro, bajo pena de perjurio, que esta solicitud escrita fue enviado/dada en" &
    " la fecha de abajo, a la persona nombrada arriba a la dirección más reciente que " &
    "sabemos."
        Me.lblDeclarationSpanish.Top = 0!
        Me.lblDeclarationSpanish.Width = 7.5!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.1666667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 2.25!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Title"
        Me.lblTitle.Top = 0.75!
        Me.lblTitle.Width = 1.791667!
        '
        'lblTitleSpanish
        '
        Me.lblTitleSpanish.Height = 0.1666667!
        Me.lblTitleSpanish.HyperLink = Nothing
        Me.lblTitleSpanish.Left = 2.25!
        Me.lblTitleSpanish.Name = "lblTitleSpanish"
        Me.lblTitleSpanish.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.lblTitleSpanish.Tag = ""
        Me.lblTitleSpanish.Text = "Titulo"
        Me.lblTitleSpanish.Top = 0.7500001!
        Me.lblTitleSpanish.Width = 1.791667!
        '
        'Box29
        '
        Me.Box29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Height = 1.166667!
        Me.Box29.Left = 0!
        Me.Box29.Name = "Box29"
        Me.Box29.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box29.Tag = ""
        Me.Box29.Top = 0!
        Me.Box29.Width = 7.5!
        '
        'Text34
        '
        Me.Text34.DataField = "NOADate"
        Me.Text34.Height = 0.1666667!
        Me.Text34.Left = 4.041667!
        Me.Text34.Name = "Text34"
        Me.Text34.OutputFormat = resources.GetString("Text34.OutputFormat")
        Me.Text34.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.Text34.Tag = ""
        Me.Text34.Text = "NOADate"
        Me.Text34.Top = 0.5416666!
        Me.Text34.Width = 1.0!
        '
        'lblDateSentFooter
        '
        Me.lblDateSentFooter.Height = 0.1666667!
        Me.lblDateSentFooter.HyperLink = Nothing
        Me.lblDateSentFooter.Left = 4.041667!
        Me.lblDateSentFooter.Name = "lblDateSentFooter"
        Me.lblDateSentFooter.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.lblDateSentFooter.Tag = ""
        Me.lblDateSentFooter.Text = "Date Sent/Given"
        Me.lblDateSentFooter.Top = 0.75!
        Me.lblDateSentFooter.Width = 1.0!
        '
        'lblDeclaration
        '
        Me.lblDeclaration.Height = 0.375!
        Me.lblDeclaration.HyperLink = Nothing
        Me.lblDeclaration.Left = 0!
        Me.lblDeclaration.Name = "lblDeclaration"
        Me.lblDeclaration.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblDeclaration.Tag = ""
        Me.lblDeclaration.Text = "I declare, under penalty of perjury, that this written request was mailed/given o" &
    "n the date below to the above named person at their current known address."
        Me.lblDeclaration.Top = 0!
        Me.lblDeclaration.Width = 7.5!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAdress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; text-align: center"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = resources.GetString("txtAgencyAddress.Text")
        Me.txtAgencyAddress.Top = 1.25!
        Me.txtAgencyAddress.Width = 7.5!
        '
        'Line28
        '
        Me.Line28.Height = 0!
        Me.Line28.Left = 0.04166668!
        Me.Line28.LineWeight = 0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 0.7083334!
        Me.Line28.Width = 5.0!
        Me.Line28.X1 = 0.04166668!
        Me.Line28.X2 = 5.041667!
        Me.Line28.Y1 = 0.7083334!
        Me.Line28.Y2 = 0.7083334!
        '
        'lblAgencyRepresentative
        '
        Me.lblAgencyRepresentative.Height = 0.1666667!
        Me.lblAgencyRepresentative.HyperLink = Nothing
        Me.lblAgencyRepresentative.Left = -7.450581E-09!
        Me.lblAgencyRepresentative.Name = "lblAgencyRepresentative"
        Me.lblAgencyRepresentative.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.lblAgencyRepresentative.Tag = ""
        Me.lblAgencyRepresentative.Text = "Agency Representative"
        Me.lblAgencyRepresentative.Top = 0.7500001!
        Me.lblAgencyRepresentative.Width = 2.208333!
        '
        'txtAgencyPhoneNumberExtension
        '
        Me.txtAgencyPhoneNumberExtension.Height = 0.1666667!
        Me.txtAgencyPhoneNumberExtension.Left = 5.666667!
        Me.txtAgencyPhoneNumberExtension.Name = "txtAgencyPhoneNumberExtension"
        Me.txtAgencyPhoneNumberExtension.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtAgencyPhoneNumberExtension.Tag = ""
        Me.txtAgencyPhoneNumberExtension.Text = "=IIf(IsNothing([AgencyPhoneNumber]),"""",FormatField([AgencyPhoneNumber],""PhoneNumber"")) " &
    "& IIf(IsNothing([AgencyExtension]),"""","" Ext. "" & [AgencyExtension])"
        Me.txtAgencyPhoneNumberExtension.Top = 0.5!
        Me.txtAgencyPhoneNumberExtension.Visible = False
        Me.txtAgencyPhoneNumberExtension.Width = 1.0!
        '
        'lblDateSentFooterSpanish
        '
        Me.lblDateSentFooterSpanish.Height = 0.1666667!
        Me.lblDateSentFooterSpanish.HyperLink = Nothing
        Me.lblDateSentFooterSpanish.Left = 4.042!
        Me.lblDateSentFooterSpanish.Name = "lblDateSentFooterSpanish"
        Me.lblDateSentFooterSpanish.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.lblDateSentFooterSpanish.Tag = ""
        Me.lblDateSentFooterSpanish.Text = "Fecha de Envío"
        Me.lblDateSentFooterSpanish.Top = 0.7500001!
        Me.lblDateSentFooterSpanish.Width = 1.0!
        '
        'lblAgencyRepresentativeSpanish
        '
        Me.lblAgencyRepresentativeSpanish.Height = 0.1666667!
        Me.lblAgencyRepresentativeSpanish.HyperLink = Nothing
        Me.lblAgencyRepresentativeSpanish.Left = 0.427!
        Me.lblAgencyRepresentativeSpanish.Name = "lblAgencyRepresentativeSpanish"
        Me.lblAgencyRepresentativeSpanish.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.lblAgencyRepresentativeSpanish.Tag = ""
        Me.lblAgencyRepresentativeSpanish.Text = "Representante de Agencia"
        Me.lblAgencyRepresentativeSpanish.Top = 0.7500001!
        Me.lblAgencyRepresentativeSpanish.Width = 2.208333!
        '
        'txtSpanishFooter
        '
        Me.txtSpanishFooter.DataField = "Spanish"
        Me.txtSpanishFooter.Height = 0.1666667!
        Me.txtSpanishFooter.Left = 5.666667!
        Me.txtSpanishFooter.Name = "txtSpanishFooter"
        Me.txtSpanishFooter.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtSpanishFooter.Tag = ""
        Me.txtSpanishFooter.Text = "Spanish"
        Me.txtSpanishFooter.Top = 0.7083334!
        Me.txtSpanishFooter.Visible = False
        Me.txtSpanishFooter.Width = 1.0!
        '
        'txtProviderList
        '
        Me.txtProviderList.DataField = "ProviderList"
        Me.txtProviderList.Height = 0.1666667!
        Me.txtProviderList.Left = 0.04166668!
        Me.txtProviderList.Name = "txtProviderList"
        Me.txtProviderList.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProviderList.Tag = ""
        Me.txtProviderList.Text = "ProviderList"
        Me.txtProviderList.Top = 0.9583336!
        Me.txtProviderList.Width = 7.416667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblReportTitleTALREVAN
        '
        Me.lblReportTitleTALREVAN.Height = 0.2916667!
        Me.lblReportTitleTALREVAN.HyperLink = Nothing
        Me.lblReportTitleTALREVAN.Left = 0.042!
        Me.lblReportTitleTALREVAN.Name = "lblReportTitleTALREVAN"
        Me.lblReportTitleTALREVAN.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblReportTitleTALREVAN.Tag = ""
        Me.lblReportTitleTALREVAN.Text = "Request for Documentation"
        Me.lblReportTitleTALREVAN.Top = 0.535!
        Me.lblReportTitleTALREVAN.Width = 7.5!
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Height = 0.2916667!
        Me.lblReportTitle.HyperLink = Nothing
        Me.lblReportTitle.Left = 0.042!
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblReportTitle.Tag = ""
        Me.lblReportTitle.Text = "Request for Documentation"
        Me.lblReportTitle.Top = 0.535!
        Me.lblReportTitle.Width = 7.5!
        '
        'lblReportTitleSpanish
        '
        Me.lblReportTitleSpanish.Height = 0.2916667!
        Me.lblReportTitleSpanish.HyperLink = Nothing
        Me.lblReportTitleSpanish.Left = 0.042!
        Me.lblReportTitleSpanish.Name = "lblReportTitleSpanish"
        Me.lblReportTitleSpanish.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblReportTitleSpanish.Tag = ""
        Me.lblReportTitleSpanish.Text = "Solicitud de Documentación"
        Me.lblReportTitleSpanish.Top = 0.535!
        Me.lblReportTitleSpanish.Width = 7.5!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left; white-spa" &
    "ce: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([PrimaryFirstName],[PrimaryLastName],2)"
        Me.txtFamilyName.Top = 1.142!
        Me.txtFamilyName.Width = 2.5!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "StreetAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 0!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left; white-sp" &
    "ace: nowrap"
        Me.txtFamilyAddress.Tag = ""
        Me.txtFamilyAddress.Text = "StreetAddress"
        Me.txtFamilyAddress.Top = 1.350334!
        Me.txtFamilyAddress.Width = 2.5!
        '
        'txtFamilyCityStateZip
        '
        Me.txtFamilyCityStateZip.DataField = "CityStateZip"
        Me.txtFamilyCityStateZip.Height = 0.1666667!
        Me.txtFamilyCityStateZip.Left = 0!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.txtFamilyCityStateZip.Tag = ""
        Me.txtFamilyCityStateZip.Text = "=[CityState] & "" "" & FormatField([ZipCode],""Zipcode"")"
        Me.txtFamilyCityStateZip.Top = 1.558667!
        Me.txtFamilyCityStateZip.Width = 2.5!
        '
        'NOADate
        '
        Me.NOADate.DataField = "NOADate"
        Me.NOADate.Height = 0.1666667!
        Me.NOADate.Left = 5.5!
        Me.NOADate.Name = "NOADate"
        Me.NOADate.OutputFormat = resources.GetString("NOADate.OutputFormat")
        Me.NOADate.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.NOADate.Tag = ""
        Me.NOADate.Text = "NOADate"
        Me.NOADate.Top = 1.142!
        Me.NOADate.Width = 1.0!
        '
        'lblDateSent
        '
        Me.lblDateSent.Height = 0.1666667!
        Me.lblDateSent.HyperLink = Nothing
        Me.lblDateSent.Left = 4.416667!
        Me.lblDateSent.Name = "lblDateSent"
        Me.lblDateSent.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.lblDateSent.Tag = ""
        Me.lblDateSent.Text = "Date Sent/Given:"
        Me.lblDateSent.Top = 1.142!
        Me.lblDateSent.Width = 1.041667!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "EffectiveDate"
        Me.EffectiveDate.Height = 0.1666667!
        Me.EffectiveDate.Left = 5.5!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = resources.GetString("EffectiveDate.OutputFormat")
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.EffectiveDate.Tag = ""
        Me.EffectiveDate.Text = "EffectiveDate"
        Me.EffectiveDate.Top = 1.350334!
        Me.EffectiveDate.Width = 1.0!
        '
        'lblDateDue
        '
        Me.lblDateDue.Height = 0.1666667!
        Me.lblDateDue.HyperLink = Nothing
        Me.lblDateDue.Left = 4.416667!
        Me.lblDateDue.Name = "lblDateDue"
        Me.lblDateDue.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.lblDateDue.Tag = ""
        Me.lblDateDue.Text = "Date Due:"
        Me.lblDateDue.Top = 1.350334!
        Me.lblDateDue.Width = 1.041667!
        '
        'AgencyName
        '
        Me.AgencyName.DataField = "AgencyName"
        Me.AgencyName.Height = 0.25!
        Me.AgencyName.Left = 0!
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-size: 12pt; text-align: center"
        Me.AgencyName.Tag = ""
        Me.AgencyName.Text = "AgencyName"
        Me.AgencyName.Top = 0.125!
        Me.AgencyName.Width = 7.5!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 0!
        Me.Line21.LineWeight = 0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 1.308667!
        Me.Line21.Width = 2.5!
        Me.Line21.X1 = 0!
        Me.Line21.X2 = 2.5!
        Me.Line21.Y1 = 1.308667!
        Me.Line21.Y2 = 1.308667!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 0!
        Me.Line22.LineWeight = 0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 1.517!
        Me.Line22.Width = 2.5!
        Me.Line22.X1 = 0!
        Me.Line22.X2 = 2.5!
        Me.Line22.Y1 = 1.517!
        Me.Line22.Y2 = 1.517!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 0!
        Me.Line23.LineWeight = 0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 1.725334!
        Me.Line23.Width = 2.5!
        Me.Line23.X1 = 0!
        Me.Line23.X2 = 2.5!
        Me.Line23.Y1 = 1.725334!
        Me.Line23.Y2 = 1.725334!
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 5.5!
        Me.Line24.LineWeight = 0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 1.298667!
        Me.Line24.Width = 1.0!
        Me.Line24.X1 = 5.5!
        Me.Line24.X2 = 6.5!
        Me.Line24.Y1 = 1.298667!
        Me.Line24.Y2 = 1.298667!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 5.5!
        Me.Line25.LineWeight = 0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 1.506667!
        Me.Line25.Width = 1.0!
        Me.Line25.X1 = 5.5!
        Me.Line25.X2 = 6.5!
        Me.Line25.Y1 = 1.506667!
        Me.Line25.Y2 = 1.506667!
        '
        'txtSpecialistPhoneNumber
        '
        Me.txtSpecialistPhoneNumber.DataField = "Phone"
        Me.txtSpecialistPhoneNumber.Height = 0.1667!
        Me.txtSpecialistPhoneNumber.Left = 4.417!
        Me.txtSpecialistPhoneNumber.Name = "txtSpecialistPhoneNumber"
        Me.txtSpecialistPhoneNumber.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.txtSpecialistPhoneNumber.Tag = ""
        Me.txtSpecialistPhoneNumber.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.txtSpecialistPhoneNumber.Top = 1.972667!
        Me.txtSpecialistPhoneNumber.Width = 1.208!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 3.5417!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.4167!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1667!
        Me.txtSpecialistName.Left = 4.4167!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left; white-s" &
    "pace: nowrap"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "=FixName([FirstName],[LastName],2)"
        Me.txtSpecialistName.Top = 1.628667!
        Me.txtSpecialistName.Width = 2.6973!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'txtSpecialistExtension
        '
        Me.txtSpecialistExtension.DataField = "Extension"
        Me.txtSpecialistExtension.Height = 0.1663332!
        Me.txtSpecialistExtension.Left = 6.031001!
        Me.txtSpecialistExtension.Name = "txtSpecialistExtension"
        Me.txtSpecialistExtension.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.txtSpecialistExtension.Text = Nothing
        Me.txtSpecialistExtension.Top = 1.972667!
        Me.txtSpecialistExtension.Width = 1.020667!
        '
        'txtBananasFamilyPhoneNumber
        '
        Me.txtBananasFamilyPhoneNumber.DataField = "BananasPhoneNumber"
        Me.txtBananasFamilyPhoneNumber.Height = 0.1666667!
        Me.txtBananasFamilyPhoneNumber.Left = 0!
        Me.txtBananasFamilyPhoneNumber.Name = "txtBananasFamilyPhoneNumber"
        Me.txtBananasFamilyPhoneNumber.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.txtBananasFamilyPhoneNumber.Tag = ""
        Me.txtBananasFamilyPhoneNumber.Text = "=FormatField([FamilyPhoneNumber],""PhoneNumber"")"
        Me.txtBananasFamilyPhoneNumber.Top = 1.768667!
        Me.txtBananasFamilyPhoneNumber.Width = 2.5!
        '
        'txtFamilyPhoneNumber
        '
        Me.txtFamilyPhoneNumber.DataField = "FamilyPhoneNumber"
        Me.txtFamilyPhoneNumber.Height = 0.1666667!
        Me.txtFamilyPhoneNumber.Left = 0!
        Me.txtFamilyPhoneNumber.Name = "txtFamilyPhoneNumber"
        Me.txtFamilyPhoneNumber.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left"
        Me.txtFamilyPhoneNumber.Tag = ""
        Me.txtFamilyPhoneNumber.Text = "=[CityState] & "" "" & FormatField([ZipCode],""Zipcode"")"
        Me.txtFamilyPhoneNumber.Top = 1.958667!
        Me.txtFamilyPhoneNumber.Width = 2.5!
        '
        'txtChildList
        '
        Me.txtChildList.DataField = "ChildList"
        Me.txtChildList.Height = 0.21875!
        Me.txtChildList.Left = 0!
        Me.txtChildList.Name = "txtChildList"
        Me.txtChildList.Style = "white-space: nowrap; ddo-font-vertical: none"
        Me.txtChildList.Text = "txtChildList"
        Me.txtChildList.Top = 2.153667!
        Me.txtChildList.Width = 4.157!
        '
        'txtSpanishHeader
        '
        Me.txtSpanishHeader.DataField = "Spanish"
        Me.txtSpanishHeader.Height = 0.1666667!
        Me.txtSpanishHeader.Left = 1.99!
        Me.txtSpanishHeader.Name = "txtSpanishHeader"
        Me.txtSpanishHeader.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtSpanishHeader.Tag = ""
        Me.txtSpanishHeader.Text = "Spanish"
        Me.txtSpanishHeader.Top = 0.5!
        Me.txtSpanishHeader.Visible = False
        Me.txtSpanishHeader.Width = 1.0!
        '
        'txtNOAText
        '
        Me.txtNOAText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 0.1979167!
        Me.txtNOAText.Left = 0!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.txtNOAText.Text = "txtNOAText"
        Me.txtNOAText.Top = 2.388667!
        Me.txtNOAText.Width = 7.5!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblReportTitleTALREVAN, Me.txtEmail, Me.txtNOAText2, Me.txtNOAText, Me.lblDateSentSpanish, Me.lblReportTitle, Me.lblReportTitleSpanish, Me.AgencyName, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.NOADate, Me.lblDateSent, Me.EffectiveDate, Me.lblDateDue, Me.txtChildList, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.txtSpecialistPhoneNumber, Me.txtLogoFile, Me.txtSpecialistName, Me.txtSpecialistExtension, Me.txtBananasFamilyPhoneNumber, Me.txtFamilyPhoneNumber, Me.txtSpanishHeader, Me.lblSpecialistExtension, Me.lblDateDueSpanish, Me.Line1, Me.Line2, Me.Line3, Me.Text68, Me.Line4, Me.Line5, Me.LogoImage, Me.cntrlEmail})
        Me.GroupHeader1.Height = 2.649084!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtEmail
        '
        Me.txtEmail.DataField = "Email"
        Me.txtEmail.Height = 0.1667!
        Me.txtEmail.Left = 4.423!
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left; white-sp" &
    "ace: nowrap"
        Me.txtEmail.Tag = ""
        Me.txtEmail.Text = "Email"
        Me.txtEmail.Top = 2.153667!
        Me.txtEmail.Width = 2.786!
        '
        'txtNOAText2
        '
        Me.txtNOAText2.DataField = "NOAText"
        Me.txtNOAText2.Height = 0.1979167!
        Me.txtNOAText2.Left = 0!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "font-weight: bold; ddo-char-set: 1"
        Me.txtNOAText2.Text = "txtNOAText2"
        Me.txtNOAText2.Top = 2.388667!
        Me.txtNOAText2.Width = 7.5!
        '
        'lblDateSentSpanish
        '
        Me.lblDateSentSpanish.Height = 0.2084166!
        Me.lblDateSentSpanish.HyperLink = Nothing
        Me.lblDateSentSpanish.Left = 4.417!
        Me.lblDateSentSpanish.Name = "lblDateSentSpanish"
        Me.lblDateSentSpanish.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.lblDateSentSpanish.Text = "Fecha de Envío:"
        Me.lblDateSentSpanish.Top = 1.141667!
        Me.lblDateSentSpanish.Width = 1.041!
        '
        'lblSpecialistExtension
        '
        Me.lblSpecialistExtension.Height = 0.1663332!
        Me.lblSpecialistExtension.HyperLink = Nothing
        Me.lblSpecialistExtension.Left = 5.667!
        Me.lblSpecialistExtension.Name = "lblSpecialistExtension"
        Me.lblSpecialistExtension.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.lblSpecialistExtension.Text = "Ext."
        Me.lblSpecialistExtension.Top = 1.972667!
        Me.lblSpecialistExtension.Width = 0.3644161!
        '
        'lblDateDueSpanish
        '
        Me.lblDateDueSpanish.Height = 0.2084166!
        Me.lblDateDueSpanish.HyperLink = Nothing
        Me.lblDateDueSpanish.Left = 4.157!
        Me.lblDateDueSpanish.Name = "lblDateDueSpanish"
        Me.lblDateDueSpanish.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.lblDateDueSpanish.Text = "Fecha de Vencimiento:"
        Me.lblDateDueSpanish.Top = 1.308667!
        Me.lblDateDueSpanish.Width = 1.301!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.138667!
        Me.Line1.Width = 2.5!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 2.5!
        Me.Line1.Y1 = 2.138667!
        Me.Line1.Y2 = 2.138667!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 4.417!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.795667!
        Me.Line2.Width = 2.791001!
        Me.Line2.X1 = 4.417!
        Me.Line2.X2 = 7.208001!
        Me.Line2.Y1 = 1.795667!
        Me.Line2.Y2 = 1.795667!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 4.417!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 2.139667!
        Me.Line3.Width = 2.791001!
        Me.Line3.X1 = 4.417!
        Me.Line3.X2 = 7.208001!
        Me.Line3.Y1 = 2.139667!
        Me.Line3.Y2 = 2.139667!
        '
        'Text68
        '
        Me.Text68.DataField = "CaseNumberPID"
        Me.Text68.Height = 0.1667!
        Me.Text68.Left = 4.417!
        Me.Text68.Name = "Text68"
        Me.Text68.Style = "background-color: White; color: Black; font-size: 8pt; text-align: left; white-spa" &
    "ce: nowrap"
        Me.Text68.Tag = ""
        Me.Text68.Text = "=FixName([FirstName],[LastName],2)"
        Me.Text68.Top = 1.805667!
        Me.Text68.Width = 2.7917!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 4.417301!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.962667!
        Me.Line4.Width = 2.791!
        Me.Line4.X1 = 4.417301!
        Me.Line4.X2 = 7.208301!
        Me.Line4.Y1 = 1.962667!
        Me.Line4.Y2 = 1.962667!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.935667!
        Me.Line5.Width = 2.5!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 2.5!
        Me.Line5.Y1 = 1.935667!
        Me.Line5.Y2 = 1.935667!
        '
        'cntrlEmail
        '
        Me.cntrlEmail.Height = 0!
        Me.cntrlEmail.Left = 4.417!
        Me.cntrlEmail.LineWeight = 0!
        Me.cntrlEmail.Name = "cntrlEmail"
        Me.cntrlEmail.Tag = ""
        Me.cntrlEmail.Top = 2.320667!
        Me.cntrlEmail.Width = 2.791!
        Me.cntrlEmail.X1 = 4.417!
        Me.cntrlEmail.X2 = 7.208!
        Me.cntrlEmail.Y1 = 2.320667!
        Me.cntrlEmail.Y2 = 2.320667!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDeclarationSpanish, Me.lblAgencyRepresentativeSpanish, Me.Box29, Me.lblDeclaration, Me.lblTitle, Me.lblTitleSpanish, Me.Text34, Me.lblDateSentFooter, Me.txtAgencyAddress, Me.Line28, Me.lblAgencyRepresentative, Me.txtAgencyPhoneNumberExtension, Me.lblDateSentFooterSpanish, Me.txtSpanishFooter, Me.txtProviderList})
        Me.GroupFooter1.Height = 1.646667!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1663332!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.709!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label1.Text = "Family ID:"
        Me.Label1.Top = 0!
        Me.Label1.Width = 0.6040001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 6.37!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 8pt; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "FamilyID"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.0!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1})
        Me.GroupFooter2.Height = 0.1875!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.PrintAtBottom = True
        '
        'FamilyRequestForDocumentationReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRequestForDocumentation]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.75!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.75!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RequiredDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDeclarationSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitleSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateSentFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDeclaration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgencyRepresentative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneNumberExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateSentFooterSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgencyRepresentativeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanishFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReportTitleTALREVAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReportTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReportTitleSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBananasFamilyPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanishHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateSentSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateDueSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RequiredDocument As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lnRequiredDocument As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Text34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDateSentFooter As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDeclaration As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box29 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgencyRepresentative As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyPhoneNumberExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDateSentFooterSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTitleSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgencyRepresentativeSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDeclarationSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpanishFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderList As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblReportTitleTALREVAN As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblReportTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblReportTitleSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents NOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblDateSent As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblDateDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtSpecialistPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBananasFamilyPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildList As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpanishHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblSpecialistExtension As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDateSentSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDateDueSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text68 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents cntrlEmail As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
