<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST106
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
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST106))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label329 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label331 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label333 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateOfNotice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box344 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line345 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPer = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label435 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateOfNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label317, Me.Label318, Me.Label319, Me.Label329, Me.Label331, Me.Label333, Me.Label335, Me.Label337, Me.txtDateOfNotice, Me.txtEffectiveDate, Me.Label342, Me.Label343, Me.Box344, Me.Line345})
        Me.PageHeader.Height = 1.916667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.004861111!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "CalWORKs Cuidado Infantil - Stage 1"
        Me.Label4.Top = 0!
        Me.Label4.Width = 7.864583!
        '
        'Label317
        '
        Me.Label317.Height = 0.1666667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label317.Tag = ""
        Me.Label317.Text = "Notificación al Proveedor"
        Me.Label317.Top = 0.25!
        Me.Label317.Width = 7.864583!
        '
        'Label318
        '
        Me.Label318.Height = 0.1979167!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Aprovación Para Servicios del Cuidado Infantil/Cambios/Formulario de Terminación"
        Me.Label318.Top = 0.4166667!
        Me.Label318.Width = 7.864583!
        '
        'Label319
        '
        Me.Label319.Height = 0.15625!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 0!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label319.Tag = ""
        Me.Label319.Text = "Documentación confirmada, donde esto aplique:"
        Me.Label319.Top = 0.7916667!
        Me.Label319.Width = 2.229167!
        '
        'Label329
        '
        Me.Label329.Height = 0.15625!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 0.1770833!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label329.Tag = ""
        Me.Label329.Text = "Certificación de Eligibilidad"
        Me.Label329.Top = 0.9479167!
        Me.Label329.Width = 2.53125!
        '
        'Label331
        '
        Me.Label331.Height = 0.15625!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 0.1770833!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label331.Tag = ""
        Me.Label331.Text = "Acuerdo Entre Padre y Proveedor Para Servicios de Cuidado Infantil"
        Me.Label331.Top = 1.104167!
        Me.Label331.Width = 3.40625!
        '
        'Label333
        '
        Me.Label333.Height = 0.15625!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.1770833!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label333.Tag = ""
        Me.Label333.Text = "Auto-Certificación de Salud y Serguridad (Para Proveedores Exentos Solamente)"
        Me.Label333.Top = 1.260417!
        Me.Label333.Width = 4.15625!
        '
        'Label335
        '
        Me.Label335.Height = 0.15625!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 0.1770833!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label335.Tag = ""
        Me.Label335.Text = "Aplicación para ""Trustline"" o Exención (Para Proveedores Exentos Solamente)"
        Me.Label335.Top = 1.416667!
        Me.Label335.Width = 4.15625!
        '
        'Label337
        '
        Me.Label337.Height = 0.15625!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 0.1770833!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label337.Tag = ""
        Me.Label337.Text = "Verificación del Proveedor"
        Me.Label337.Top = 1.572917!
        Me.Label337.Width = 2.53125!
        '
        'txtDateOfNotice
        '
        Me.txtDateOfNotice.DataField = "NOADate"
        Me.txtDateOfNotice.Height = 0.1666667!
        Me.txtDateOfNotice.Left = 6.125!
        Me.txtDateOfNotice.Name = "txtDateOfNotice"
        Me.txtDateOfNotice.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 8pt; font-weight: bold; text-align: left"
        Me.txtDateOfNotice.Tag = ""
        Me.txtDateOfNotice.Text = "NOADate"
        Me.txtDateOfNotice.Top = 1.291667!
        Me.txtDateOfNotice.Width = 0.875!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 6.125!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 8pt; font-weight: bold; text-align: left"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 1.708333!
        Me.txtEffectiveDate.Width = 0.875!
        '
        'Label342
        '
        Me.Label342.Height = 0.1666667!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 6.125!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label342.Tag = ""
        Me.Label342.Text = "Fecha de Notificación al Proveedor:"
        Me.Label342.Top = 1.125!
        Me.Label342.Width = 1.760417!
        '
        'Label343
        '
        Me.Label343.Height = 0.1666667!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 6.125!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Fecha efectiva de la Notificación:"
        Me.Label343.Top = 1.541667!
        Me.Label343.Width = 1.666667!
        '
        'Box344
        '
        Me.Box344.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Height = 0.8333333!
        Me.Box344.Left = 6.083333!
        Me.Box344.Name = "Box344"
        Me.Box344.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box344.Tag = ""
        Me.Box344.Top = 1.083333!
        Me.Box344.Width = 1.854167!
        '
        'Line345
        '
        Me.Line345.Height = 0!
        Me.Line345.Left = 6.083333!
        Me.Line345.LineWeight = 0!
        Me.Line345.Name = "Line345"
        Me.Line345.Tag = ""
        Me.Line345.Top = 1.5!
        Me.Line345.Width = 1.864584!
        Me.Line345.X1 = 6.083333!
        Me.Line345.X2 = 7.947917!
        Me.Line345.Y1 = 1.5!
        Me.Line345.Y2 = 1.5!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtBirthDate, Me.txtScheduleStartDate, Me.txtScheduleStopDate, Me.txtRateTotal, Me.txtRateType, Me.txtRateUnits, Me.lblPer})
        Me.Detail1.Height = 0.15625!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.15625!
        Me.txtChildName.Left = 0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 8pt; font-weight: bold; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 1.75!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.15625!
        Me.txtBirthDate.Left = 1.75!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 8pt; font-weight: bold; text-align: center"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0!
        Me.txtBirthDate.Width = 1.020833!
        '
        'txtScheduleStartDate
        '
        Me.txtScheduleStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.DataField = "StartDate"
        Me.txtScheduleStartDate.Height = 0.15625!
        Me.txtScheduleStartDate.Left = 4.520833!
        Me.txtScheduleStartDate.Name = "txtScheduleStartDate"
        Me.txtScheduleStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 8pt; font-weight: bold; text-align: center"
        Me.txtScheduleStartDate.Tag = ""
        Me.txtScheduleStartDate.Text = "StartDate"
        Me.txtScheduleStartDate.Top = 0!
        Me.txtScheduleStartDate.Width = 0.7708333!
        '
        'txtScheduleStopDate
        '
        Me.txtScheduleStopDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.DataField = "StopDate"
        Me.txtScheduleStopDate.Height = 0.15625!
        Me.txtScheduleStopDate.Left = 5.291667!
        Me.txtScheduleStopDate.Name = "txtScheduleStopDate"
        Me.txtScheduleStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 8pt; font-weight: bold; text-align: center"
        Me.txtScheduleStopDate.Tag = ""
        Me.txtScheduleStopDate.Text = "StopDate"
        Me.txtScheduleStopDate.Top = 0!
        Me.txtScheduleStopDate.Width = 0.7916667!
        '
        'txtRateTotal
        '
        Me.txtRateTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.DataField = "Rate"
        Me.txtRateTotal.Height = 0.15625!
        Me.txtRateTotal.Left = 6.083333!
        Me.txtRateTotal.Name = "txtRateTotal"
        Me.txtRateTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRateTotal.Tag = ""
        Me.txtRateTotal.Text = "Rate"
        Me.txtRateTotal.Top = 0!
        Me.txtRateTotal.Width = 0.625!
        '
        'txtRateType
        '
        Me.txtRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.15625!
        Me.txtRateType.Left = 6.958333!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 0.96875!
        '
        'txtRateUnits
        '
        Me.txtRateUnits.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Height = 0.15625!
        Me.txtRateUnits.Left = 2.770833!
        Me.txtRateUnits.Name = "txtRateUnits"
        Me.txtRateUnits.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtRateUnits.Tag = ""
        Me.txtRateUnits.Text = "=[DayString] & "" "" & [HoursPaymentType]"
        Me.txtRateUnits.Top = 0!
        Me.txtRateUnits.Width = 1.75!
        '
        'lblPer
        '
        Me.lblPer.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Height = 0.15625!
        Me.lblPer.HyperLink = Nothing
        Me.lblPer.Left = 6.708333!
        Me.lblPer.Name = "lblPer"
        Me.lblPer.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblPer.Tag = ""
        Me.lblPer.Text = "per"
        Me.lblPer.Top = 0!
        Me.lblPer.Width = 0.25!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label435, Me.Label436})
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label435
        '
        Me.Label435.Height = 0.1666667!
        Me.Label435.HyperLink = Nothing
        Me.Label435.Left = 0!
        Me.Label435.Name = "Label435"
        Me.Label435.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label435.Tag = ""
        Me.Label435.Text = "ST1-06"
        Me.Label435.Top = 0!
        Me.Label435.Width = 0.6041667!
        '
        'Label436
        '
        Me.Label436.Height = 0.1875!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 7.28125!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label436.Tag = ""
        Me.Label436.Text = "1/14/2000"
        Me.Label436.Top = 0!
        Me.Label436.Width = 0.625!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST106
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST106]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.000001!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label329, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateOfNotice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduleStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtScheduleStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblPer As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label317 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label319 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label329 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label331 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label333 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label335 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDateOfNotice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box344 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line345 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label435 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
