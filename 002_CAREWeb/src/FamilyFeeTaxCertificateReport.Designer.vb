Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyFeeTaxCertificateReport
    Inherits SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer.
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyFeeTaxCertificateReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.lblParentFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtFooterAgency1_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Website = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblParentFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Height = 0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.LogoImage, Me.lblParentFees, Me.Label1, Me.TextBox5, Me.TextBox4, Me.TextBox3, Me.TextBox2, Me.TextBox1, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStZip, Me.txtCreationDate, Me.Label238, Me.Line240, Me.TextBox12, Me.Label13, Me.Line1, Me.Label2, Me.Line3, Me.Label3, Me.Line4, Me.Label4, Me.Line5, Me.TextBox6, Me.Label5, Me.Label6, Me.Label9, Me.Label8, Me.TextBox7, Me.txtPriorCharges, Me.Line2, Me.Shape1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 6.6663!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.0!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.153!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 3.772!
        '
        'lblParentFees
        '
        Me.lblParentFees.Height = 0.4166667!
        Me.lblParentFees.HyperLink = Nothing
        Me.lblParentFees.Left = 0.308!
        Me.lblParentFees.Name = "lblParentFees"
        Me.lblParentFees.Style = "color: Black; font-size: 20.25pt; font-weight: bold; text-align: center"
        Me.lblParentFees.Tag = ""
        Me.lblParentFees.Text = "Certification of Child Care Payments for"
        Me.lblParentFees.Top = 1.115!
        Me.lblParentFees.Width = 5.813001!
        '
        'Label1
        '
        Me.Label1.DataField = "StartYear"
        Me.Label1.Height = 0.4166667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.903!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 20.25pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Start Year"
        Me.Label1.Top = 1.115!
        Me.Label1.Width = 1.262!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.2610001!
        Me.TextBox5.Left = 0.143!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: left; white-spac" &
    "e: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Family Fee Payments made to"
        Me.TextBox5.Top = 5.0213!
        Me.TextBox5.Width = 2.866!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FormattedSecondarySSN"
        Me.TextBox4.Height = 0.22!
        Me.TextBox4.Left = 5.445!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "SecondarySSN"
        Me.TextBox4.Top = 3.7073!
        Me.TextBox4.Width = 1.345!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FormattedPrimarySSN"
        Me.TextBox3.Height = 0.22!
        Me.TextBox3.Left = 5.445!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "PrimarySSN"
        Me.TextBox3.Top = 3.3813!
        Me.TextBox3.Width = 1.345!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "SecondaryFamilyName"
        Me.TextBox2.Height = 0.22!
        Me.TextBox2.Left = 0.915!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "SecondaryFamilyName"
        Me.TextBox2.Top = 3.7073!
        Me.TextBox2.Width = 3.147!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyName"
        Me.TextBox1.Height = 0.22!
        Me.TextBox1.Left = 0.9359999!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "PrimaryFamilyName"
        Me.TextBox1.Top = 3.3813!
        Me.TextBox1.Width = 3.126!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.22!
        Me.txtFamilyName.Left = 0.153!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.txtFamilyName.Tag = "Source=FamilyName"
        Me.txtFamilyName.Text = "=UCase([FamilyName])"
        Me.txtFamilyName.Top = 1.708!
        Me.txtFamilyName.Width = 3.812!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.22!
        Me.txtFamilyAddress.Left = 0.153!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 1.9163!
        Me.txtFamilyAddress.Width = 3.812!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.22!
        Me.txtFamilyCityStZip.Left = 0.153!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; ddo-char-set: 0"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 2.1246!
        Me.txtFamilyCityStZip.Width = 3.812!
        '
        'txtCreationDate
        '
        Me.txtCreationDate.DataField = "CurrDate"
        Me.txtCreationDate.Height = 0.22!
        Me.txtCreationDate.Left = 0.6850001!
        Me.txtCreationDate.Name = "txtCreationDate"
        Me.txtCreationDate.OutputFormat = resources.GetString("txtCreationDate.OutputFormat")
        Me.txtCreationDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 12pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.txtCreationDate.Tag = ""
        Me.txtCreationDate.Text = "CurrentDate"
        Me.txtCreationDate.Top = 2.9873!
        Me.txtCreationDate.Width = 1.271333!
        '
        'Label238
        '
        Me.Label238.Height = 0.22!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 0.143!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; ddo-char-set: 0"
        Me.Label238.Tag = ""
        Me.Label238.Text = "Date:"
        Me.Label238.Top = 2.9873!
        Me.Label238.Width = 0.5!
        '
        'Line240
        '
        Me.Line240.Height = 0.0003330708!
        Me.Line240.Left = 0.6433327!
        Me.Line240.LineWeight = 0!
        Me.Line240.Name = "Line240"
        Me.Line240.Tag = ""
        Me.Line240.Top = 3.2073!
        Me.Line240.Width = 1.312999!
        Me.Line240.X1 = 0.6433327!
        Me.Line240.X2 = 1.956332!
        Me.Line240.Y1 = 3.2073!
        Me.Line240.Y2 = 3.207633!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "FamilyID"
        Me.TextBox12.Height = 0.22!
        Me.TextBox12.Left = 5.706!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: left; ddo-char-set: 0"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "FamilyID"
        Me.TextBox12.Top = 2.8943!
        Me.TextBox12.Width = 1.083668!
        '
        'Label13
        '
        Me.Label13.Height = 0.21!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.883!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: right; ddo-char-set: 0"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Family ID:"
        Me.Label13.Top = 2.9043!
        Me.Label13.Width = 0.823334!
        '
        'Line1
        '
        Me.Line1.Height = 0.0003340244!
        Me.Line1.Left = 5.706!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 3.1143!
        Me.Line1.Width = 1.313!
        Me.Line1.X1 = 5.706!
        Me.Line1.X2 = 7.019!
        Me.Line1.Y1 = 3.1143!
        Me.Line1.Y2 = 3.114634!
        '
        'Label2
        '
        Me.Label2.Height = 0.22!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.143!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: right; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Parent(s):"
        Me.Label2.Top = 3.3813!
        Me.Label2.Width = 0.772!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.915!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 3.925301!
        Me.Line3.Width = 3.364!
        Me.Line3.X1 = 0.915!
        Me.Line3.X2 = 4.279!
        Me.Line3.Y1 = 3.925301!
        Me.Line3.Y2 = 3.925301!
        '
        'Label3
        '
        Me.Label3.Height = 0.22!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.883!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: right; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "SSN #"
        Me.Label3.Top = 3.4263!
        Me.Label3.Width = 0.5!
        '
        'Line4
        '
        Me.Line4.Height = 0.0003340244!
        Me.Line4.Left = 5.383!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 3.6013!
        Me.Line4.Width = 1.636!
        Me.Line4.X1 = 5.383!
        Me.Line4.X2 = 7.019!
        Me.Line4.Y1 = 3.6013!
        Me.Line4.Y2 = 3.601634!
        '
        'Label4
        '
        Me.Label4.Height = 0.22!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.883!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 12pt; font-weight: no" &
    "rmal; text-align: right; ddo-char-set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "SSN #"
        Me.Label4.Top = 3.755301!
        Me.Label4.Width = 0.5!
        '
        'Line5
        '
        Me.Line5.Height = 0.0003318787!
        Me.Line5.Left = 5.383!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 3.925301!
        Me.Line5.Width = 1.636!
        Me.Line5.X1 = 5.383!
        Me.Line5.X2 = 7.019!
        Me.Line5.Y1 = 3.925301!
        Me.Line5.Y2 = 3.925633!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "lblAgencyName"
        Me.TextBox6.Height = 0.2610002!
        Me.TextBox6.Left = 3.009!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Arial; font-size: 14.25pt; font-weight: bold; text-ali" &
    "gn: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "AgencyName"
        Me.TextBox6.Top = 5.021301!
        Me.TextBox6.Width = 4.175001!
        '
        'Label5
        '
        Me.Label5.DataField = "StartYear"
        Me.Label5.Height = 0.261!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.684!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: right; ddo-char-" &
    "set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "StartYear"
        Me.Label5.Top = 5.658302!
        Me.Label5.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.261!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.684!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total Amount:"
        Me.Label6.Top = 5.658302!
        Me.Label6.Width = 1.5!
        '
        'Label9
        '
        Me.Label9.DataField = "TaxID"
        Me.Label9.Height = 0.261!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.59!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "TaxID"
        Me.Label9.Top = 6.1513!
        Me.Label9.Width = 1.584!
        '
        'Label8
        '
        Me.Label8.Height = 0.261!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.767!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 14.25pt; font-weight: bold; text-ali" &
    "gn: right; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Tax ID#"
        Me.Label8.Top = 6.1513!
        Me.Label8.Width = 0.823334!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "AgencyName"
        Me.TextBox7.Height = 0.261!
        Me.TextBox7.Left = 0.143!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Arial; font-size: 14.25pt; font-weight: bold; text-ali" &
    "gn: right; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyName"
        Me.TextBox7.Top = 6.1513!
        Me.TextBox7.Width = 3.624!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPriorCharges.DataField = "Total"
        Me.txtPriorCharges.Height = 0.2610001!
        Me.txtPriorCharges.Left = 4.184!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.OutputFormat = resources.GetString("txtPriorCharges.OutputFormat")
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-size: 14.25pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "Fee Total"
        Me.txtPriorCharges.Top = 5.658301!
        Me.txtPriorCharges.Width = 1.416667!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.915!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 3.6013!
        Me.Line2.Width = 3.364001!
        Me.Line2.X1 = 0.915!
        Me.Line2.X2 = 4.279001!
        Me.Line2.Y1 = 3.6013!
        Me.Line2.Y2 = 3.6013!
        '
        'Shape1
        '
        Me.Shape1.Height = 1.884!
        Me.Shape1.Left = 0.08000001!
        Me.Shape1.LineWeight = 4.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 4.7823!
        Me.Shape1.Width = 7.168!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFooterAgency1_Location, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.txtFooterAgency1_Website, Me.txtFooterAgency2_Location, Me.txtFooterAgency2_Telephone, Me.txtFooterAgency2_Address, Me.txtFooterAgency5_Location, Me.txtFooterAgency5_Telephone, Me.txtFooterAgency5_Address, Me.txtFooterAgency6_Location, Me.txtFooterAgency6_Telephone, Me.txtFooterAgency6_Address})
        Me.FamilyIDFooter.Height = 1.397083!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'txtFooterAgency1_Location
        '
        Me.txtFooterAgency1_Location.DataField = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Height = 0.1666667!
        Me.txtFooterAgency1_Location.Left = 0.153!
        Me.txtFooterAgency1_Location.Name = "txtFooterAgency1_Location"
        Me.txtFooterAgency1_Location.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtFooterAgency1_Location.Tag = ""
        Me.txtFooterAgency1_Location.Text = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Top = 0.01041669!
        Me.txtFooterAgency1_Location.Width = 3.125!
        '
        'txtFooterAgency1_Telephone
        '
        Me.txtFooterAgency1_Telephone.DataField = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Height = 0.1666667!
        Me.txtFooterAgency1_Telephone.Left = 0.153!
        Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency1_Telephone.Tag = ""
        Me.txtFooterAgency1_Telephone.Text = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Top = 0.1770834!
        Me.txtFooterAgency1_Telephone.Width = 3.125!
        '
        'txtFooterAgency1_Address
        '
        Me.txtFooterAgency1_Address.DataField = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Height = 0.1666667!
        Me.txtFooterAgency1_Address.Left = 0.153!
        Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
        Me.txtFooterAgency1_Address.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency1_Address.Tag = ""
        Me.txtFooterAgency1_Address.Text = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Top = 0.3437494!
        Me.txtFooterAgency1_Address.Width = 3.125!
        '
        'txtFooterAgency1_Website
        '
        Me.txtFooterAgency1_Website.DataField = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Height = 0.1666667!
        Me.txtFooterAgency1_Website.Left = 0.153!
        Me.txtFooterAgency1_Website.Name = "txtFooterAgency1_Website"
        Me.txtFooterAgency1_Website.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency1_Website.Tag = ""
        Me.txtFooterAgency1_Website.Text = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Top = 0.5104167!
        Me.txtFooterAgency1_Website.Width = 3.125!
        '
        'txtFooterAgency2_Location
        '
        Me.txtFooterAgency2_Location.DataField = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Height = 0.1666667!
        Me.txtFooterAgency2_Location.Left = 0.153!
        Me.txtFooterAgency2_Location.Name = "txtFooterAgency2_Location"
        Me.txtFooterAgency2_Location.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtFooterAgency2_Location.Tag = ""
        Me.txtFooterAgency2_Location.Text = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Top = 0.78125!
        Me.txtFooterAgency2_Location.Width = 3.125!
        '
        'txtFooterAgency2_Telephone
        '
        Me.txtFooterAgency2_Telephone.DataField = "FooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Height = 0.1666667!
        Me.txtFooterAgency2_Telephone.Left = 0.153!
        Me.txtFooterAgency2_Telephone.Name = "txtFooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency2_Telephone.Tag = ""
        Me.txtFooterAgency2_Telephone.Text = "=[FooterAgency2_Telephone]"
        Me.txtFooterAgency2_Telephone.Top = 0.9479167!
        Me.txtFooterAgency2_Telephone.Width = 3.125!
        '
        'txtFooterAgency2_Address
        '
        Me.txtFooterAgency2_Address.DataField = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Height = 0.1666667!
        Me.txtFooterAgency2_Address.Left = 0.153!
        Me.txtFooterAgency2_Address.Name = "txtFooterAgency2_Address"
        Me.txtFooterAgency2_Address.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency2_Address.Tag = ""
        Me.txtFooterAgency2_Address.Text = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Top = 1.114584!
        Me.txtFooterAgency2_Address.Width = 3.125!
        '
        'txtFooterAgency5_Location
        '
        Me.txtFooterAgency5_Location.DataField = "FooterAgency5_Location"
        Me.txtFooterAgency5_Location.Height = 0.1666667!
        Me.txtFooterAgency5_Location.Left = 3.684249!
        Me.txtFooterAgency5_Location.Name = "txtFooterAgency5_Location"
        Me.txtFooterAgency5_Location.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtFooterAgency5_Location.Tag = ""
        Me.txtFooterAgency5_Location.Text = "=[FooterAgency5_Location]"
        Me.txtFooterAgency5_Location.Top = 0.0!
        Me.txtFooterAgency5_Location.Width = 3.5!
        '
        'txtFooterAgency5_Telephone
        '
        Me.txtFooterAgency5_Telephone.DataField = "FooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Height = 0.1666667!
        Me.txtFooterAgency5_Telephone.Left = 3.684249!
        Me.txtFooterAgency5_Telephone.Name = "txtFooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency5_Telephone.Tag = ""
        Me.txtFooterAgency5_Telephone.Text = "=[FooterAgency5_Telephone]"
        Me.txtFooterAgency5_Telephone.Top = 0.1666667!
        Me.txtFooterAgency5_Telephone.Width = 3.5!
        '
        'txtFooterAgency5_Address
        '
        Me.txtFooterAgency5_Address.DataField = "FooterAgency5_Address"
        Me.txtFooterAgency5_Address.Height = 0.1666667!
        Me.txtFooterAgency5_Address.Left = 3.684249!
        Me.txtFooterAgency5_Address.Name = "txtFooterAgency5_Address"
        Me.txtFooterAgency5_Address.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency5_Address.Tag = ""
        Me.txtFooterAgency5_Address.Text = "=[FooterAgency5_Address]"
        Me.txtFooterAgency5_Address.Top = 0.3333341!
        Me.txtFooterAgency5_Address.Width = 3.5!
        '
        'txtFooterAgency6_Location
        '
        Me.txtFooterAgency6_Location.DataField = "FooterAgency6_Location"
        Me.txtFooterAgency6_Location.Height = 0.1666667!
        Me.txtFooterAgency6_Location.Left = 3.694665!
        Me.txtFooterAgency6_Location.Name = "txtFooterAgency6_Location"
        Me.txtFooterAgency6_Location.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtFooterAgency6_Location.Tag = ""
        Me.txtFooterAgency6_Location.Text = "=[FooterAgency6_Location]"
        Me.txtFooterAgency6_Location.Top = 0.78125!
        Me.txtFooterAgency6_Location.Width = 3.5!
        '
        'txtFooterAgency6_Telephone
        '
        Me.txtFooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
        Me.txtFooterAgency6_Telephone.Height = 0.1666667!
        Me.txtFooterAgency6_Telephone.Left = 3.694665!
        Me.txtFooterAgency6_Telephone.Name = "txtFooterAgency6_Telephone"
        Me.txtFooterAgency6_Telephone.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency6_Telephone.Tag = ""
        Me.txtFooterAgency6_Telephone.Text = "=[FooterAgency6_Telephone]"
        Me.txtFooterAgency6_Telephone.Top = 0.9479167!
        Me.txtFooterAgency6_Telephone.Width = 3.5!
        '
        'txtFooterAgency6_Address
        '
        Me.txtFooterAgency6_Address.DataField = "FooterAgency6_Address"
        Me.txtFooterAgency6_Address.Height = 0.1666667!
        Me.txtFooterAgency6_Address.Left = 3.694665!
        Me.txtFooterAgency6_Address.Name = "txtFooterAgency6_Address"
        Me.txtFooterAgency6_Address.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 0"
        Me.txtFooterAgency6_Address.Tag = ""
        Me.txtFooterAgency6_Address.Text = "=[FooterAgency6_Address]"
        Me.txtFooterAgency6_Address.Top = 1.114584!
        Me.txtFooterAgency6_Address.Width = 3.5!
        '
        'FamilyFeeTaxCertificateReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.416084!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblParentFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#Region "Active Reports Designer generated code"
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblParentFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtFooterAgency1_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Website As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line240 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region
End Class
