' Prints a provider termination notice for each child from a section report, with one group per
' ChildID and a nested group per ProviderID. ChildIDHeader carries the title, IDs and logo,
' PVHeader1 the provider, parents and specialist, Detail1 the action and child, and GroupFooter1
' the signature and agency block. DataInitialize declares calculated fields, FetchData fills them
' and the logo for each record, and the bound text boxes then read them by DataField name.
' Detail1_Format writes the child name, or a list of children fetched from the database when the
' record has no name.
Imports System.Drawing.Image
Imports System.IO

''' <summary>
''' Groups nest ChildIDHeader outside PVHeader1, so rows must arrive ordered by ChildID and then
''' ProviderID. A group breaks whenever its value changes from the previous row.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class ProviderNOATerminationReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Prints once per record and holds the action notes and the child name, which Detail1_Format
    ''' writes for each record.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Bound to PlacerLogoFile but Visible is False, so its value never prints.
    ''' </summary>
    Private WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line240 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text241 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Starts a new group each time ChildID changes. It holds the title, the IDs and the logo.
    ''' </summary>
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' PrintAtBottom pins the signature and agency block to the foot of the page.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Nested inside ChildIDHeader because of the order in which InitializeComponent adds the
    ''' sections, so a provider change starts a new block only within the current child.
    ''' </summary>
    Private WithEvents PVHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CenterType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSecondaryFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text251 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Has zero height, so it prints nothing while still closing each ProviderID group.
    ''' </summary>
    Private WithEvents PVFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Starts with no ImageData; FetchData loads the picture from the record's Image bytes, and
    ''' Zoom scales it to fit the 1.407 by 1.125 box.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents SubReportChildren As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' InitializeComponent builds every control and section, so it must run before any report event
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and passes straight to the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOATerminationReport_Placer))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SubReportChildren = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFooterAgency1_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text241 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PVHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CenterType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text251 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PVFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReportChildren, Me.ChildName, Me.Label5, Me.txtAction, Me.Label11})
        Me.Detail1.Height = 1.355167!
        Me.Detail1.Name = "Detail1"
        '
        'SubReportChildren
        '
        Me.SubReportChildren.CloseBorder = False
        Me.SubReportChildren.Height = 1.0!
        Me.SubReportChildren.Left = 1.49!
        Me.SubReportChildren.Name = "SubReportChildren"
        Me.SubReportChildren.Report = Nothing
        Me.SubReportChildren.ReportName = "SubReportChildren"
        Me.SubReportChildren.Top = 0.333!
        Me.SubReportChildren.Visible = False
        Me.SubReportChildren.Width = 2.802!
        '
        'ChildName
        '
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 1.458333!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "=FixName([ChildFirstName],[ChildLastName])"
        Me.ChildName.Top = 0.3333333!
        Me.ChildName.Width = 4.874667!
        '
        'Label5
        '
        Me.Label5.Height = 0.21875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.3333333!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Child's Name:"
        Me.Label5.Top = 0.3333333!
        Me.Label5.Width = 1.072917!
        '
        'txtAction
        '
        Me.txtAction.DataField = "Notes"
        Me.txtAction.Height = 0.2083333!
        Me.txtAction.Left = 1.458333!
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtAction.Tag = ""
        Me.txtAction.Text = "Notes"
        Me.txtAction.Top = 0.08333334!
        Me.txtAction.Width = 4.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.3333333!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Action:"
        Me.Label11.Top = 0.08333334!
        Me.Label11.Width = 1.072917!
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 1.490116E-08!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; " &
    "font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Provider Notification"
        Me.Label0.Top = 1.624666!
        Me.Label0.Width = 7.833333!
        '
        'Text5
        '
        Me.Text5.CanShrink = True
        Me.Text5.DataField = "Date"
        Me.Text5.Height = 0.21875!
        Me.Text5.Left = 6.917!
        Me.Text5.Name = "Text5"
        Me.Text5.OutputFormat = resources.GetString("Text5.OutputFormat")
        Me.Text5.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text5.Tag = ""
        Me.Text5.Text = "=Date()"
        Me.Text5.Top = 1.388!
        Me.Text5.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.792!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 1.388!
        Me.Label6.Width = 1.083333!
        '
        'Text30
        '
        Me.Text30.DataField = "FamilyID"
        Me.Text30.Height = 0.21875!
        Me.Text30.Left = 6.916667!
        Me.Text30.Name = "Text30"
        Me.Text30.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text30.Tag = ""
        Me.Text30.Text = "FamilyID"
        Me.Text30.Top = 1.638!
        Me.Text30.Width = 1.0!
        '
        'Label31
        '
        Me.Label31.Height = 0.2083333!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.791667!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Family ID:"
        Me.Label31.Top = 1.638!
        Me.Label31.Width = 1.083333!
        '
        'Text32
        '
        Me.Text32.DataField = "ProviderID"
        Me.Text32.Height = 0.21875!
        Me.Text32.Left = 6.916667!
        Me.Text32.Name = "Text32"
        Me.Text32.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.Text32.Tag = ""
        Me.Text32.Text = "ProviderID"
        Me.Text32.Top = 1.846333!
        Me.Text32.Width = 1.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.791667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Provider ID:"
        Me.Label33.Top = 1.846333!
        Me.Label33.Width = 1.083333!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "PlacerLogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 4.958333!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "PlacerLogoFile"
        Me.txtLogoFile.Top = 0.2913331!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'Label34
        '
        Me.Label34.Height = 0.3333333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.490116E-08!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; " &
    "font-weight: bold; text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Termination"
        Me.Label34.Top = 1.333!
        Me.Label34.Width = 7.833333!
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "AUTHORIZED SIGNATURE"
        Me.Label107.Top = -7.450581E-09!
        Me.Label107.Width = 1.666667!
        '
        'txtFooterAgency1_Telephone
        '
        Me.txtFooterAgency1_Telephone.DataField = "AgencyPhone"
        Me.txtFooterAgency1_Telephone.Height = 0.2083333!
        Me.txtFooterAgency1_Telephone.Left = 0.8333333!
        Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left"
        Me.txtFooterAgency1_Telephone.Tag = ""
        Me.txtFooterAgency1_Telephone.Text = "=FormatField([PlacerAgencyPhone],""PhoneNumber"")"
        Me.txtFooterAgency1_Telephone.Top = 1.5!
        Me.txtFooterAgency1_Telephone.Width = 6.708333!
        '
        'txtFooterAgency1_Address
        '
        Me.txtFooterAgency1_Address.DataField = "PlacerAgencyAddress"
        Me.txtFooterAgency1_Address.Height = 0.2083333!
        Me.txtFooterAgency1_Address.Left = 0.8333333!
        Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
        Me.txtFooterAgency1_Address.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left; white-space:" &
    " nowrap"
        Me.txtFooterAgency1_Address.Tag = ""
        Me.txtFooterAgency1_Address.Text = "PlacerAgencyAddress"
        Me.txtFooterAgency1_Address.Top = 1.291666!
        Me.txtFooterAgency1_Address.Width = 6.708333!
        '
        'Label86
        '
        Me.Label86.Height = 0.25!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Please keep for your records.  If you have any questions regarding the above acti" &
    "on, please contact the Resource Specialist."
        Me.Label86.Top = 0.4583333!
        Me.Label86.Width = 7.25!
        '
        'txtCreationDate
        '
        Me.txtCreationDate.DataField = "CreationDate"
        Me.txtCreationDate.Height = 0.1666667!
        Me.txtCreationDate.Left = 7.208333!
        Me.txtCreationDate.Name = "txtCreationDate"
        Me.txtCreationDate.OutputFormat = resources.GetString("txtCreationDate.OutputFormat")
        Me.txtCreationDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtCreationDate.Tag = ""
        Me.txtCreationDate.Text = "CreationDate"
        Me.txtCreationDate.Top = -7.450581E-09!
        Me.txtCreationDate.Width = 0.75!
        '
        'Text48
        '
        Me.Text48.DataField = "PlacerAgencyName"
        Me.Text48.Height = 0.2083333!
        Me.Text48.Left = 0.8333333!
        Me.Text48.Name = "Text48"
        Me.Text48.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap"
        Me.Text48.Tag = ""
        Me.Text48.Text = "PlacerAgencyName"
        Me.Text48.Top = 1.083333!
        Me.Text48.Width = 6.708333!
        '
        'Label238
        '
        Me.Label238.Height = 0.2083333!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 6.666667!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label238.Tag = ""
        Me.Label238.Text = "DATE"
        Me.Label238.Top = -7.450581E-09!
        Me.Label238.Width = 0.4583333!
        '
        'Line239
        '
        Me.Line239.Height = 0!
        Me.Line239.Left = 1.666667!
        Me.Line239.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line239.LineWeight = 0!
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 0.1666666!
        Me.Line239.Width = 4.916666!
        Me.Line239.X1 = 1.666667!
        Me.Line239.X2 = 6.583333!
        Me.Line239.Y1 = 0.1666666!
        Me.Line239.Y2 = 0.1666666!
        '
        'Line240
        '
        Me.Line240.Height = 0!
        Me.Line240.Left = 7.166667!
        Me.Line240.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line240.LineWeight = 0!
        Me.Line240.Name = "Line240"
        Me.Line240.Tag = ""
        Me.Line240.Top = 0.1666666!
        Me.Line240.Width = 0.791666!
        Me.Line240.X1 = 7.166667!
        Me.Line240.X2 = 7.958333!
        Me.Line240.Y1 = 0.1666666!
        Me.Line240.Y2 = 0.1666666!
        '
        'Text49
        '
        Me.Text49.DataField = "Phone"
        Me.Text49.Height = 0.2083333!
        Me.Text49.Left = 0.4583333!
        Me.Text49.Name = "Text49"
        Me.Text49.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Text49.Tag = ""
        Me.Text49.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")"
        Me.Text49.Top = 0.7083333!
        Me.Text49.Width = 1.166667!
        '
        'Label256
        '
        Me.Label256.Height = 0.2083333!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 0!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "Phone:"
        Me.Label256.Top = 0.7083333!
        Me.Label256.Width = 0.4166667!
        '
        'Text50
        '
        Me.Text50.DataField = "Fax"
        Me.Text50.Height = 0.2083333!
        Me.Text50.Left = 2.041667!
        Me.Text50.Name = "Text50"
        Me.Text50.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Text50.Tag = ""
        Me.Text50.Text = "=FormatField([AgencyFaxNumber],""PhoneNumber"")"
        Me.Text50.Top = 0.7083333!
        Me.Text50.Width = 1.166667!
        '
        'Label257
        '
        Me.Label257.Height = 0.2083333!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 1.75!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label257.Tag = ""
        Me.Label257.Text = "Fax:"
        Me.Label257.Top = 0.7083333!
        Me.Label257.Width = 0.25!
        '
        'Text241
        '
        Me.Text241.DataField = "ContractingTech"
        Me.Text241.Height = 0.2083333!
        Me.Text241.Left = 1.666667!
        Me.Text241.Name = "Text241"
        Me.Text241.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Text241.Tag = ""
        Me.Text241.Text = "ContractingTech"
        Me.Text241.Top = 0.2083333!
        Me.Text241.Width = 4.875!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Label0, Me.Label6, Me.Text30, Me.Label31, Me.Text32, Me.Label33, Me.txtLogoFile, Me.Text5, Me.LogoImage})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 2.135083!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.115!
        Me.LogoImage.Width = 1.407!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.Label86, Me.txtCreationDate, Me.Text48, Me.Label238, Me.Line239, Me.Line240, Me.Text49, Me.Label256, Me.Text50, Me.Label257, Me.Text241})
        Me.GroupFooter1.Height = 1.708333!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'PVHeader1
        '
        Me.PVHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.StreetAddress, Me.CityStateZip, Me.EffectiveDate, Me.Label4, Me.FamilyName, Me.Label7, Me.CenterType, Me.txtSecondaryFamilyName, Me.Label38, Me.Label242, Me.Text251})
        Me.PVHeader1.DataField = "ProviderID"
        Me.PVHeader1.Height = 1.645833!
        Me.PVHeader1.Name = "PVHeader1"
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.333!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.094!
        Me.ProviderName.Width = 3.958333!
        '
        'StreetAddress
        '
        Me.StreetAddress.DataField = "ProviderAdress"
        Me.StreetAddress.Height = 0.2083333!
        Me.StreetAddress.Left = 0.333!
        Me.StreetAddress.Name = "StreetAddress"
        Me.StreetAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.StreetAddress.Tag = ""
        Me.StreetAddress.Text = Nothing
        Me.StreetAddress.Top = 0.3023333!
        Me.StreetAddress.Width = 3.958333!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "CityStateZip"
        Me.CityStateZip.Height = 0.2083333!
        Me.CityStateZip.Left = 0.333!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "=UCase$(FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode]))"
        Me.CityStateZip.Top = 0.5106667!
        Me.CityStateZip.Width = 3.958333!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "EffectiveDate"
        Me.EffectiveDate.Height = 0.2083333!
        Me.EffectiveDate.Left = 5.583333!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = resources.GetString("EffectiveDate.OutputFormat")
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.EffectiveDate.Tag = ""
        Me.EffectiveDate.Text = "EffectiveDate"
        Me.EffectiveDate.Top = 0.6666667!
        Me.EffectiveDate.Width = 1.833333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.416!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Effective Date:"
        Me.Label4.Top = 0.719!
        Me.Label4.Width = 1.125!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "PrimaryParent"
        Me.FamilyName.Height = 0.2083333!
        Me.FamilyName.Left = 5.166!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "=FixName([FamilyFirstName],[FamilyLastName])"
        Me.FamilyName.Top = 0.9273334!
        Me.FamilyName.Width = 2.791667!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.416!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Parent A:"
        Me.Label7.Top = 0.9273334!
        Me.Label7.Width = 0.7503333!
        '
        'CenterType
        '
        Me.CenterType.DataField = "ProviderType"
        Me.CenterType.Height = 0.25!
        Me.CenterType.Left = 0.3326667!
        Me.CenterType.Name = "CenterType"
        Me.CenterType.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.CenterType.Tag = ""
        Me.CenterType.Text = "ProviderType"
        Me.CenterType.Top = 1.385666!
        Me.CenterType.Width = 6.958333!
        '
        'txtSecondaryFamilyName
        '
        Me.txtSecondaryFamilyName.DataField = "SecondaryParent"
        Me.txtSecondaryFamilyName.Height = 0.2083333!
        Me.txtSecondaryFamilyName.Left = 5.166!
        Me.txtSecondaryFamilyName.Name = "txtSecondaryFamilyName"
        Me.txtSecondaryFamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryFamilyName.Tag = ""
        Me.txtSecondaryFamilyName.Text = "=FixName([SecondaryFamilyFirstName],[SecondaryFamilyLastName])"
        Me.txtSecondaryFamilyName.Top = 1.135666!
        Me.txtSecondaryFamilyName.Width = 2.791667!
        '
        'Label38
        '
        Me.Label38.Height = 0.21875!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.416!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Parent B:"
        Me.Label38.Top = 1.135666!
        Me.Label38.Width = 0.7503333!
        '
        'Label242
        '
        Me.Label242.Height = 0.21875!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 4.416334!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Resource Specialist:"
        Me.Label242.Top = 0.094!
        Me.Label242.Width = 1.583333!
        '
        'Text251
        '
        Me.Text251.DataField = "SpecialistName"
        Me.Text251.Height = 0.2083333!
        Me.Text251.Left = 6.041667!
        Me.Text251.Name = "Text251"
        Me.Text251.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.Text251.Tag = ""
        Me.Text251.Text = "SpecialistName"
        Me.Text251.Top = 0.094!
        Me.Text251.Width = 1.916667!
        '
        'PVFooter1
        '
        Me.PVFooter1.Height = 0!
        Me.PVFooter1.Name = "PVFooter1"
        '
        'ProviderNOATerminationReport_Placer
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.PVHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PVFooter1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private Sub ProviderNOATerminationReport_Placer_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These calculated fields are only declared here and get their values in FetchData.
        ' "ProviderAdress" must stay spelled the same as StreetAddress.DataField, or the address
        ' prints blank.
        Fields.Add("ProviderAdress")
        Fields.Add("CityStateZip")
        Fields.Add("PrimaryParent")
        Fields.Add("SecondaryParent")
        Fields.Add("Phone")
        Fields.Add("Fax")
        ' AgencyPhone, Fax and Date feed txtFooterAgency1_Telephone, Text50 and Text5 through
        ' their DataField names, so a renamed field here must also be renamed there.
        Fields.Add("AgencyPhone")
        Fields.Add("Date")
    End Sub

    ''' <summary>
    ''' Runs once per record, before the bound text boxes read the calculated fields.
    ''' </summary>
    Private Sub ProviderNOATerminationReport_Placer_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Missing parts become empty strings. For example, "12 Main St" with no second line gives
        ' "12 Main St " with a trailing space.
        Fields("ProviderAdress").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, "")
        ' The result is what the CityStateZip text box in PVHeader1 shows, because it is bound to
        ' this field.
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' Both parent names use the same helper as the child name in Detail1_Format and fill the
        ' Parent A and Parent B boxes.
        Fields("PrimaryParent").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 0)
        Fields("SecondaryParent").Value = Utilities.FixName(Fields("SecondaryFamilyFirstName").Value, Fields("SecondaryFamilyLastName").Value, 0)
        ' The raw number is kept in AgencyFaxNumber, and the formatted copy goes to a separate
        ' field so the source column stays untouched.
        Fields("Fax").Value = Utilities.FormatField(Fields("AgencyFaxNumber").Value, "PhoneNumber")
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("PlacerAgencyPhone").Value, "PhoneNumber")
        ' Always today's date, not a value from the data.
        Fields("Date").Value = System.DateTime.Today
        ' Checks that the Image field exists and holds a value. The value must be a byte array, or
        ' the assignment below throws.
        If (Not Fields("Image") Is Nothing) _
 AndAlso (Not Fields("Image").Value Is System.DBNull.Value) And (Not Fields("Image") Is System.DBNull.Value) Then
            ' Declared outside the length check, so it is assigned only when a new picture is
            ' built.
            Dim img As Drawing.Image
            Dim LogoImageData() As Byte = Fields("Image").Value
            ' The picture is only replaced when the array holds more than one byte. Otherwise
            ' LogoImage keeps whatever image it already had.
            If LogoImageData.Length > 1 Then
                ' GDI+ needs the stream to stay open for as long as the Image lives, so it is not
                ' disposed here. Bytes that are not a valid image make FromStream throw.
                Dim ms As New System.IO.MemoryStream(LogoImageData)
                img = Drawing.Image.FromStream(ms)
                LogoImage.Image = img
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs before each detail section is rendered, after FetchData has filled that record's
    ''' fields.
    ''' </summary>
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Uses the record's CertificateID when the data has that field, and falls back to the
        ' report parameter when it does not.
        Dim CertID As Object = If(Fields("CertificateID") IsNot Nothing, Fields("CertificateID").Value, Parameters("@criCertificateID").Value)
        ' This name is compared to an empty string below to choose between printing one name and
        ' printing a list.
        Dim ChildFullName As String = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 0)

        ' Set on every format, so an earlier change to the text box does not carry over.
        ChildName.Visible = True
        ' Starts as Nothing and is built up only on the list path.
        Dim ChildrenString As String
        ' An empty child name switches to listing the children returned for CertID.
        If ChildFullName = "" Then
            ' Return a list of children
            Dim parms As New List(Of System.Data.SqlClient.SqlParameter)
            ' The parameter name matches the one read from Parameters above, so both sources of
            ' the ID feed the same procedure argument.
            parms.Add(New System.Data.SqlClient.SqlParameter("@criCertificateID", CertID))
            ' A database call is made for every detail record whose child name is empty, not once
            ' per report.
            Dim ds As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptProviderNOATerm_Placer_Children", parms.ToArray)

            ' Reads only the first table of the result, so the procedure must return at least one
            ' result set or this line throws.
            For Each row As DataRow In ds.Tables(0).Rows()
                For Each column As DataColumn In ds.Tables(0).Columns()
                    ' Every column of every row becomes its own line, so two rows of one column
                    ' give two lines. ChildrenString starts as Nothing, which VB joins as an empty
                    ' string. If no rows come back, the text box gets Nothing.
                    ChildrenString = ChildrenString & row(column.ColumnName).ToString & Environment.NewLine
                Next
            Next

            ' The text box then holds one line per value; its height may not fit a long list.
            ChildName.Value = ChildrenString
            ' Returning here keeps the empty single name from overwriting the list.
            Return
        End If
        ' The normal path writes the single formatted name, replacing any list from an earlier
        ' record.
        ChildName.Value = ChildFullName
    End Sub

End Class
