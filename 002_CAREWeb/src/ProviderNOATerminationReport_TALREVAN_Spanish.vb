' Builds a Spanish provider termination notice as an ActiveReports section report that reads the
' rows of an OLE DB query. InitializeComponent creates every label, text box and picture, places
' each in a section, and binds most of them to column names through DataField. When the report
' runs, DataInitialize first registers the calculated fields. FetchData then fills those fields
' for each record from raw columns through the Utilities helpers and loads the logo from the Image
' byte column. The bound controls in the header, the provider block and the detail section
' therefore read finished values.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports System.Drawing.Printing

''' <summary>
''' Spanish provider termination notice. The sections print in the order added in
''' InitializeComponent. NOAPageHeader repeats on every page, and NOAPageFooter is pushed to the
''' bottom of the page.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class ProviderNOATerminationReport_TALREVAN_Spanish

    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' PageHeader and PageFooter both have a height of zero. The visible header and footer come
    ''' from NOAPageHeader and NOAPageFooter.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail prints for each record and holds only the action notes and the child's name. Its
    ''' controls sit at tops 0.208 and 0.604.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' Releases only what the base report holds.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNOATerminationReport_TALREVAN_Spanish))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text231 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CenterType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrintTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtFooterAgency5_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterAgency6_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterAgency6_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label34
        '
        Me.Label34.Height = 0.3333333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.08333334!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Terminación"
        Me.Label34.Top = 1.291667!
        Me.Label34.Width = 7.833333!
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.08333334!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Notificación al Proveedor"
        Me.Label0.Top = 1.583333!
        Me.Label0.Width = 7.833333!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.333333!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Fecha de Impresión:"
        Me.Label6.Top = 1.25!
        Me.Label6.Width = 1.625!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.333333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Tiempo de Impresión:"
        Me.Label8.Top = 1.458333!
        Me.Label8.Width = 1.625!
        '
        'Text30
        '
        Me.Text30.DataField = "FamilyID"
        Me.Text30.Height = 0.21875!
        Me.Text30.Left = 7.0!
        Me.Text30.Name = "Text30"
        Me.Text30.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text30.Tag = ""
        Me.Text30.Text = "FamilyID"
        Me.Text30.Top = 1.666667!
        Me.Text30.Width = 1.0!
        '
        'Label31
        '
        Me.Label31.Height = 0.2083333!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.333333!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Familia ID:"
        Me.Label31.Top = 1.666667!
        Me.Label31.Width = 1.625!
        '
        'Text32
        '
        Me.Text32.DataField = "ProviderID"
        Me.Text32.Height = 0.21875!
        Me.Text32.Left = 7.0!
        Me.Text32.Name = "Text32"
        Me.Text32.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text32.Tag = ""
        Me.Text32.Text = "ProviderID"
        Me.Text32.Top = 1.875!
        Me.Text32.Width = 1.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.333333!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Proveedor ID:"
        Me.Label33.Top = 1.875!
        Me.Label33.Width = 1.625!
        '
        'Text231
        '
        Me.Text231.DataField = "ContractingTech"
        Me.Text231.Height = 0.1666667!
        Me.Text231.Left = 6.333333!
        Me.Text231.Name = "Text231"
        Me.Text231.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text231.Tag = ""
        Me.Text231.Text = "ContractingTech"
        Me.Text231.Top = 2.104167!
        Me.Text231.Width = 1.625!
        '
        'Label233
        '
        Me.Label233.Height = 0.1875!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 4.46875!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label233.Tag = ""
        Me.Label233.Text = "Especialista de Autorización:"
        Me.Label233.Top = 2.104167!
        Me.Label233.Width = 1.822917!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 5.041667!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.25!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAction, Me.Label11, Me.ChildName, Me.Label5})
        Me.Detail.Height = 0.989583!
        Me.Detail.Name = "Detail"
        '
        'txtAction
        '
        Me.txtAction.DataField = "Notes"
        Me.txtAction.Height = 0.2083333!
        Me.txtAction.Left = 1.792!
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtAction.Tag = ""
        Me.txtAction.Text = "Notes"
        Me.txtAction.Top = 0.2080001!
        Me.txtAction.Width = 4.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.6670001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Acción:"
        Me.Label11.Top = 0.2080001!
        Me.Label11.Width = 1.072917!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 1.792!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.604!
        Me.ChildName.Width = 2.375!
        '
        'Label5
        '
        Me.Label5.Height = 0.21875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.6670001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Niño:"
        Me.Label5.Top = 0.604!
        Me.Label5.Width = 1.072917!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.6670001!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.0!
        Me.ProviderName.Width = 3.0!
        '
        'StreetAddress
        '
        Me.StreetAddress.DataField = "ProviderAddress"
        Me.StreetAddress.Height = 0.2083333!
        Me.StreetAddress.Left = 0.6670001!
        Me.StreetAddress.Name = "StreetAddress"
        Me.StreetAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.StreetAddress.Tag = ""
        Me.StreetAddress.Text = "ProviderAddress"
        Me.StreetAddress.Top = 0.2083333!
        Me.StreetAddress.Width = 3.0!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "ProviderCityStateZip"
        Me.CityStateZip.Height = 0.2083333!
        Me.CityStateZip.Left = 0.6670001!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "ProviderCityStateZip"
        Me.CityStateZip.Top = 0.4166666!
        Me.CityStateZip.Width = 3.0!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "EffectiveDate"
        Me.EffectiveDate.Height = 0.2083333!
        Me.EffectiveDate.Left = 5.083667!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = resources.GetString("EffectiveDate.OutputFormat")
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.EffectiveDate.Tag = ""
        Me.EffectiveDate.Text = "EffectiveDate"
        Me.EffectiveDate.Top = 0.0!
        Me.EffectiveDate.Width = 1.833333!
        '
        'Label4
        '
        Me.Label4.Height = 0.21875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.833667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Fecha Efectiva:"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.260417!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "FamilyName"
        Me.FamilyName.Height = 0.2083333!
        Me.FamilyName.Left = 4.542!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0.2083333!
        Me.FamilyName.Width = 3.083333!
        '
        'Label7
        '
        Me.Label7.Height = 0.21875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.833667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Padre A:"
        Me.Label7.Top = 0.2083333!
        Me.Label7.Width = 0.7083333!
        '
        'CenterType
        '
        Me.CenterType.DataField = "ProviderType"
        Me.CenterType.Height = 0.25!
        Me.CenterType.Left = 0.6670001!
        Me.CenterType.Name = "CenterType"
        Me.CenterType.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.CenterType.Tag = ""
        Me.CenterType.Text = "ProviderType"
        Me.CenterType.Top = 0.6666666!
        Me.CenterType.Width = 6.958333!
        '
        'txtSecondaryFamilyName
        '
        Me.txtSecondaryFamilyName.DataField = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Height = 0.2083333!
        Me.txtSecondaryFamilyName.Left = 4.542!
        Me.txtSecondaryFamilyName.Name = "txtSecondaryFamilyName"
        Me.txtSecondaryFamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryFamilyName.Tag = ""
        Me.txtSecondaryFamilyName.Text = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Top = 0.4166666!
        Me.txtSecondaryFamilyName.Width = 3.083333!
        '
        'Label37
        '
        Me.Label37.Height = 0.21875!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.833667!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Padre B:"
        Me.Label37.Top = 0.4166666!
        Me.Label37.Width = 0.7083333!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CreationDate"
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 6.238!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Text = "CreationDate"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.0!
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = " TALREVAN AUTHORIZED SIGNATURE_______________________________________________________     DATE ____________________"
        Me.Label107.Top = 0.0!
        Me.Label107.Width = 8.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.3337001!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Por favor guarde esta copia para su archivo.  Sí tiene alguna pregunta sobre la ac" &
    "ción descrita arriba, por favor contacte a el (la) especialista de autorización " &
    "(Authorization Specialist)."
        Me.Label1.Top = 0.3333!
        Me.Label1.Width = 8.0!
        '
        'Label2
        '
        Me.Label2.DataField = "FooterAgency1_Location"
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.875!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "FooterAgency1_Location"
        Me.Label2.Top = 0.9167!
        Me.Label2.Width = 3.125!
        '
        'Label3
        '
        Me.Label3.DataField = "FooterAgency1_Telephone"
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.8750001!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "FooterAgency1_Telephone"
        Me.Label3.Top = 1.0823!
        Me.Label3.Width = 3.125!
        '
        'Label9
        '
        Me.Label9.DataField = "FooterAgency1_Address"
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.8750001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "FooterAgency1_Address"
        Me.Label9.Top = 1.249!
        Me.Label9.Width = 3.125!
        '
        'Label10
        '
        Me.Label10.DataField = "FooterAgency1_Website"
        Me.Label10.Height = 0.1667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.8750001!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "FooterAgency1_Website"
        Me.Label10.Top = 1.416!
        Me.Label10.Width = 3.125!
        '
        'Label12
        '
        Me.Label12.DataField = "FooterAgency2_Location"
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.5!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "FooterAgency2_Location"
        Me.Label12.Top = 0.9167!
        Me.Label12.Width = 3.125!
        '
        'Label13
        '
        Me.Label13.DataField = "FooterAgency2_TelephoneFax"
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.5!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "FooterAgency2_TelephoneFax"
        Me.Label13.Top = 1.083!
        Me.Label13.Width = 3.125!
        '
        'Label14
        '
        Me.Label14.DataField = "FooterAgency2_Address"
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.5!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "FooterAgency2_Address"
        Me.Label14.Top = 1.249!
        Me.Label14.Width = 3.125!
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Label0, Me.Label6, Me.Label8, Me.Text30, Me.Label31, Me.Text32, Me.Label33, Me.Text231, Me.Label233, Me.txtLogoFile, Me.txtPrintDate, Me.txtPrintTime, Me.LogoImage})
        Me.NOAPageHeader.Height = 2.6667!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        Me.NOAPageHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtPrintDate
        '
        Me.txtPrintDate.DataField = "PrintDate"
        Me.txtPrintDate.Height = 0.208!
        Me.txtPrintDate.Left = 6.958!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.OutputFormat = resources.GetString("txtPrintDate.OutputFormat")
        Me.txtPrintDate.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintDate.Text = "PrintDate"
        Me.txtPrintDate.Top = 1.25!
        Me.txtPrintDate.Width = 1.041999!
        '
        'txtPrintTime
        '
        Me.txtPrintTime.DataField = "PrintDate"
        Me.txtPrintTime.Height = 0.208!
        Me.txtPrintTime.Left = 6.958!
        Me.txtPrintTime.Name = "txtPrintTime"
        Me.txtPrintTime.OutputFormat = resources.GetString("txtPrintTime.OutputFormat")
        Me.txtPrintTime.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintTime.Text = "PrintDate"
        Me.txtPrintTime.Top = 1.458!
        Me.txtPrintTime.Width = 1.041999!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.08299994!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.062!
        Me.LogoImage.Width = 1.407!
        '
        'NOAPageFooter
        '
        Me.NOAPageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.TextBox1, Me.Label1, Me.Label2, Me.Label3, Me.Label9, Me.Label10, Me.Label12, Me.Label13, Me.Label14, Me.txtFooterAgency5_Location, Me.txtFooterAgency5_Telephone, Me.txtFooterAgency5_Address, Me.FooterAgency6_Location, Me.FooterAgency6_Telephone, Me.FooterAgency6_Address})
        Me.NOAPageFooter.Height = 2.427751!
        Me.NOAPageFooter.Name = "NOAPageFooter"
        Me.NOAPageFooter.PrintAtBottom = True
        '
        'txtFooterAgency5_Location
        '
        Me.txtFooterAgency5_Location.DataField = "FooterAgency5_Location"
        Me.txtFooterAgency5_Location.Height = 0.1652327!
        Me.txtFooterAgency5_Location.Left = 0.8750001!
        Me.txtFooterAgency5_Location.Name = "txtFooterAgency5_Location"
        Me.txtFooterAgency5_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency5_Location.Tag = ""
        Me.txtFooterAgency5_Location.Text = "FooterAgency5_Location"
        Me.txtFooterAgency5_Location.Top = 1.791767!
        Me.txtFooterAgency5_Location.Width = 3.125!
        '
        'txtFooterAgency5_Telephone
        '
        Me.txtFooterAgency5_Telephone.DataField = "FooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Height = 0.1652327!
        Me.txtFooterAgency5_Telephone.Left = 0.8750001!
        Me.txtFooterAgency5_Telephone.Name = "txtFooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency5_Telephone.Tag = ""
        Me.txtFooterAgency5_Telephone.Text = "FooterAgency5_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtFooterAgency5_Telephone.Top = 1.958!
        Me.txtFooterAgency5_Telephone.Width = 3.125!
        '
        'txtFooterAgency5_Address
        '
        Me.txtFooterAgency5_Address.DataField = "FooterAgency5_Address"
        Me.txtFooterAgency5_Address.Height = 0.1652327!
        Me.txtFooterAgency5_Address.Left = 0.8750001!
        Me.txtFooterAgency5_Address.Name = "txtFooterAgency5_Address"
        Me.txtFooterAgency5_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency5_Address.Tag = ""
        Me.txtFooterAgency5_Address.Text = "FooterAgency5_Address"
        Me.txtFooterAgency5_Address.Top = 2.124668!
        Me.txtFooterAgency5_Address.Width = 3.125!
        '
        'FooterAgency6_Location
        '
        Me.FooterAgency6_Location.DataField = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Height = 0.1660001!
        Me.FooterAgency6_Location.Left = 4.511!
        Me.FooterAgency6_Location.Name = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.FooterAgency6_Location.Tag = ""
        Me.FooterAgency6_Location.Text = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Top = 1.791!
        Me.FooterAgency6_Location.Width = 3.114!
        '
        'FooterAgency6_Telephone
        '
        Me.FooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
        Me.FooterAgency6_Telephone.Height = 0.1660001!
        Me.FooterAgency6_Telephone.Left = 4.500001!
        Me.FooterAgency6_Telephone.Name = "FooterAgency6_Telephone"
        Me.FooterAgency6_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.FooterAgency6_Telephone.Tag = ""
        Me.FooterAgency6_Telephone.Text = "FooterAgency6_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.FooterAgency6_Telephone.Top = 1.9579!
        Me.FooterAgency6_Telephone.Width = 3.114!
        '
        'FooterAgency6_Address
        '
        Me.FooterAgency6_Address.DataField = "FooterAgency6_Address"
        Me.FooterAgency6_Address.Height = 0.1660001!
        Me.FooterAgency6_Address.Left = 4.500001!
        Me.FooterAgency6_Address.Name = "FooterAgency6_Address"
        Me.FooterAgency6_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.FooterAgency6_Address.Tag = ""
        Me.FooterAgency6_Address.Text = "FooterAgency6_Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "_Address"
        Me.FooterAgency6_Address.Top = 2.1249!
        Me.FooterAgency6_Address.Width = 3.114!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.StreetAddress, Me.CityStateZip, Me.EffectiveDate, Me.Label4, Me.FamilyName, Me.Label7, Me.CenterType, Me.txtSecondaryFamilyName, Me.Label37})
        Me.GroupHeader1.Height = 0.9166666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderNOATerminationReport_TALREVAN_Spanish
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport2" &
    "000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderNOATerm]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAPageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.NOAPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterAgency6_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterAgency6_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' These fields are created and placed into sections by InitializeComponent. Renaming one here
    ''' requires the same change there.
    ''' </summary>
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The date format is loaded from the resource file through OutputFormat, so it cannot be seen
    ''' in this code.
    ''' </summary>
    Friend WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Despite its name, this control is bound to the Notes column.
    ''' </summary>
    Friend WithEvents txtAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Top 0.6666666 plus height 0.25 gives 0.9166666, so this control reaches exactly to the
    ''' bottom edge of GroupHeader1.
    ''' </summary>
    Friend WithEvents CenterType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSecondaryFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Text30 sits at Left 7.0, just right of Label31, which ends at 5.333 + 1.625 = 6.958. Text32
    ''' and Text231 follow the same label-then-value layout.
    ''' </summary>
    Friend WithEvents Text30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text231 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Visible is False, so the LogoFile value never prints. The picture is loaded from the Image
    ''' column instead.
    ''' </summary>
    Friend WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    ''' <summary>
    ''' This control is bound to CreationDate, and its format comes from resources. It shares Top 0
    ''' with Label107, so it prints on the same line as the signature text.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Labels with a DataField show column values. Agency 1 columns sit at Left 0.875 and agency 2
    ''' columns at 4.5. Their rows are about 0.1667 apart, from 0.9167 down to 1.416.
    ''' </summary>
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This section is 2.6667 tall and repeats on each page. Everything in it, including the logo,
    ''' uses space taken from the top of every page.
    ''' </summary>
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' This section is 2.4278 tall and printed at the bottom. Any row added below the agency 5 and
    ''' 6 rows would need this height raised.
    ''' </summary>
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrintTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Agency 5 and 6 rows start at 1.79, below the agency 1 website row, which ends at 1.416 +
    ''' 0.1667 ≈ 1.583.
    ''' </summary>
    Private WithEvents txtFooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' ImageData is empty at design time. The logo comes only from the Image field in FetchData.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    ''' <summary>
    ''' GroupHeader1 holds the provider address on the left and the effective date and parent names
    ''' on the right. GroupFooter1 has zero height, so nothing prints after the group.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Registers the calculated fields before any data is fetched. The names must match the
    ''' DataField of the bound controls, such as StreetAddress to ProviderAddress and CityStateZip
    ''' to ProviderCityStateZip.
    ''' </summary>
    Private Sub ProviderNOATerminationReport_TALREVAN_Spanish_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        'the text below will allow the ability of adding address components in a report
        'Address1, Address2 and etc...if more than one address is to be included in the report

        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        ' The field FamilyName and the text box FamilyName share a name but are separate objects.
        ' The text box finds the field only through its DataField string.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("SecondaryFamilyName")
        Me.Fields.Add("ChildName")
        ' PrintDate is not a query column. It exists only because it is registered here and then
        ' set in FetchData.
        Me.Fields.Add("PrintDate")
    End Sub

    ''' <summary>
    ''' Runs once per record. It fills the fields registered in DataInitialize from the raw query
    ''' columns, before the bound controls read them. For example, ProviderAddress1 "12 Main St"
    ''' with ProviderAddress2 "" gives "12 Main St " with a trailing space.
    ''' </summary>
    Private Sub ProviderNOATerminationReport_TALREVAN_Spanish_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' The city, state and ZIP line is always printed in upper case.
        Me.Fields("ProviderCityStateZip").Value = UCase(Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False))
        ' FixName builds the primary parent, secondary parent and child names with the same third
        ' argument, 0, so all three print in one format. A change to that argument would have to
        ' be made on all three lines to keep them consistent.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 0)
        Me.Fields("SecondaryFamilyName").Value = Utilities.FixName(Me.Fields("SecondaryFamilyFirstName").Value, Me.Fields("SecondaryFamilyLastName").Value, 0)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 0)
        ' Both txtPrintDate and txtPrintTime are bound to PrintDate, so they show the same moment
        ' in two formats. Each record gets its own timestamp.
        Me.Fields("PrintDate").Value = DateTime.Now

        ' Set image object to field object from database
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot DBNull.Value And Me.Fields("Image") IsNot DBNull.Value Then
            ' LogoImage is only assigned when there are at least two bytes. A record with no
            ' usable image data keeps whatever image an earlier record set.
            Dim newImage As Drawing.Image
            ' The Image column must hold a byte array, or this cast throws.
            Dim imgData As Byte() = CType(Me.Fields("Image").Value, Byte())

            ' Make sure returned data is not an empty array
            If imgData.Length > 1 Then
                ' Read array data into image object
                newImage = Drawing.Image.FromStream(New System.IO.MemoryStream(imgData))
                ' Assign the image to the report's picture control
                Me.LogoImage.Image = newImage
            End If
        End If
    End Sub

End Class
