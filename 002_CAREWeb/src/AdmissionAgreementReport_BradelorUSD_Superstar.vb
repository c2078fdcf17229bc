''' <summary>
''' This is a fixed one-page agreement layout. The print width of 8 in plus 0.25 in margins on each
''' side fills the 8.5 in paper width. Detail1 cannot grow, so text longer than its label box is
''' clipped rather than pushing later items down.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class AdmissionAgreementReport_BradelorUSD_Superstar
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The constructor must call InitializeComponent, because that is where every section and
    ''' control is created and the OLE DB query that supplies the bound fields is attached.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This only forwards to the base class. No resources are released by this class's own code.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify with the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdmissionAgreementReport_BradelorUSD_Superstar))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label0})
        Me.PageHeader.Height = 1.583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2916667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.458333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 16pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child Development Program"
        Me.Label1.Top = 0.375!
        Me.Label1.Width = 5.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.427083!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Superstar"
        Me.Label2.Top = 0.6666667!
        Me.Label2.Width = 5.052083!
        '
        'Label3
        '
        Me.Label3.Height = 0.21875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.458333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Admission Agreement"
        Me.Label3.Top = 1.0!
        Me.Label3.Width = 5.0!
        '
        'Label0
        '
        Me.Label0.DataField = "Agency"
        Me.Label0.Height = 0.375!
        Me.Label0.Left = 1.458333!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 18pt; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "=UCase([Agency])"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 5.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label5, Me.Label16, Me.Label17, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label29, Me.Label30, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label39, Me.Label40, Me.Label41, Me.Label43, Me.Text44, Me.Text45, Me.Text46, Me.Label18, Me.Label20, Me.Label42, Me.Label27, Me.Label44, Me.TextBox1})
        Me.Detail1.Height = 8.291667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.167!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child's Name:____________________________   Date of Birth: ____________   Site: ____________________"
        Me.Label4.Top = 0.02!
        Me.Label4.Width = 7.666667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1666667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Your child's daily program will be between the hours of: ____________________________________________"
        Me.Label5.Top = 0.3333333!
        Me.Label5.Width = 7.666667!
        '
        'Label16
        '
        Me.Label16.Height = 0.2083333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.1666667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Child Care Services for your child(ren) may begin on: ______________________________________________"
        Me.Label16.Top = 0.6666667!
        Me.Label16.Width = 7.666667!
        '
        'Label17
        '
        Me.Label17.Height = 0.2083333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.458333!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Full Day Child Care, Child Care Food Program (Breakfast, Lunch, Snack) "
        Me.Label17.Top = 0.9583333!
        Me.Label17.Width = 6.375!
        '
        'Label21
        '
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.375!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "5.   Licensing:"
        Me.Label21.Top = 2.75!
        Me.Label21.Width = 0.875!
        '
        'Label22
        '
        Me.Label22.Height = 0.34375!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.8333333!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "a.    The Department or licensing agency has the authority to interview children or staff; and to inspect and audit child or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       facility records without prior consent."
        Me.Label22.Top = 3.0!
        Me.Label22.Width = 6.8125!
        '
        'Label23
        '
        Me.Label23.Height = 0.34375!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.8333333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "b.    The licensee shall make provisions for private interviews with any child(ren) or any staff member and for the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       examination of all records relating to the operation of the facility."
        Me.Label23.Top = 3.375!
        Me.Label23.Width = 6.8125!
        '
        'Label24
        '
        Me.Label24.Height = 0.34375!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.8333333!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.Top = 3.75!
        Me.Label24.Width = 6.8125!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.1666667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Parent Responsibility"
        Me.Label25.Top = 4.25!
        Me.Label25.Width = 1.375!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.375!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "6.    Children will be terminated following 3 days of unexcused absences."
        Me.Label26.Top = 4.541667!
        Me.Label26.Width = 7.458333!
        '
        'Label29
        '
        Me.Label29.Height = 0.34375!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.375!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "8.    Changes of address, telephone number, and employment, will be reported to the site supervisor in advance, to insure that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       emergency information is always current."
        Me.Label29.Top = 5.166667!
        Me.Label29.Width = 7.458333!
        '
        'Label30
        '
        Me.Label30.Height = 0.34375!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.375!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "9.    Parent(s) are encouraged to attend parent education or business meetings, which are scheduled at reasonable times and intervals." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       Consult the Parent Handbook for expectations."
        Me.Label30.Top = 5.541667!
        Me.Label30.Width = 7.458333!
        '
        'Label32
        '
        Me.Label32.Height = 0.34375!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.375!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "10.  Parents must not bring child to the center prior to the designated time. Supervision will not be provided for children who arrive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       before the designated time."
        Me.Label32.Top = 5.916667!
        Me.Label32.Width = 7.458333!
        '
        'Label33
        '
        Me.Label33.Height = 0.5104167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.375!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = resources.GetString("Label33.Text")
        Me.Label33.Top = 6.291667!
        Me.Label33.Width = 7.458333!
        '
        'Label34
        '
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.375!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "I have read these requirements and agree to uphold them. I, furthermore, understand that my child may not attend this program if I fail"
        Me.Label34.Top = 6.958333!
        Me.Label34.Width = 7.5!
        '
        'Label35
        '
        Me.Label35.Height = 0.2083333!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.375!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "to follow this agreement of the standing rules as specified in the program handbook and the rules of the center."
        Me.Label35.Top = 7.208333!
        Me.Label35.Width = 7.5!
        '
        'Label36
        '
        Me.Label36.Height = 0.2083333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.375!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Parent / Guardian Signature: ___________________________________________   Date: ____________________________"
        Me.Label36.Top = 7.583333!
        Me.Label36.Width = 7.458333!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.375!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Child Development Coordinator: ________________________________________"
        Me.Label37.Top = 8.0!
        Me.Label37.Width = 7.458333!
        '
        'Label39
        '
        Me.Label39.Height = 0.34375!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.375!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "4.   Recertification: After initial certification and enrollment, all families shall recertify once a year to verify need and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      eligibility."
        Me.Label39.Top = 2.333333!
        Me.Label39.Width = 7.458333!
        '
        'Label40
        '
        Me.Label40.Height = 0.2083333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 1.458333!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "to services will be stated in a Notice of Action at least 30 days prior to changes."
        Me.Label40.Top = 2.083333!
        Me.Label40.Width = 6.375!
        '
        'Label41
        '
        Me.Label41.Height = 0.2083333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.375!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "1.   Basic Service:"
        Me.Label41.Top = 0.9583333!
        Me.Label41.Width = 1.083333!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.375!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "3.   Modifications"
        Me.Label43.Top = 2.083333!
        Me.Label43.Width = 1.083333!
        '
        'Text44
        '
        Me.Text44.DataField = "BirthDate"
        Me.Text44.Height = 0.1666667!
        Me.Text44.Left = 4.208!
        Me.Text44.Name = "Text44"
        Me.Text44.OutputFormat = resources.GetString("Text44.OutputFormat")
        Me.Text44.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Text44.Tag = ""
        Me.Text44.Text = "BirthDate"
        Me.Text44.Top = 0.02!
        Me.Text44.Width = 1.0!
        '
        'Text45
        '
        Me.Text45.DataField = "ProviderName"
        Me.Text45.Height = 0.1666667!
        Me.Text45.Left = 5.583!
        Me.Text45.Name = "Text45"
        Me.Text45.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text45.Tag = ""
        Me.Text45.Text = "ProviderName"
        Me.Text45.Top = 0.02!
        Me.Text45.Width = 2.249667!
        '
        'Text46
        '
        Me.Text46.DataField = "StartDate"
        Me.Text46.Height = 0.1666667!
        Me.Text46.Left = 4.791667!
        Me.Text46.Name = "Text46"
        Me.Text46.OutputFormat = resources.GetString("Text46.OutputFormat")
        Me.Text46.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Text46.Tag = ""
        Me.Text46.Text = "StartDate"
        Me.Text46.Top = 0.6666667!
        Me.Text46.Width = 1.125!
        '
        'Label18
        '
        Me.Label18.Height = 0.6770833!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.3680556!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.Top = 1.208333!
        Me.Label18.Width = 7.458333!
        '
        'Label20
        '
        Me.Label20.Height = 0.34375!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.3333333!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.Top = 1.684722!
        Me.Label20.Width = 7.458333!
        '
        'Label42
        '
        Me.Label42.Height = 0.2083333!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.3680556!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "2.   Fees:"
        Me.Label42.Top = 1.208333!
        Me.Label42.Width = 0.5833333!
        '
        'Label27
        '
        Me.Label27.Height = 0.34375!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.375!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.Top = 4.791667!
        Me.Label27.Width = 7.458333!
        '
        'Label44
        '
        Me.Label44.Height = 0.3645833!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.604861!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label44.Tag = ""
        Me.Label44.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "must"
        Me.Label44.Top = 4.791667!
        Me.Label44.Width = 0.3541667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildName"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 1.126!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 11.25pt; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox1.Text = "ChildName"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 2.021!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label38})
        Me.PageFooter.Height = 0.625!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label38
        '
        Me.Label38.DataField = "AgencyFooter"
        Me.Label38.Height = 0.5520833!
        Me.Label38.Left = 0.04166667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label38.Tag = ""
        Me.Label38.Text = Nothing
        Me.Label38.Top = 0.04166667!
        Me.Label38.Width = 7.916667!
        '
        'AdmissionAgreementReport_BradelorUSD_Superstar
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAdmissionAgreement_Bradelor]"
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
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The page header stacks the bound agency name (Label0, top 0, 0.375 in tall) above three
    ''' fixed title lines at tops 0.375, 0.667 and 1.0 in, inside a 1.583 in header.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Label4's underscores are the blanks that TextBox1, Text44 and Text45 print over, because
    ''' they share its top of about 0.02 in. For example, TextBox1 spans 1.126 to 3.147 in, so the
    ''' child's name lands on the first blank and is not wrapped.
    ''' </summary>
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Text44 and Text46 take their date format from resources. Text45 stops near 7.83 in, matching
    ''' Label4's right edge (0.167 + 7.667), and it does not wrap.
    ''' </summary>
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label44 sits at the same top as Label27. Its leading line break drops the bold underlined
    ''' "must" onto Label27's second line, so moving either label breaks the overlay.
    ''' </summary>
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Detail1 is 8.291667 in tall. Adding the 1.583333 in header and the 0.625 in footer gives
    ''' 10.5 in, which is 11 in minus the two 0.25 in margins, so each record fills exactly one
    ''' page.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label38 has no text of its own and shows AgencyFooter, the field FetchData builds for each
    ''' record. Label0 also binds Agency and carries an uppercase expression, while FetchData
    ''' uppercases the same field.
    ''' </summary>
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' DataInitialize runs before the first FetchData, so the added field exists when FetchData
    ''' writes to it.
    ''' </summary>
    Private Sub AdmissionAgreementReport_BradelorUSD_Superstar_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' AgencyFooter is not returned by the query, so it is added here as a calculated field.
        ' Label38 binds to it, and FetchData assigns it; without this line that assignment fails.
        Fields.Add("AgencyFooter")
    End Sub

    ''' <summary>
    ''' This runs once per record, after DataInitialize has added the calculated field.
    ''' </summary>
    Private Sub AdmissionAgreementReport_BradelorUSD_Superstar_FetchData(ByVal sender As Object,
                              ByVal eArgs As FetchEventArgs) Handles MyBase.FetchData

        ' Agency is uppercased in place before the footer is built, so the footer text also shows
        ' the uppercased name.
        Fields("Agency").Value = Fields("Agency").Value.ToString.ToUpper
        ' This is rebuilt for every fetched record, so the page footer always names the current
        ' record's agency.
        Fields("AgencyFooter").Value = "The " & Fields("Agency").Value & " is operated on a non-discriminatory basis. Eligible children are served without regard to sex, sexual orientation, gender, ethnicity, race ancestry, origin, religion, color, or disability. The program refrains from religious instruction or worship."

    End Sub

End Class
