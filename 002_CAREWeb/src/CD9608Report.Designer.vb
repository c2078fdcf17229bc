<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CD9608Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9608Report))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lbl5Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl7ASpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddressSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNameSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl1Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl2Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl4Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln1Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl6Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl7Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl8Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl9Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl10Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl11Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl12Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl13Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl14Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl15Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl16Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln2Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl17Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl18Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl19Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl20Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl21Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl23Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl24Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln4Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl22Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyNameBottomSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyNameTopSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl3Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNote = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln5Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ln6Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ln3Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chk1Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk2Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk3Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk4Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk5Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk6Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk7Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk8Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk9Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk10Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk11Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.lbl16English = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.txtSpanishIndicator = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lbl5Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7ASpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddressSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl9Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl10Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl11Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl12Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl13Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl14Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl15Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl16Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl17Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl18Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl19Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl20Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl21Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl23Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl24Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl22Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameBottomSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameTopSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk1Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk9Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk10Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk11Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl16English, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtSpanishIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl5Spanish, Me.lbl7ASpanish, Me.txtAgencyAddressSpanish, Me.txtChildNameSpanish, Me.lbl1Spanish, Me.lbl2Spanish, Me.lbl4Spanish, Me.ln1Spanish, Me.lbl6Spanish, Me.lbl7Spanish, Me.lbl8Spanish, Me.lbl9Spanish, Me.lbl10Spanish, Me.lbl11Spanish, Me.lbl12Spanish, Me.lbl13Spanish, Me.lbl14Spanish, Me.lbl15Spanish, Me.lbl16Spanish, Me.ln2Spanish, Me.lbl17Spanish, Me.lbl18Spanish, Me.lbl19Spanish, Me.lbl20Spanish, Me.lbl21Spanish, Me.lbl23Spanish, Me.lbl24Spanish, Me.ln4Spanish, Me.lbl22Spanish, Me.txtAgencyNameBottomSpanish, Me.txtAgencyNameTopSpanish, Me.lbl3Spanish, Me.lblNote, Me.ln5Spanish, Me.ln6Spanish, Me.ln3Spanish, Me.chk1Spanish, Me.chk2Spanish, Me.chk3Spanish, Me.chk4Spanish, Me.chk5Spanish, Me.chk6Spanish, Me.chk7Spanish, Me.chk8Spanish, Me.chk9Spanish, Me.chk10Spanish, Me.chk11Spanish, Me.lbl16English, Me.lbl21English, Me.txtAgencyAddressEnglish, Me.txtChildNameEnglish, Me.lbl1English, Me.lbl2English, Me.lbl4English, Me.lbl5English, Me.ln1English, Me.lbl6English, Me.lbl7English, Me.lbl8English, Me.lbl9English, Me.lbl10English, Me.lbl11English, Me.lbl12English, Me.lbl13English, Me.lbl14English, Me.lbl15English, Me.ln2English, Me.lbl17English, Me.lbl18English, Me.lbl19English, Me.lbl20English, Me.lbl23English, Me.lbl24English, Me.ln4English, Me.lbl22English, Me.txtAgencyNameBottomEnglish, Me.txtAgencyNameTopEnglish, Me.lbl3English, Me.Label1, Me.ln3English, Me.ln5English, Me.ln6English, Me.chk1English, Me.chk2English, Me.chk3English, Me.chk4English, Me.chk5English, Me.chk6English, Me.chk7English, Me.chk8English, Me.chk9English, Me.chk11English, Me.chk10English, Me.txtSpanishIndicator})
        Me.Detail.Height = 10.33333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'lbl5Spanish
        '
        Me.lbl5Spanish.Height = 0.875!
        Me.lbl5Spanish.HyperLink = Nothing
        Me.lbl5Spanish.Left = 0!
        Me.lbl5Spanish.Name = "lbl5Spanish"
        Me.lbl5Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl5Spanish.Tag = ""
        Me.lbl5Spanish.Text = resources.GetString("lbl5Spanish.Text")
        Me.lbl5Spanish.Top = 1.208333!
        Me.lbl5Spanish.Width = 8.0!
        '
        'lbl7ASpanish
        '
        Me.lbl7ASpanish.Height = 1.251001!
        Me.lbl7ASpanish.HyperLink = Nothing
        Me.lbl7ASpanish.Left = 0!
        Me.lbl7ASpanish.Name = "lbl7ASpanish"
        Me.lbl7ASpanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl7ASpanish.Tag = ""
        Me.lbl7ASpanish.Text = resources.GetString("lbl7ASpanish.Text")
        Me.lbl7ASpanish.Top = 7.75!
        Me.lbl7ASpanish.Width = 8.0!
        '
        'txtAgencyAddressSpanish
        '
        Me.txtAgencyAddressSpanish.DataField = "AgencyAddress"
        Me.txtAgencyAddressSpanish.Height = 0.1666667!
        Me.txtAgencyAddressSpanish.Left = 1.458333!
        Me.txtAgencyAddressSpanish.Name = "txtAgencyAddressSpanish"
        Me.txtAgencyAddressSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyAddressSpanish.Tag = ""
        Me.txtAgencyAddressSpanish.Text = "=Nz([Address1],"""") & "" "" & Nz([Address2],"""") & "" "" & FixCityStateZip([City],[State],[ZipC" &
    "ode])"
        Me.txtAgencyAddressSpanish.Top = 10.125!
        Me.txtAgencyAddressSpanish.Width = 6.541667!
        '
        'txtChildNameSpanish
        '
        Me.txtChildNameSpanish.DataField = "ChildName"
        Me.txtChildNameSpanish.Height = 0.1666667!
        Me.txtChildNameSpanish.Left = 1.083333!
        Me.txtChildNameSpanish.Name = "txtChildNameSpanish"
        Me.txtChildNameSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildNameSpanish.Tag = ""
        Me.txtChildNameSpanish.Text = "=FixName([FirstName],[LastName])"
        Me.txtChildNameSpanish.Top = 9.375!
        Me.txtChildNameSpanish.Width = 6.916667!
        '
        'lbl1Spanish
        '
        Me.lbl1Spanish.Height = 0.1666667!
        Me.lbl1Spanish.HyperLink = Nothing
        Me.lbl1Spanish.Left = 0!
        Me.lbl1Spanish.Name = "lbl1Spanish"
        Me.lbl1Spanish.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lbl1Spanish.Tag = ""
        Me.lbl1Spanish.Text = "DEPARTAMENTO DE EDUCACIÓN DE CALIFORNIA"
        Me.lbl1Spanish.Top = 0!
        Me.lbl1Spanish.Width = 4.083333!
        '
        'lbl2Spanish
        '
        Me.lbl2Spanish.Height = 0.3333333!
        Me.lbl2Spanish.HyperLink = Nothing
        Me.lbl2Spanish.Left = 0!
        Me.lbl2Spanish.Name = "lbl2Spanish"
        Me.lbl2Spanish.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lbl2Spanish.Tag = ""
        Me.lbl2Spanish.Text = "Notificación y certificación para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "niños de 11 y 12 años de edad"
        Me.lbl2Spanish.Top = 0.25!
        Me.lbl2Spanish.Width = 2.708333!
        '
        'lbl4Spanish
        '
        Me.lbl4Spanish.Height = 0.2083333!
        Me.lbl4Spanish.HyperLink = Nothing
        Me.lbl4Spanish.Left = 0!
        Me.lbl4Spanish.Name = "lbl4Spanish"
        Me.lbl4Spanish.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.lbl4Spanish.Tag = ""
        Me.lbl4Spanish.Text = "Información importante para las familias"
        Me.lbl4Spanish.Top = 0.9166667!
        Me.lbl4Spanish.Width = 4.666667!
        '
        'ln1Spanish
        '
        Me.ln1Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Height = 0!
        Me.ln1Spanish.Left = 0!
        Me.ln1Spanish.LineWeight = 0!
        Me.ln1Spanish.Name = "ln1Spanish"
        Me.ln1Spanish.Tag = ""
        Me.ln1Spanish.Top = 2.25!
        Me.ln1Spanish.Width = 4.0!
        Me.ln1Spanish.X1 = 0!
        Me.ln1Spanish.X2 = 4.0!
        Me.ln1Spanish.Y1 = 2.25!
        Me.ln1Spanish.Y2 = 2.25!
        '
        'lbl6Spanish
        '
        Me.lbl6Spanish.Height = 0.2083333!
        Me.lbl6Spanish.HyperLink = Nothing
        Me.lbl6Spanish.Left = 4.041667!
        Me.lbl6Spanish.Name = "lbl6Spanish"
        Me.lbl6Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl6Spanish.Tag = ""
        Me.lbl6Spanish.Text = "pueden continuar haciendo uso de dichos servicios"
        Me.lbl6Spanish.Top = 2.083333!
        Me.lbl6Spanish.Width = 3.958333!
        '
        'lbl7Spanish
        '
        Me.lbl7Spanish.Height = 1.041667!
        Me.lbl7Spanish.HyperLink = Nothing
        Me.lbl7Spanish.Left = 0!
        Me.lbl7Spanish.Name = "lbl7Spanish"
        Me.lbl7Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl7Spanish.Tag = ""
        Me.lbl7Spanish.Text = resources.GetString("lbl7Spanish.Text")
        Me.lbl7Spanish.Top = 2.291667!
        Me.lbl7Spanish.Width = 8.0!
        '
        'lbl8Spanish
        '
        Me.lbl8Spanish.Height = 0.3333333!
        Me.lbl8Spanish.HyperLink = Nothing
        Me.lbl8Spanish.Left = 0.2083333!
        Me.lbl8Spanish.Name = "lbl8Spanish"
        Me.lbl8Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl8Spanish.Tag = ""
        Me.lbl8Spanish.Text = "El programa no proporciona los servicios durante el periodo del año en que son requ" &
    "eridos, como por ejemplo en el verano o durante los periodos de receso."
        Me.lbl8Spanish.Top = 3.333333!
        Me.lbl8Spanish.Width = 7.791667!
        '
        'lbl9Spanish
        '
        Me.lbl9Spanish.Height = 0.3333333!
        Me.lbl9Spanish.HyperLink = Nothing
        Me.lbl9Spanish.Left = 0.2083333!
        Me.lbl9Spanish.Name = "lbl9Spanish"
        Me.lbl9Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl9Spanish.Tag = ""
        Me.lbl9Spanish.Text = "El programa no proporciona servicios cuando son requeridos durante el día, como po" &
    "r ejemplo en la mañana temprano, en las noches o los fines de semana."
        Me.lbl9Spanish.Top = 3.666667!
        Me.lbl9Spanish.Width = 7.791667!
        '
        'lbl10Spanish
        '
        Me.lbl10Spanish.Height = 0.2083333!
        Me.lbl10Spanish.HyperLink = Nothing
        Me.lbl10Spanish.Left = 0.2083333!
        Me.lbl10Spanish.Name = "lbl10Spanish"
        Me.lbl10Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl10Spanish.Tag = ""
        Me.lbl10Spanish.Text = "El programa se encuentra muy alejado geograficamente de la escuela donde está insc" &
    "rito el niño."
        Me.lbl10Spanish.Top = 4.0!
        Me.lbl10Spanish.Width = 7.791667!
        '
        'lbl11Spanish
        '
        Me.lbl11Spanish.Height = 0.2083333!
        Me.lbl11Spanish.HyperLink = Nothing
        Me.lbl11Spanish.Left = 0.2083333!
        Me.lbl11Spanish.Name = "lbl11Spanish"
        Me.lbl11Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl11Spanish.Tag = ""
        Me.lbl11Spanish.Text = "El programa se encuentra muy alejado geograficamente de la residencia del padre de" &
    " familia."
        Me.lbl11Spanish.Top = 4.208333!
        Me.lbl11Spanish.Width = 7.791667!
        '
        'lbl12Spanish
        '
        Me.lbl12Spanish.Height = 0.2083333!
        Me.lbl12Spanish.HyperLink = Nothing
        Me.lbl12Spanish.Left = 0.2083333!
        Me.lbl12Spanish.Name = "lbl12Spanish"
        Me.lbl12Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl12Spanish.Tag = ""
        Me.lbl12Spanish.Text = "El uso del programa crearía enormes obstáculos en cuanto al transporte de nuestra " &
    "familia."
        Me.lbl12Spanish.Top = 4.416667!
        Me.lbl12Spanish.Width = 7.791667!
        '
        'lbl13Spanish
        '
        Me.lbl13Spanish.Height = 0.2083333!
        Me.lbl13Spanish.HyperLink = Nothing
        Me.lbl13Spanish.Left = 0.2083333!
        Me.lbl13Spanish.Name = "lbl13Spanish"
        Me.lbl13Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl13Spanish.Tag = ""
        Me.lbl13Spanish.Text = "No existe un programa con horario previo o posterior al escolar en la escuela de m" &
    "i niño."
        Me.lbl13Spanish.Top = 4.625!
        Me.lbl13Spanish.Width = 7.791667!
        '
        'lbl14Spanish
        '
        Me.lbl14Spanish.Height = 0.2083333!
        Me.lbl14Spanish.HyperLink = Nothing
        Me.lbl14Spanish.Left = 0.2083333!
        Me.lbl14Spanish.Name = "lbl14Spanish"
        Me.lbl14Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl14Spanish.Tag = ""
        Me.lbl14Spanish.Text = "El programa con horario previo o posterior al escolar ya no tiene cupo para mi niñ" &
    "o."
        Me.lbl14Spanish.Top = 4.833333!
        Me.lbl14Spanish.Width = 7.791667!
        '
        'lbl15Spanish
        '
        Me.lbl15Spanish.Height = 0.2083333!
        Me.lbl15Spanish.HyperLink = Nothing
        Me.lbl15Spanish.Left = 0.2083333!
        Me.lbl15Spanish.Name = "lbl15Spanish"
        Me.lbl15Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl15Spanish.Tag = ""
        Me.lbl15Spanish.Text = "No hay un programa con horario previo o posterior al escolar en mi condado."
        Me.lbl15Spanish.Top = 5.041667!
        Me.lbl15Spanish.Width = 7.791667!
        '
        'lbl16Spanish
        '
        Me.lbl16Spanish.Height = 0.3333333!
        Me.lbl16Spanish.HyperLink = Nothing
        Me.lbl16Spanish.Left = 0.2083333!
        Me.lbl16Spanish.Name = "lbl16Spanish"
        Me.lbl16Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl16Spanish.Tag = ""
        Me.lbl16Spanish.Text = "Cualquier otro motivo que provoque que el uso del programa con horario previo o po" &
    "sterior al escolar sea inapropiado para el niño o agobiante para la familia. Fav" &
    "or de describir brevemente el motivo:"
        Me.lbl16Spanish.Top = 5.25!
        Me.lbl16Spanish.Width = 7.791667!
        '
        'ln2Spanish
        '
        Me.ln2Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Height = 0!
        Me.ln2Spanish.Left = 0.2083333!
        Me.ln2Spanish.LineWeight = 0!
        Me.ln2Spanish.Name = "ln2Spanish"
        Me.ln2Spanish.Tag = ""
        Me.ln2Spanish.Top = 5.791667!
        Me.ln2Spanish.Width = 7.791667!
        Me.ln2Spanish.X1 = 0.2083333!
        Me.ln2Spanish.X2 = 8.0!
        Me.ln2Spanish.Y1 = 5.791667!
        Me.ln2Spanish.Y2 = 5.791667!
        '
        'lbl17Spanish
        '
        Me.lbl17Spanish.Height = 1.708333!
        Me.lbl17Spanish.HyperLink = Nothing
        Me.lbl17Spanish.Left = 0!
        Me.lbl17Spanish.Name = "lbl17Spanish"
        Me.lbl17Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl17Spanish.Tag = ""
        Me.lbl17Spanish.Text = resources.GetString("lbl17Spanish.Text")
        Me.lbl17Spanish.Top = 5.958333!
        Me.lbl17Spanish.Width = 8.0!
        '
        'lbl18Spanish
        '
        Me.lbl18Spanish.Height = 0.1666667!
        Me.lbl18Spanish.HyperLink = Nothing
        Me.lbl18Spanish.Left = 1.618!
        Me.lbl18Spanish.Name = "lbl18Spanish"
        Me.lbl18Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl18Spanish.Tag = ""
        Me.lbl18Spanish.Text = "o parte del día"
        Me.lbl18Spanish.Top = 8.752!
        Me.lbl18Spanish.Width = 0.8854167!
        '
        'lbl19Spanish
        '
        Me.lbl19Spanish.Height = 0.1666667!
        Me.lbl19Spanish.HyperLink = Nothing
        Me.lbl19Spanish.Left = 2.698!
        Me.lbl19Spanish.Name = "lbl19Spanish"
        Me.lbl19Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl19Spanish.Tag = ""
        Me.lbl19Spanish.Text = "por los motivos indicados anteriormente. Favor de marcar una de las casillas de la" &
    " izquierda."
        Me.lbl19Spanish.Top = 8.752!
        Me.lbl19Spanish.Width = 5.302083!
        '
        'lbl20Spanish
        '
        Me.lbl20Spanish.Height = 0.2083333!
        Me.lbl20Spanish.HyperLink = Nothing
        Me.lbl20Spanish.Left = 0!
        Me.lbl20Spanish.Name = "lbl20Spanish"
        Me.lbl20Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl20Spanish.Tag = ""
        Me.lbl20Spanish.Text = "Nombre del niño:"
        Me.lbl20Spanish.Top = 9.375!
        Me.lbl20Spanish.Width = 1.041667!
        '
        'lbl21Spanish
        '
        Me.lbl21Spanish.Height = 0.2083333!
        Me.lbl21Spanish.HyperLink = Nothing
        Me.lbl21Spanish.Left = 0!
        Me.lbl21Spanish.Name = "lbl21Spanish"
        Me.lbl21Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl21Spanish.Tag = ""
        Me.lbl21Spanish.Text = "Firma del padre o tutor legal:"
        Me.lbl21Spanish.Top = 9.625!
        Me.lbl21Spanish.Width = 1.708333!
        '
        'lbl23Spanish
        '
        Me.lbl23Spanish.Height = 0.2083333!
        Me.lbl23Spanish.HyperLink = Nothing
        Me.lbl23Spanish.Left = 0!
        Me.lbl23Spanish.Name = "lbl23Spanish"
        Me.lbl23Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl23Spanish.Tag = ""
        Me.lbl23Spanish.Text = "Nombre de la agencia:"
        Me.lbl23Spanish.Top = 9.875!
        Me.lbl23Spanish.Width = 1.333333!
        '
        'lbl24Spanish
        '
        Me.lbl24Spanish.Height = 0.2083333!
        Me.lbl24Spanish.HyperLink = Nothing
        Me.lbl24Spanish.Left = 0!
        Me.lbl24Spanish.Name = "lbl24Spanish"
        Me.lbl24Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl24Spanish.Tag = ""
        Me.lbl24Spanish.Text = "Domicilio de la agencia:"
        Me.lbl24Spanish.Top = 10.125!
        Me.lbl24Spanish.Width = 1.416667!
        '
        'ln4Spanish
        '
        Me.ln4Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Height = 0!
        Me.ln4Spanish.Left = 1.708333!
        Me.ln4Spanish.LineWeight = 0!
        Me.ln4Spanish.Name = "ln4Spanish"
        Me.ln4Spanish.Tag = ""
        Me.ln4Spanish.Top = 9.791667!
        Me.ln4Spanish.Width = 6.291667!
        Me.ln4Spanish.X1 = 1.708333!
        Me.ln4Spanish.X2 = 8.0!
        Me.ln4Spanish.Y1 = 9.791667!
        Me.ln4Spanish.Y2 = 9.791667!
        '
        'lbl22Spanish
        '
        Me.lbl22Spanish.Height = 0.2083333!
        Me.lbl22Spanish.HyperLink = Nothing
        Me.lbl22Spanish.Left = 6.208333!
        Me.lbl22Spanish.Name = "lbl22Spanish"
        Me.lbl22Spanish.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-a" &
    "lign: left"
        Me.lbl22Spanish.Tag = ""
        Me.lbl22Spanish.Text = "Fecha:"
        Me.lbl22Spanish.Top = 9.625!
        Me.lbl22Spanish.Width = 0.4166667!
        '
        'txtAgencyNameBottomSpanish
        '
        Me.txtAgencyNameBottomSpanish.DataField = "AgencyName"
        Me.txtAgencyNameBottomSpanish.Height = 0.1666667!
        Me.txtAgencyNameBottomSpanish.Left = 1.375!
        Me.txtAgencyNameBottomSpanish.Name = "txtAgencyNameBottomSpanish"
        Me.txtAgencyNameBottomSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyNameBottomSpanish.Tag = ""
        Me.txtAgencyNameBottomSpanish.Text = "AgencyName"
        Me.txtAgencyNameBottomSpanish.Top = 9.875!
        Me.txtAgencyNameBottomSpanish.Width = 6.625!
        '
        'txtAgencyNameTopSpanish
        '
        Me.txtAgencyNameTopSpanish.DataField = "AgencyName"
        Me.txtAgencyNameTopSpanish.Height = 0.1666667!
        Me.txtAgencyNameTopSpanish.Left = 0!
        Me.txtAgencyNameTopSpanish.Name = "txtAgencyNameTopSpanish"
        Me.txtAgencyNameTopSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyNameTopSpanish.Tag = ""
        Me.txtAgencyNameTopSpanish.Text = "AgencyName"
        Me.txtAgencyNameTopSpanish.Top = 2.083333!
        Me.txtAgencyNameTopSpanish.Width = 4.0!
        '
        'lbl3Spanish
        '
        Me.lbl3Spanish.Height = 0.1770833!
        Me.lbl3Spanish.HyperLink = Nothing
        Me.lbl3Spanish.Left = 0!
        Me.lbl3Spanish.Name = "lbl3Spanish"
        Me.lbl3Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl3Spanish.Tag = ""
        Me.lbl3Spanish.Text = "Formulario CD 9608, editado en Diciembre del 2007"
        Me.lbl3Spanish.Top = 0.5833333!
        Me.lbl3Spanish.Width = 2.958333!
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
        'ln5Spanish
        '
        Me.ln5Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Height = 0!
        Me.ln5Spanish.Left = 1.333333!
        Me.ln5Spanish.LineWeight = 0!
        Me.ln5Spanish.Name = "ln5Spanish"
        Me.ln5Spanish.Tag = ""
        Me.ln5Spanish.Top = 10.04167!
        Me.ln5Spanish.Width = 6.625!
        Me.ln5Spanish.X1 = 1.333333!
        Me.ln5Spanish.X2 = 7.958333!
        Me.ln5Spanish.Y1 = 10.04167!
        Me.ln5Spanish.Y2 = 10.04167!
        '
        'ln6Spanish
        '
        Me.ln6Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Height = 0!
        Me.ln6Spanish.Left = 1.416667!
        Me.ln6Spanish.LineWeight = 0!
        Me.ln6Spanish.Name = "ln6Spanish"
        Me.ln6Spanish.Tag = ""
        Me.ln6Spanish.Top = 10.29167!
        Me.ln6Spanish.Width = 6.583333!
        Me.ln6Spanish.X1 = 1.416667!
        Me.ln6Spanish.X2 = 8.0!
        Me.ln6Spanish.Y1 = 10.29167!
        Me.ln6Spanish.Y2 = 10.29167!
        '
        'ln3Spanish
        '
        Me.ln3Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Height = 0!
        Me.ln3Spanish.Left = 1.041667!
        Me.ln3Spanish.LineWeight = 0!
        Me.ln3Spanish.Name = "ln3Spanish"
        Me.ln3Spanish.Tag = ""
        Me.ln3Spanish.Top = 9.541667!
        Me.ln3Spanish.Width = 6.958333!
        Me.ln3Spanish.X1 = 1.041667!
        Me.ln3Spanish.X2 = 8.0!
        Me.ln3Spanish.Y1 = 9.541667!
        Me.ln3Spanish.Y2 = 9.541667!
        '
        'chk1Spanish
        '
        Me.chk1Spanish.Height = 0.1667!
        Me.chk1Spanish.Left = 0.02!
        Me.chk1Spanish.Name = "chk1Spanish"
        Me.chk1Spanish.Style = ""
        Me.chk1Spanish.Text = "CheckBox1"
        Me.chk1Spanish.Top = 3.33!
        Me.chk1Spanish.Width = 0.1806!
        '
        'chk2Spanish
        '
        Me.chk2Spanish.Height = 0.1667!
        Me.chk2Spanish.Left = 0.02!
        Me.chk2Spanish.Name = "chk2Spanish"
        Me.chk2Spanish.Style = ""
        Me.chk2Spanish.Text = "CheckBox1"
        Me.chk2Spanish.Top = 3.67!
        Me.chk2Spanish.Width = 0.1806!
        '
        'chk3Spanish
        '
        Me.chk3Spanish.Height = 0.1667!
        Me.chk3Spanish.Left = 0.02!
        Me.chk3Spanish.Name = "chk3Spanish"
        Me.chk3Spanish.Style = ""
        Me.chk3Spanish.Text = "CheckBox1"
        Me.chk3Spanish.Top = 4.0!
        Me.chk3Spanish.Width = 0.1806!
        '
        'chk4Spanish
        '
        Me.chk4Spanish.Height = 0.1667!
        Me.chk4Spanish.Left = 0.02!
        Me.chk4Spanish.Name = "chk4Spanish"
        Me.chk4Spanish.Style = ""
        Me.chk4Spanish.Text = "CheckBox1"
        Me.chk4Spanish.Top = 4.21!
        Me.chk4Spanish.Width = 0.1806!
        '
        'chk5Spanish
        '
        Me.chk5Spanish.Height = 0.1667!
        Me.chk5Spanish.Left = 0.02!
        Me.chk5Spanish.Name = "chk5Spanish"
        Me.chk5Spanish.Style = ""
        Me.chk5Spanish.Text = "CheckBox1"
        Me.chk5Spanish.Top = 4.42!
        Me.chk5Spanish.Width = 0.1806!
        '
        'chk6Spanish
        '
        Me.chk6Spanish.Height = 0.1667!
        Me.chk6Spanish.Left = 0.02!
        Me.chk6Spanish.Name = "chk6Spanish"
        Me.chk6Spanish.Style = ""
        Me.chk6Spanish.Text = "CheckBox1"
        Me.chk6Spanish.Top = 4.63!
        Me.chk6Spanish.Width = 0.1806!
        '
        'chk7Spanish
        '
        Me.chk7Spanish.Height = 0.1667!
        Me.chk7Spanish.Left = 0.02!
        Me.chk7Spanish.Name = "chk7Spanish"
        Me.chk7Spanish.Style = ""
        Me.chk7Spanish.Text = "CheckBox1"
        Me.chk7Spanish.Top = 4.83!
        Me.chk7Spanish.Width = 0.1806!
        '
        'chk8Spanish
        '
        Me.chk8Spanish.Height = 0.1667!
        Me.chk8Spanish.Left = 0.02!
        Me.chk8Spanish.Name = "chk8Spanish"
        Me.chk8Spanish.Style = ""
        Me.chk8Spanish.Text = "CheckBox1"
        Me.chk8Spanish.Top = 5.04!
        Me.chk8Spanish.Width = 0.1806!
        '
        'chk9Spanish
        '
        Me.chk9Spanish.Height = 0.1667!
        Me.chk9Spanish.Left = 0.02!
        Me.chk9Spanish.Name = "chk9Spanish"
        Me.chk9Spanish.Style = ""
        Me.chk9Spanish.Text = "CheckBox1"
        Me.chk9Spanish.Top = 5.25!
        Me.chk9Spanish.Width = 0.1806!
        '
        'chk10Spanish
        '
        Me.chk10Spanish.Height = 0.1667!
        Me.chk10Spanish.Left = 1.458!
        Me.chk10Spanish.Name = "chk10Spanish"
        Me.chk10Spanish.Style = ""
        Me.chk10Spanish.Text = "CheckBox1"
        Me.chk10Spanish.Top = 8.752!
        Me.chk10Spanish.Width = 0.1806!
        '
        'chk11Spanish
        '
        Me.chk11Spanish.Height = 0.1667!
        Me.chk11Spanish.Left = 2.503!
        Me.chk11Spanish.Name = "chk11Spanish"
        Me.chk11Spanish.Style = ""
        Me.chk11Spanish.Text = "CheckBox1"
        Me.chk11Spanish.Top = 8.752!
        Me.chk11Spanish.Width = 0.1806!
        '
        'lbl16English
        '
        Me.lbl16English.Height = 0.3333333!
        Me.lbl16English.HyperLink = Nothing
        Me.lbl16English.Left = 0.2083333!
        Me.lbl16English.Name = "lbl16English"
        Me.lbl16English.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lbl16English.Tag = ""
        Me.lbl16English.Text = "Any other reason that makes the use of a ""before or after school program"" inapprop" &
    "riate for my child or burdensome on my family. Please briefly describe the reas" &
    "on:"
        Me.lbl16English.Top = 5.125!
        Me.lbl16English.Width = 7.791667!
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
        Me.txtAgencyAddressEnglish.Text = "=Nz([Address1],"""") & "" "" & Nz([Address2],"""") & "" "" & FixCityStateZip([City],[State],[ZipC" &
    "ode])"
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
        Me.lbl4English.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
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
        'Label1
        '
        Me.Label1.Height = 0.7916667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Aqua; color: Black; font-size: 12pt; font-weight: normal; text-" &
    "align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "The text for this report is stored in rptCD9608English and rptCD9608Spanish.  Pleas" &
    "e make all necessary formatting changes in these reports and copy them into rptC" &
    "D9608 for the final report."
        Me.Label1.Top = 0.08333334!
        Me.Label1.Visible = False
        Me.Label1.Width = 4.75!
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
        Me.chk5English.Top = 4.291999!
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
        Me.chk8English.Top = 4.912002!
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
        Me.chk11English.Top = 8.24!
        Me.chk11English.Width = 0.1806!
        '
        'chk10English
        '
        Me.chk10English.Height = 0.1667!
        Me.chk10English.Left = 0.042!
        Me.chk10English.Name = "chk10English"
        Me.chk10English.Style = ""
        Me.chk10English.Text = "CheckBox1"
        Me.chk10English.Top = 8.24!
        Me.chk10English.Width = 0.1806!
        '
        'txtSpanishIndicator
        '
        Me.txtSpanishIndicator.DataField = "Spanish"
        Me.txtSpanishIndicator.Height = 0.125!
        Me.txtSpanishIndicator.Left = 5.0625!
        Me.txtSpanishIndicator.Name = "txtSpanishIndicator"
        Me.txtSpanishIndicator.Text = "Spanish"
        Me.txtSpanishIndicator.Top = 0.9583333!
        Me.txtSpanishIndicator.Width = 0.4583333!
        '
        'CD9608Report
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9608]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lbl5Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7ASpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddressSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl9Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl10Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl11Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl12Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl13Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl14Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl15Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl16Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl17Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl18Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl19Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl20Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl21Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl23Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl24Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl22Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameBottomSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameTopSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk1Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk9Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk10Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk11Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl16English, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtSpanishIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lbl5Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl7ASpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddressSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildNameSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl1Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl2Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl4Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln1Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl6Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl7Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl8Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl9Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl10Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl11Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl12Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl13Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl14Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl15Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl16Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln2Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl17Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl18Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl19Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl20Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl21Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl23Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl24Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln4Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl22Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyNameBottomSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyNameTopSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl3Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNote As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln5Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ln6Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ln3Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents chk1Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk2Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk3Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk4Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk5Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk6Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk7Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk8Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk9Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk10Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk11Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents lbl16English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl21English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddressEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildNameEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl1English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl2English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl4English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl5English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln1English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl6English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl7English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl8English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl9English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl10English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl11English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl12English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl13English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl14English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl15English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln2English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl17English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl18English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl19English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl20English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl23English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl24English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln4English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl22English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyNameBottomEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyNameTopEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl3English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ln3English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ln5English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ln6English As GrapeCity.ActiveReports.SectionReportModel.Line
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
    Private WithEvents txtSpanishIndicator As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
