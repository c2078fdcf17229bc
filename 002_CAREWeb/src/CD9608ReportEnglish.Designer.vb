<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CD9608ReportEnglish
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9608ReportEnglish))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lbl21English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddressEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNameEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl1English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl2English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl4English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl5English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln1English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl6English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl7English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl8English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl9English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl10English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl11English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl12English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl13English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl14English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl15English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl16English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln2English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl17English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl18English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl19English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl20English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl23English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl24English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln4English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl22English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyNameBottomEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyNameTopEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl3English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNote = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln3English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ln5English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ln6English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chk1English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk2English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk3English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk4English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk5English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk6English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk7English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk8English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk9English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk11English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk10English = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.lbl21English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddressEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl9English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl10English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl11English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl12English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl13English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl14English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl15English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl16English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl17English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl18English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl19English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl20English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl23English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl24English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl22English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameBottomEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameTopEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk1English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk9English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk11English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk10English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl21English, Me.txtAgencyAddressEnglish, Me.txtChildNameEnglish, Me.lbl1English, Me.lbl2English, Me.lbl4English, Me.lbl5English, Me.ln1English, Me.lbl6English, Me.lbl7English, Me.lbl8English, Me.lbl9English, Me.lbl10English, Me.lbl11English, Me.lbl12English, Me.lbl13English, Me.lbl14English, Me.lbl15English, Me.lbl16English, Me.ln2English, Me.lbl17English, Me.lbl18English, Me.lbl19English, Me.lbl20English, Me.lbl23English, Me.lbl24English, Me.ln4English, Me.lbl22English, Me.txtAgencyNameBottomEnglish, Me.txtAgencyNameTopEnglish, Me.lbl3English, Me.lblNote, Me.ln3English, Me.ln5English, Me.ln6English, Me.chk1English, Me.chk2English, Me.chk3English, Me.chk4English, Me.chk5English, Me.chk6English, Me.chk7English, Me.chk8English, Me.chk9English, Me.chk11English, Me.chk10English})
        Me.Detail1.Height = 10.5!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'lbl21English
        '
        Me.lbl21English.Height = 0.2083333!
        Me.lbl21English.HyperLink = Nothing
        Me.lbl21English.Left = 0!
        Me.lbl21English.Name = "lbl21English"
        Me.lbl21English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl21English.Tag = ""
        Me.lbl21English.Text = "Parent/Guardian Signature:"
        Me.lbl21English.Top = 9.458333!
        Me.lbl21English.Width = 1.771!
        '
        'txtAgencyAddressEnglish
        '
        Me.txtAgencyAddressEnglish.DataField = "AgencyAddress"
        Me.txtAgencyAddressEnglish.Height = 0.1666667!
        Me.txtAgencyAddressEnglish.Left = 1.125!
        Me.txtAgencyAddressEnglish.Name = "txtAgencyAddressEnglish"
        Me.txtAgencyAddressEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyAddressEnglish.Tag = ""
        Me.txtAgencyAddressEnglish.Text = "=Nz([Address1],"""") & "" "" & Nz([Address2],"""") & "" "" & FixCityStateZip([City],[St" &
    "ate],[ZipCode])"
        Me.txtAgencyAddressEnglish.Top = 9.958333!
        Me.txtAgencyAddressEnglish.Width = 6.875!
        '
        'txtChildNameEnglish
        '
        Me.txtChildNameEnglish.DataField = "ChildName"
        Me.txtChildNameEnglish.Height = 0.1666667!
        Me.txtChildNameEnglish.Left = 0.9583333!
        Me.txtChildNameEnglish.Name = "txtChildNameEnglish"
        Me.txtChildNameEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildNameEnglish.Tag = ""
        Me.txtChildNameEnglish.Text = "=FixName([FirstName],[LastName])"
        Me.txtChildNameEnglish.Top = 9.208333!
        Me.txtChildNameEnglish.Width = 7.041667!
        '
        'lbl1English
        '
        Me.lbl1English.Height = 0.15625!
        Me.lbl1English.HyperLink = Nothing
        Me.lbl1English.Left = 0!
        Me.lbl1English.Name = "lbl1English"
        Me.lbl1English.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lbl1English.Tag = ""
        Me.lbl1English.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.lbl1English.Top = 0!
        Me.lbl1English.Width = 2.395833!
        '
        'lbl2English
        '
        Me.lbl2English.Height = 0.4166667!
        Me.lbl2English.HyperLink = Nothing
        Me.lbl2English.Left = 0!
        Me.lbl2English.Name = "lbl2English"
        Me.lbl2English.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lbl2English.Tag = ""
        Me.lbl2English.Text = "Notification and Certification for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "11- and 12-Year-Old Children" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl2English.Top = 0.25!
        Me.lbl2English.Width = 2.708333!
        '
        'lbl4English
        '
        Me.lbl4English.Height = 0.2083333!
        Me.lbl4English.HyperLink = Nothing
        Me.lbl4English.Left = 0!
        Me.lbl4English.Name = "lbl4English"
        Me.lbl4English.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.lbl4English.Tag = ""
        Me.lbl4English.Text = "Important Information for Families"
        Me.lbl4English.Top = 1.083333!
        Me.lbl4English.Width = 2.791667!
        '
        'lbl5English
        '
        Me.lbl5English.Height = 1.041667!
        Me.lbl5English.HyperLink = Nothing
        Me.lbl5English.Left = 0!
        Me.lbl5English.Name = "lbl5English"
        Me.lbl5English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl5English.Tag = ""
        Me.lbl5English.Text = resources.GetString("lbl5English.Text")
        Me.lbl5English.Top = 1.416667!
        Me.lbl5English.Width = 8.0!
        '
        'ln1English
        '
        Me.ln1English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1English.Height = 0!
        Me.ln1English.Left = 0!
        Me.ln1English.LineWeight = 0!
        Me.ln1English.Name = "ln1English"
        Me.ln1English.Tag = ""
        Me.ln1English.Top = 2.541667!
        Me.ln1English.Width = 4.0!
        Me.ln1English.X1 = 0!
        Me.ln1English.X2 = 4.0!
        Me.ln1English.Y1 = 2.541667!
        Me.ln1English.Y2 = 2.541667!
        '
        'lbl6English
        '
        Me.lbl6English.Height = 0.2083333!
        Me.lbl6English.HyperLink = Nothing
        Me.lbl6English.Left = 4.041667!
        Me.lbl6English.Name = "lbl6English"
        Me.lbl6English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl6English.Tag = ""
        Me.lbl6English.Text = "may continue using those services only for the "
        Me.lbl6English.Top = 2.375!
        Me.lbl6English.Width = 3.958333!
        '
        'lbl7English
        '
        Me.lbl7English.Height = 0.875!
        Me.lbl7English.HyperLink = Nothing
        Me.lbl7English.Left = 0!
        Me.lbl7English.Name = "lbl7English"
        Me.lbl7English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl7English.Tag = ""
        Me.lbl7English.Text = resources.GetString("lbl7English.Text")
        Me.lbl7English.Top = 2.583333!
        Me.lbl7English.Width = 8.0!
        '
        'lbl8English
        '
        Me.lbl8English.Height = 0.2083333!
        Me.lbl8English.HyperLink = Nothing
        Me.lbl8English.Left = 0.2083333!
        Me.lbl8English.Name = "lbl8English"
        Me.lbl8English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl8English.Tag = ""
        Me.lbl8English.Text = "The program does not provide services when needed during the year, such as during t" &
    "he summer or school breaks."
        Me.lbl8English.Top = 3.458333!
        Me.lbl8English.Width = 7.791667!
        '
        'lbl9English
        '
        Me.lbl9English.Height = 0.2083333!
        Me.lbl9English.HyperLink = Nothing
        Me.lbl9English.Left = 0.2083333!
        Me.lbl9English.Name = "lbl9English"
        Me.lbl9English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl9English.Tag = ""
        Me.lbl9English.Text = "The program does not provide services when needed during the day, such as in the ear" &
    "ly morning, evening, or weekend hours."
        Me.lbl9English.Top = 3.666667!
        Me.lbl9English.Width = 7.791667!
        '
        'lbl10English
        '
        Me.lbl10English.Height = 0.2083333!
        Me.lbl10English.HyperLink = Nothing
        Me.lbl10English.Left = 0.2083333!
        Me.lbl10English.Name = "lbl10English"
        Me.lbl10English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl10English.Tag = ""
        Me.lbl10English.Text = "The program is too geographically distant from my child's school of attendance."
        Me.lbl10English.Top = 3.875!
        Me.lbl10English.Width = 7.791667!
        '
        'lbl11English
        '
        Me.lbl11English.Height = 0.2083333!
        Me.lbl11English.HyperLink = Nothing
        Me.lbl11English.Left = 0.2083333!
        Me.lbl11English.Name = "lbl11English"
        Me.lbl11English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl11English.Tag = ""
        Me.lbl11English.Text = "The program is too geographically distant from my residence."
        Me.lbl11English.Top = 4.083333!
        Me.lbl11English.Width = 7.791667!
        '
        'lbl12English
        '
        Me.lbl12English.Height = 0.2083333!
        Me.lbl12English.HyperLink = Nothing
        Me.lbl12English.Left = 0.2083333!
        Me.lbl12English.Name = "lbl12English"
        Me.lbl12English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl12English.Tag = ""
        Me.lbl12English.Text = "Use of the program would create substantial transportation obstacles for our famil" &
    "y."
        Me.lbl12English.Top = 4.291667!
        Me.lbl12English.Width = 7.791667!
        '
        'lbl13English
        '
        Me.lbl13English.Height = 0.2083333!
        Me.lbl13English.HyperLink = Nothing
        Me.lbl13English.Left = 0.2083333!
        Me.lbl13English.Name = "lbl13English"
        Me.lbl13English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl13English.Tag = ""
        Me.lbl13English.Text = "A ""before or after school program"" is not located at my child's school."
        Me.lbl13English.Top = 4.5!
        Me.lbl13English.Width = 7.791667!
        '
        'lbl14English
        '
        Me.lbl14English.Height = 0.2083333!
        Me.lbl14English.HyperLink = Nothing
        Me.lbl14English.Left = 0.2083333!
        Me.lbl14English.Name = "lbl14English"
        Me.lbl14English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl14English.Tag = ""
        Me.lbl14English.Text = "The ""before or after school program"" is full and does not have an opening for my c" &
    "hild."
        Me.lbl14English.Top = 4.708333!
        Me.lbl14English.Width = 7.791667!
        '
        'lbl15English
        '
        Me.lbl15English.Height = 0.2083333!
        Me.lbl15English.HyperLink = Nothing
        Me.lbl15English.Left = 0.2083333!
        Me.lbl15English.Name = "lbl15English"
        Me.lbl15English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl15English.Tag = ""
        Me.lbl15English.Text = "There is not a ""before or after school program"" in my county."
        Me.lbl15English.Top = 4.916667!
        Me.lbl15English.Width = 7.791667!
        '
        'lbl16English
        '
        Me.lbl16English.Height = 0.3333333!
        Me.lbl16English.HyperLink = Nothing
        Me.lbl16English.Left = 0.2083333!
        Me.lbl16English.Name = "lbl16English"
        Me.lbl16English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl16English.Tag = ""
        Me.lbl16English.Text = "Any other reason that makes the use of a ""before or after school program"" inappropr" &
    "iate for my child or burdensome on my family. Please briefly describe the reason:"
        Me.lbl16English.Top = 5.125!
        Me.lbl16English.Width = 7.791667!
        '
        'ln2English
        '
        Me.ln2English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2English.Height = 0!
        Me.ln2English.Left = 0.2083333!
        Me.ln2English.LineWeight = 0!
        Me.ln2English.Name = "ln2English"
        Me.ln2English.Tag = ""
        Me.ln2English.Top = 5.666667!
        Me.ln2English.Width = 7.791667!
        Me.ln2English.X1 = 0.2083333!
        Me.ln2English.X2 = 8.0!
        Me.ln2English.Y1 = 5.666667!
        Me.ln2English.Y2 = 5.666667!
        '
        'lbl17English
        '
        Me.lbl17English.Height = 3.041667!
        Me.lbl17English.HyperLink = Nothing
        Me.lbl17English.Left = 0!
        Me.lbl17English.Name = "lbl17English"
        Me.lbl17English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl17English.Tag = ""
        Me.lbl17English.Text = resources.GetString("lbl17English.Text")
        Me.lbl17English.Top = 5.75!
        Me.lbl17English.Width = 8.0!
        '
        'lbl18English
        '
        Me.lbl18English.Height = 0.1666667!
        Me.lbl18English.HyperLink = Nothing
        Me.lbl18English.Left = 0.2013889!
        Me.lbl18English.Name = "lbl18English"
        Me.lbl18English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl18English.Tag = ""
        Me.lbl18English.Text = " all or"
        Me.lbl18English.Top = 8.239583!
        Me.lbl18English.Width = 0.3854167!
        '
        'lbl19English
        '
        Me.lbl19English.Height = 0.1666667!
        Me.lbl19English.HyperLink = Nothing
        Me.lbl19English.Left = 0.78125!
        Me.lbl19English.Name = "lbl19English"
        Me.lbl19English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl19English.Tag = ""
        Me.lbl19English.Text = " part of the day for the reason checked above. Please check one box on the left."
        Me.lbl19English.Top = 8.239583!
        Me.lbl19English.Width = 7.21875!
        '
        'lbl20English
        '
        Me.lbl20English.Height = 0.2083333!
        Me.lbl20English.HyperLink = Nothing
        Me.lbl20English.Left = 0!
        Me.lbl20English.Name = "lbl20English"
        Me.lbl20English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl20English.Tag = ""
        Me.lbl20English.Text = "Child's Name: "
        Me.lbl20English.Top = 9.208333!
        Me.lbl20English.Width = 0.9166667!
        '
        'lbl23English
        '
        Me.lbl23English.Height = 0.2083333!
        Me.lbl23English.HyperLink = Nothing
        Me.lbl23English.Left = 0!
        Me.lbl23English.Name = "lbl23English"
        Me.lbl23English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl23English.Tag = ""
        Me.lbl23English.Text = "Agency Name:"
        Me.lbl23English.Top = 9.708333!
        Me.lbl23English.Width = 0.9583333!
        '
        'lbl24English
        '
        Me.lbl24English.Height = 0.2083333!
        Me.lbl24English.HyperLink = Nothing
        Me.lbl24English.Left = 0!
        Me.lbl24English.Name = "lbl24English"
        Me.lbl24English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl24English.Tag = ""
        Me.lbl24English.Text = "Agency Address:"
        Me.lbl24English.Top = 9.958333!
        Me.lbl24English.Width = 1.09375!
        '
        'ln4English
        '
        Me.ln4English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4English.Height = 0!
        Me.ln4English.Left = 1.708333!
        Me.ln4English.LineWeight = 0!
        Me.ln4English.Name = "ln4English"
        Me.ln4English.Tag = ""
        Me.ln4English.Top = 9.625!
        Me.ln4English.Width = 6.291667!
        Me.ln4English.X1 = 1.708333!
        Me.ln4English.X2 = 8.0!
        Me.ln4English.Y1 = 9.625!
        Me.ln4English.Y2 = 9.625!
        '
        'lbl22English
        '
        Me.lbl22English.Height = 0.2083333!
        Me.lbl22English.HyperLink = Nothing
        Me.lbl22English.Left = 6.208333!
        Me.lbl22English.Name = "lbl22English"
        Me.lbl22English.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.lbl22English.Tag = ""
        Me.lbl22English.Text = "Date:"
        Me.lbl22English.Top = 9.458333!
        Me.lbl22English.Width = 0.4166667!
        '
        'txtAgencyNameBottomEnglish
        '
        Me.txtAgencyNameBottomEnglish.DataField = "AgencyName"
        Me.txtAgencyNameBottomEnglish.Height = 0.1666667!
        Me.txtAgencyNameBottomEnglish.Left = 1.0!
        Me.txtAgencyNameBottomEnglish.Name = "txtAgencyNameBottomEnglish"
        Me.txtAgencyNameBottomEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyNameBottomEnglish.Tag = ""
        Me.txtAgencyNameBottomEnglish.Text = "AgencyName"
        Me.txtAgencyNameBottomEnglish.Top = 9.708333!
        Me.txtAgencyNameBottomEnglish.Width = 7.0!
        '
        'txtAgencyNameTopEnglish
        '
        Me.txtAgencyNameTopEnglish.DataField = "AgencyName"
        Me.txtAgencyNameTopEnglish.Height = 0.1666667!
        Me.txtAgencyNameTopEnglish.Left = 0!
        Me.txtAgencyNameTopEnglish.Name = "txtAgencyNameTopEnglish"
        Me.txtAgencyNameTopEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyNameTopEnglish.Tag = ""
        Me.txtAgencyNameTopEnglish.Text = "AgencyName"
        Me.txtAgencyNameTopEnglish.Top = 2.375!
        Me.txtAgencyNameTopEnglish.Width = 4.0!
        '
        'lbl3English
        '
        Me.lbl3English.Height = 0.1666667!
        Me.lbl3English.HyperLink = Nothing
        Me.lbl3English.Left = 0!
        Me.lbl3English.Name = "lbl3English"
        Me.lbl3English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lbl3English.Tag = ""
        Me.lbl3English.Text = "Form CD 9608, Revised December 2007"
        Me.lbl3English.Top = 0.6666667!
        Me.lbl3English.Width = 2.708333!
        '
        'lblNote
        '
        Me.lblNote.Height = 0.7916667!
        Me.lblNote.HyperLink = Nothing
        Me.lblNote.Left = 3.0!
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Style = "background-color: Aqua; color: Black; font-size: 12pt; font-weight: normal; text-" &
    "align: left"
        Me.lblNote.Tag = ""
        Me.lblNote.Text = "The text for this report is stored in rptCD9608English and rptCD9608Spanish.  Pleas" &
    "e make all necessary formatting changes in these reports and copy them into rptC" &
    "D9608 for the final report."
        Me.lblNote.Top = 0.08333334!
        Me.lblNote.Visible = False
        Me.lblNote.Width = 4.75!
        '
        'ln3English
        '
        Me.ln3English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3English.Height = 0!
        Me.ln3English.Left = 0.9166667!
        Me.ln3English.LineWeight = 0!
        Me.ln3English.Name = "ln3English"
        Me.ln3English.Tag = ""
        Me.ln3English.Top = 9.375!
        Me.ln3English.Width = 7.083333!
        Me.ln3English.X1 = 0.9166667!
        Me.ln3English.X2 = 8.0!
        Me.ln3English.Y1 = 9.375!
        Me.ln3English.Y2 = 9.375!
        '
        'ln5English
        '
        Me.ln5English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5English.Height = 0!
        Me.ln5English.Left = 0.9583333!
        Me.ln5English.LineWeight = 0!
        Me.ln5English.Name = "ln5English"
        Me.ln5English.Tag = ""
        Me.ln5English.Top = 9.875!
        Me.ln5English.Width = 7.0!
        Me.ln5English.X1 = 0.9583333!
        Me.ln5English.X2 = 7.958333!
        Me.ln5English.Y1 = 9.875!
        Me.ln5English.Y2 = 9.875!
        '
        'ln6English
        '
        Me.ln6English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6English.Height = 0!
        Me.ln6English.Left = 1.083333!
        Me.ln6English.LineWeight = 0!
        Me.ln6English.Name = "ln6English"
        Me.ln6English.Tag = ""
        Me.ln6English.Top = 10.125!
        Me.ln6English.Width = 6.916667!
        Me.ln6English.X1 = 1.083333!
        Me.ln6English.X2 = 8.0!
        Me.ln6English.Y1 = 10.125!
        Me.ln6English.Y2 = 10.125!
        '
        'chk1English
        '
        Me.chk1English.Height = 0.1667!
        Me.chk1English.Left = 0.0417!
        Me.chk1English.Name = "chk1English"
        Me.chk1English.Style = ""
        Me.chk1English.Text = "CheckBox1"
        Me.chk1English.Top = 3.47!
        Me.chk1English.Width = 0.1806!
        '
        'chk2English
        '
        Me.chk2English.Height = 0.1667!
        Me.chk2English.Left = 0.042!
        Me.chk2English.Name = "chk2English"
        Me.chk2English.Style = ""
        Me.chk2English.Text = "CheckBox1"
        Me.chk2English.Top = 3.68!
        Me.chk2English.Width = 0.1806!
        '
        'chk3English
        '
        Me.chk3English.Height = 0.1667!
        Me.chk3English.Left = 0.042!
        Me.chk3English.Name = "chk3English"
        Me.chk3English.Style = ""
        Me.chk3English.Text = "CheckBox1"
        Me.chk3English.Top = 3.89!
        Me.chk3English.Width = 0.1806!
        '
        'chk4English
        '
        Me.chk4English.Height = 0.1667!
        Me.chk4English.Left = 0.042!
        Me.chk4English.Name = "chk4English"
        Me.chk4English.Style = ""
        Me.chk4English.Text = "CheckBox1"
        Me.chk4English.Top = 4.09!
        Me.chk4English.Width = 0.1806!
        '
        'chk5English
        '
        Me.chk5English.Height = 0.1667!
        Me.chk5English.Left = 0.04170001!
        Me.chk5English.Name = "chk5English"
        Me.chk5English.Style = ""
        Me.chk5English.Text = "CheckBox1"
        Me.chk5English.Top = 4.292!
        Me.chk5English.Width = 0.1806!
        '
        'chk6English
        '
        Me.chk6English.Height = 0.1667!
        Me.chk6English.Left = 0.042!
        Me.chk6English.Name = "chk6English"
        Me.chk6English.Style = ""
        Me.chk6English.Text = "CheckBox1"
        Me.chk6English.Top = 4.502!
        Me.chk6English.Width = 0.1806!
        '
        'chk7English
        '
        Me.chk7English.Height = 0.1667!
        Me.chk7English.Left = 0.042!
        Me.chk7English.Name = "chk7English"
        Me.chk7English.Style = ""
        Me.chk7English.Text = "CheckBox1"
        Me.chk7English.Top = 4.712!
        Me.chk7English.Width = 0.1806!
        '
        'chk8English
        '
        Me.chk8English.Height = 0.1667!
        Me.chk8English.Left = 0.042!
        Me.chk8English.Name = "chk8English"
        Me.chk8English.Style = ""
        Me.chk8English.Text = "CheckBox1"
        Me.chk8English.Top = 4.912001!
        Me.chk8English.Width = 0.1806!
        '
        'chk9English
        '
        Me.chk9English.Height = 0.1667!
        Me.chk9English.Left = 0.042!
        Me.chk9English.Name = "chk9English"
        Me.chk9English.Style = ""
        Me.chk9English.Text = "CheckBox1"
        Me.chk9English.Top = 5.15!
        Me.chk9English.Width = 0.1806!
        '
        'chk11English
        '
        Me.chk11English.Height = 0.1667!
        Me.chk11English.Left = 0.601!
        Me.chk11English.Name = "chk11English"
        Me.chk11English.Style = ""
        Me.chk11English.Text = "CheckBox1"
        Me.chk11English.Top = 8.240001!
        Me.chk11English.Width = 0.1806!
        '
        'chk10English
        '
        Me.chk10English.Height = 0.1667!
        Me.chk10English.Left = 0.042!
        Me.chk10English.Name = "chk10English"
        Me.chk10English.Style = ""
        Me.chk10English.Text = "CheckBox1"
        Me.chk10English.Top = 8.240001!
        Me.chk10English.Width = 0.1806!
        '
        'CD9608ReportEnglish
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9608]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lbl21English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddressEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl9English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl10English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl11English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl12English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl13English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl14English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl15English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl16English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl17English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl18English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl19English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl20English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl23English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl24English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl22English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameBottomEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk1English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk9English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk11English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk10English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents lbl1English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl2English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl4English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl5English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln1English As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lbl6English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl7English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl8English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl9English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl10English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl11English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl12English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl13English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl14English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl15English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl16English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln2English As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lbl17English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl18English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl19English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildNameEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lbl20English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl21English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl23English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl24English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln4English As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lbl22English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyNameBottomEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyNameTopEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddressEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lbl3English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblNote As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln3English As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents ln5English As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents ln6English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents chk1English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk2English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk3English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk4English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk5English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk6English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk7English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk8English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk9English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk11English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk10English As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
