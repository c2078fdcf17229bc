<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CertificateReport_AldeRo
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_AldeRo))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NotesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.OtherRateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNOAReport_OtherRates = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TotalHoursFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblFixedFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFee_3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.NOAReportHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnFixedFee = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFixedFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblStopDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnStopDate = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFixedFees_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFee_2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtRegularStopTime, Me.txtVacationStartTime, Me.txtVacationWeekDay, Me.txtVacationStopTime, Me.txtFeeDate, Me.txtFeeDescription, Me.txtTotalAmount, Me.txtFixedFeeType})
        Me.Detail.Height = 0.1979166!
        Me.Detail.Name = "Detail"
        '
        'txtRegularStartTime
        '
        Me.txtRegularStartTime.DataField = "RegularStartTime"
        Me.txtRegularStartTime.Height = 0.1666667!
        Me.txtRegularStartTime.Left = 0.8333333!
        Me.txtRegularStartTime.Name = "txtRegularStartTime"
        Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
        Me.txtRegularStartTime.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.txtRegularStartTime.Tag = ""
        Me.txtRegularStartTime.Text = "RegularStartTime"
        Me.txtRegularStartTime.Top = 0.0!
        Me.txtRegularStartTime.Width = 0.625!
        '
        'txtRegularWeekDay
        '
        Me.txtRegularWeekDay.DataField = "RegularWeekDay"
        Me.txtRegularWeekDay.Height = 0.1666667!
        Me.txtRegularWeekDay.Left = 0.0!
        Me.txtRegularWeekDay.Name = "txtRegularWeekDay"
        Me.txtRegularWeekDay.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-style: normal; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 0"
        Me.txtRegularWeekDay.Tag = ""
        Me.txtRegularWeekDay.Text = "RegularWeekDay"
        Me.txtRegularWeekDay.Top = 0.0!
        Me.txtRegularWeekDay.Width = 0.7916667!
        '
        'txtRegularStopTime
        '
        Me.txtRegularStopTime.DataField = "RegularStopTime"
        Me.txtRegularStopTime.Height = 0.1666667!
        Me.txtRegularStopTime.Left = 1.5!
        Me.txtRegularStopTime.Name = "txtRegularStopTime"
        Me.txtRegularStopTime.OutputFormat = resources.GetString("txtRegularStopTime.OutputFormat")
        Me.txtRegularStopTime.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.txtRegularStopTime.Tag = ""
        Me.txtRegularStopTime.Text = "RegularStopTime"
        Me.txtRegularStopTime.Top = 0.0!
        Me.txtRegularStopTime.Width = 0.625!
        '
        'txtVacationStartTime
        '
        Me.txtVacationStartTime.DataField = "VacationStartTime"
        Me.txtVacationStartTime.Height = 0.1666667!
        Me.txtVacationStartTime.Left = 3.25!
        Me.txtVacationStartTime.Name = "txtVacationStartTime"
        Me.txtVacationStartTime.OutputFormat = resources.GetString("txtVacationStartTime.OutputFormat")
        Me.txtVacationStartTime.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.txtVacationStartTime.Tag = ""
        Me.txtVacationStartTime.Text = "VacationStartTime"
        Me.txtVacationStartTime.Top = 0.0!
        Me.txtVacationStartTime.Width = 0.625!
        '
        'txtVacationWeekDay
        '
        Me.txtVacationWeekDay.DataField = "VacationWeekDay"
        Me.txtVacationWeekDay.Height = 0.1666667!
        Me.txtVacationWeekDay.Left = 2.416667!
        Me.txtVacationWeekDay.Name = "txtVacationWeekDay"
        Me.txtVacationWeekDay.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" & _
            "ize: 9pt; font-style: normal; font-weight: normal; text-align: left; ddo-char-se" & _
            "t: 0"
        Me.txtVacationWeekDay.Tag = ""
        Me.txtVacationWeekDay.Text = "VacationWeekDay"
        Me.txtVacationWeekDay.Top = 0.0!
        Me.txtVacationWeekDay.Width = 0.7916667!
        '
        'txtVacationStopTime
        '
        Me.txtVacationStopTime.DataField = "VacationStopTime"
        Me.txtVacationStopTime.Height = 0.1666667!
        Me.txtVacationStopTime.Left = 3.916667!
        Me.txtVacationStopTime.Name = "txtVacationStopTime"
        Me.txtVacationStopTime.OutputFormat = resources.GetString("txtVacationStopTime.OutputFormat")
        Me.txtVacationStopTime.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.txtVacationStopTime.Tag = ""
        Me.txtVacationStopTime.Text = "VacationStopTime"
        Me.txtVacationStopTime.Top = 0.0!
        Me.txtVacationStopTime.Width = 0.625!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.1666667!
        Me.txtFeeDate.Left = 6.666667!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" & _
            "e: 9pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 0.0!
        Me.txtFeeDate.Width = 0.625!
        '
        'txtFeeDescription
        '
        Me.txtFeeDescription.DataField = "FeeDescription"
        Me.txtFeeDescription.Height = 0.1666667!
        Me.txtFeeDescription.Left = 5.375!
        Me.txtFeeDescription.Name = "txtFeeDescription"
        Me.txtFeeDescription.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.txtFeeDescription.Tag = ""
        Me.txtFeeDescription.Text = "FeeDescription"
        Me.txtFeeDescription.Top = 0.0!
        Me.txtFeeDescription.Width = 1.25!
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotalAmount.DataField = "FeeAmount"
        Me.txtTotalAmount.Height = 0.1666667!
        Me.txtTotalAmount.Left = 7.333333!
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.OutputFormat = resources.GetString("txtTotalAmount.OutputFormat")
        Me.txtTotalAmount.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.txtTotalAmount.Tag = ""
        Me.txtTotalAmount.Text = "FeeAmount"
        Me.txtTotalAmount.Top = 0.0!
        Me.txtTotalAmount.Width = 0.5833333!
        '
        'txtFixedFeeType
        '
        Me.txtFixedFeeType.DataField = "FixedFeeType"
        Me.txtFixedFeeType.Height = 0.1666667!
        Me.txtFixedFeeType.Left = 4.833333!
        Me.txtFixedFeeType.Name = "txtFixedFeeType"
        Me.txtFixedFeeType.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.txtFixedFeeType.Tag = ""
        Me.txtFixedFeeType.Text = "FixedFeeType"
        Me.txtFixedFeeType.Top = 0.0!
        Me.txtFixedFeeType.Width = 0.5!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'NotesFooter
        '
        Me.NotesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label234, Me.Line235, Me.txtNotes, Me.Line2})
        Me.NotesFooter.Height = 0.6604584!
        Me.NotesFooter.Name = "NotesFooter"
        '
        'Label234
        '
        Me.Label234.Height = 0.1666667!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 0.04249996!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic;" & _
            " font-weight: bold; text-align: left"
        Me.Label234.Tag = ""
        Me.Label234.Text = "Schedule Notes"
        Me.Label234.Top = 0.146!
        Me.Label234.Width = 2.416667!
        '
        'Line235
        '
        Me.Line235.Height = 0.0!
        Me.Line235.Left = 0.0008332729!
        Me.Line235.LineWeight = 2.0!
        Me.Line235.Name = "Line235"
        Me.Line235.Tag = ""
        Me.Line235.Top = 0.3543332!
        Me.Line235.Width = 7.958334!
        Me.Line235.X1 = 0.0008332729!
        Me.Line235.X2 = 7.959167!
        Me.Line235.Y1 = 0.3543332!
        Me.Line235.Y2 = 0.3543332!
        '
        'txtNotes
        '
        Me.txtNotes.DataField = "Memo"
        Me.txtNotes.Height = 0.1666667!
        Me.txtNotes.Left = 0.001208514!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 0.4314583!
        Me.txtNotes.Width = 7.916667!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.636!
        Me.Line2.Width = 7.958333!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.958333!
        Me.Line2.Y1 = 0.636!
        Me.Line2.Y2 = 0.636!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Height = 0.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'OtherRateFooter
        '
        Me.OtherRateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderNOAReport_OtherRates, Me.Label225, Me.Line226, Me.Label227, Me.Label228, Me.Label229, Me.Label231, Me.Label232, Me.Line230})
        Me.OtherRateFooter.Height = 0.937!
        Me.OtherRateFooter.Name = "OtherRateFooter"
        '
        'ProviderNOAReport_OtherRates
        '
        Me.ProviderNOAReport_OtherRates.CloseBorder = False
        Me.ProviderNOAReport_OtherRates.Height = 0.32!
        Me.ProviderNOAReport_OtherRates.Left = 0.0!
        Me.ProviderNOAReport_OtherRates.Name = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Report = Nothing
        Me.ProviderNOAReport_OtherRates.ReportName = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Top = 0.617!
        Me.ProviderNOAReport_OtherRates.Width = 7.938194!
        '
        'Label225
        '
        Me.Label225.Height = 0.2083333!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.042!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic;" & _
            " font-weight: bold; text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Other Rates"
        Me.Label225.Top = 0.166!
        Me.Label225.Width = 2.416667!
        '
        'Line226
        '
        Me.Line226.Height = 0.0!
        Me.Line226.Left = 0.0!
        Me.Line226.LineWeight = 2.0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0.3743333!
        Me.Line226.Width = 7.958333!
        Me.Line226.X1 = 0.0!
        Me.Line226.X2 = 7.958333!
        Me.Line226.Y1 = 0.3743333!
        Me.Line226.Y2 = 0.3743333!
        '
        'Label227
        '
        Me.Label227.Height = 0.15625!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.041667!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 0"
        Me.Label227.Tag = ""
        Me.Label227.Text = "FT/PT"
        Me.Label227.Top = 0.416!
        Me.Label227.Width = 0.6666667!
        '
        'Label228
        '
        Me.Label228.Height = 0.15625!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 2.041667!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 0"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Reg/Vac"
        Me.Label228.Top = 0.416!
        Me.Label228.Width = 0.625!
        '
        'Label229
        '
        Me.Label229.Height = 0.15625!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 0.04166669!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 0"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Rate Type"
        Me.Label229.Top = 0.416!
        Me.Label229.Width = 0.75!
        '
        'Label231
        '
        Me.Label231.Height = 0.15625!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 3.041667!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 0"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Description"
        Me.Label231.Top = 0.416!
        Me.Label231.Width = 1.25!
        '
        'Label232
        '
        Me.Label232.Height = 0.15625!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 7.291667!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right; ddo-char-set" & _
            ": 0"
        Me.Label232.Tag = ""
        Me.Label232.Text = "Rate"
        Me.Label232.Top = 0.416!
        Me.Label232.Width = 0.6666667!
        '
        'Line230
        '
        Me.Line230.Height = 0.0!
        Me.Line230.Left = 0.0!
        Me.Line230.LineWeight = 0.0!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 0.572!
        Me.Line230.Width = 7.958333!
        Me.Line230.X1 = 0.0!
        Me.Line230.X2 = 7.958333!
        Me.Line230.Y1 = 0.572!
        Me.Line230.Y2 = 0.572!
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Height = 0.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'TotalHoursFooter
        '
        Me.TotalHoursFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblFixedFeeTotal, Me.Label5, Me.Label6, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Line1, Me.Line3, Me.lnFixedFee_3})
        Me.TotalHoursFooter.Height = 0.1770833!
        Me.TotalHoursFooter.Name = "TotalHoursFooter"
        '
        'lblFixedFeeTotal
        '
        Me.lblFixedFeeTotal.Height = 0.1666667!
        Me.lblFixedFeeTotal.HyperLink = Nothing
        Me.lblFixedFeeTotal.Left = 4.883999!
        Me.lblFixedFeeTotal.Name = "lblFixedFeeTotal"
        Me.lblFixedFeeTotal.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 204"
        Me.lblFixedFeeTotal.Tag = ""
        Me.lblFixedFeeTotal.Text = "Fee Total:"
        Me.lblFixedFeeTotal.Top = 0.0!
        Me.lblFixedFeeTotal.Width = 2.448!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.457!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 204"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total Hours:"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.041!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 204"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total Hours:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.791!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "RegWeeklyHours"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.832!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" & _
            "e: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "RegularWeeklyHours"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.334!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "VacWeeklyHours"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 3.326791!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" & _
            "e: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "VacationWeeklyHours"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.334!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox3.DataField = "FeeTotal"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 7.374!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-siz" & _
            "e: 9pt; font-weight: normal; text-align: right; ddo-char-set: 0"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FeeTotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.5833333!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.011!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 2.188!
        Me.Line1.X1 = 0.011!
        Me.Line1.X2 = 2.199!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 2.477!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 2.198001!
        Me.Line3.X1 = 2.477!
        Me.Line3.X2 = 4.675001!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'lnFixedFee_3
        '
        Me.lnFixedFee_3.Height = 0.0!
        Me.lnFixedFee_3.Left = 4.802999!
        Me.lnFixedFee_3.LineWeight = 2.0!
        Me.lnFixedFee_3.Name = "lnFixedFee_3"
        Me.lnFixedFee_3.Tag = ""
        Me.lnFixedFee_3.Top = 0.0!
        Me.lnFixedFee_3.Width = 3.177001!
        Me.lnFixedFee_3.X1 = 4.802999!
        Me.lnFixedFee_3.X2 = 7.98!
        Me.lnFixedFee_3.Y1 = 0.0!
        Me.lnFixedFee_3.Y2 = 0.0!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subText})
        Me.ReportFooter1.Height = 0.2076389!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.2076389!
        Me.subText.Left = 0.02083373!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0.0!
        Me.subText.Width = 7.989583!
        '
        'NOAReportHeader
        '
        Me.NOAReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.TextBox4, Me.Label7, Me.TextBox6, Me.Label10, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Label11, Me.TextBox11, Me.Label12, Me.TextBox12, Me.Label13, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.Label18, Me.TextBox18, Me.Label19, Me.TextBox19, Me.Label20, Me.TextBox20, Me.Label21, Me.Line6, Me.Line7, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.lblFixedFees, Me.lnFixedFee, Me.lblFixedFeeDescription, Me.lblFixedFeeDate, Me.lblFixedFeeType, Me.lblFixedFeeAmount, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.LogoImage, Me.TextBox21, Me.Label1, Me.TextBox24, Me.Label2, Me.Label136, Me.txtStartDate, Me.txtStopDate, Me.lblStopDate, Me.lnStopDate, Me.Line150, Me.TextBox5, Me.Label4, Me.txtNoFixedFees_Header, Me.Line9, Me.Line10, Me.lnFixedFee_2, Me.Label8, Me.TextBox13})
        Me.NOAReportHeader.DataField = ""
        Me.NOAReportHeader.Height = 4.448584!
        Me.NOAReportHeader.Name = "NOAReportHeader"
        Me.NOAReportHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'Label3
        '
        Me.Label3.Height = 0.3541667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.833!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 20" & _
            ".25pt; font-style: normal; font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Certificate for Child Care Services"
        Me.Label3.Top = 2.206!
        Me.Label3.Width = 4.459!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ChildName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.9583337!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ChildName"
        Me.TextBox4.Top = 2.99!
        Me.TextBox4.Width = 2.458333!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.06366669!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Parent/Guardian Name:"
        Me.Label7.Top = 2.665!
        Me.Label7.Width = 1.563333!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ScheduleID"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 5.843!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; ddo-char-set: 0"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ScheduleID"
        Me.TextBox6.Top = 1.25!
        Me.TextBox6.Width = 1.042!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.593!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "No"
        Me.Label10.Top = 1.25!
        Me.Label10.Width = 0.2500001!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "AgencyName"
        Me.TextBox7.Height = 0.175!
        Me.TextBox7.Left = 0.052!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyName"
        Me.TextBox7.Top = 1.271!
        Me.TextBox7.Width = 2.833333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "AgencyCityStateZip"
        Me.TextBox8.Height = 0.175!
        Me.TextBox8.Left = 0.052!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyCityStateZip"
        Me.TextBox8.Top = 1.621!
        Me.TextBox8.Width = 2.833333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FormatedAgencyPhone"
        Me.TextBox9.Height = 0.175!
        Me.TextBox9.Left = 0.052!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "AgencyPhone"
        Me.TextBox9.Top = 1.796!
        Me.TextBox9.Width = 2.833333!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "FamilyName"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 1.626667!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "FamilyName"
        Me.TextBox10.Top = 2.665!
        Me.TextBox10.Width = 2.458333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.04166669!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Child Name:"
        Me.Label11.Top = 2.99!
        Me.Label11.Width = 0.8753334!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "ProviderID"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 6.812!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: center; ddo-char-set: 0"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "ProviderID"
        Me.TextBox11.Top = 3.302!
        Me.TextBox11.Width = 0.625!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.718!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " & _
            "text-align: right; ddo-char-set: 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Provider ID:"
        Me.Label12.Top = 3.302!
        Me.Label12.Width = 1.052334!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "FamilyID"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 6.812!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: center; ddo-char-set: 0"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "FamilyID"
        Me.TextBox12.Top = 2.665!
        Me.TextBox12.Width = 0.625!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.613667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: right; ddo-char-set: 0"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Family ID:"
        Me.Label13.Top = 2.665!
        Me.Label13.Width = 1.157001!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "RegRateType"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 1.708333!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "RegRateType"
        Me.TextBox15.Top = 3.854833!
        Me.TextBox15.Width = 0.7656674!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "VacRateType"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 4.166667!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "VacRateType"
        Me.TextBox16.Top = 3.854833!
        Me.TextBox16.Width = 0.8233333!
        '
        'TextBox17
        '
        Me.TextBox17.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox17.DataField = "RegFullTimeRate"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 0.3750001!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "RegFullTimeRate"
        Me.TextBox17.Top = 4.063167!
        Me.TextBox17.Width = 0.5416667!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.04166669!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic; " & _
            "font-weight: bold; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "FT:"
        Me.Label18.Top = 4.063167!
        Me.Label18.Width = 0.2916667!
        '
        'TextBox18
        '
        Me.TextBox18.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox18.DataField = "RegPartTimeRate"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 1.541667!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "RegPartTimeRate"
        Me.TextBox18.Top = 4.063167!
        Me.TextBox18.Width = 0.5416667!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.25!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic; " & _
            "font-weight: bold; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "PT:"
        Me.Label19.Top = 4.063167!
        Me.Label19.Width = 0.25!
        '
        'TextBox19
        '
        Me.TextBox19.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox19.DataField = "VacFullTimeRate"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 2.75!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "VacFullTimeRate"
        Me.TextBox19.Top = 4.063167!
        Me.TextBox19.Width = 0.5409721!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.458333!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic; " & _
            "font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "FT:"
        Me.Label20.Top = 4.063167!
        Me.Label20.Width = 0.2916667!
        '
        'TextBox20
        '
        Me.TextBox20.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox20.DataField = "VacPartTimeRate"
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 3.958334!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "VacPartTimeRate"
        Me.TextBox20.Top = 4.063167!
        Me.TextBox20.Width = 0.5409721!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.666667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic; " & _
            "font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "PT:"
        Me.Label21.Top = 4.063167!
        Me.Label21.Width = 0.25!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 4.229833!
        Me.Line6.Width = 2.1875!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 2.1875!
        Me.Line6.Y1 = 4.229833!
        Me.Line6.Y2 = 4.229833!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 2.40625!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 4.229833!
        Me.Line7.Width = 2.197917!
        Me.Line7.X1 = 2.40625!
        Me.Line7.X2 = 4.604167!
        Me.Line7.Y1 = 4.229833!
        Me.Line7.Y2 = 4.229833!
        '
        'Label22
        '
        Me.Label22.Height = 0.15625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.8750001!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Start Time"
        Me.Label22.Top = 4.2715!
        Me.Label22.Width = 0.6354167!
        '
        'Label23
        '
        Me.Label23.Height = 0.15625!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.5!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Stop Time"
        Me.Label23.Top = 4.2715!
        Me.Label23.Width = 0.6666667!
        '
        'Label24
        '
        Me.Label24.Height = 0.15625!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.04166669!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Day of Week"
        Me.Label24.Top = 4.2715!
        Me.Label24.Width = 0.7916667!
        '
        'Label25
        '
        Me.Label25.Height = 0.15625!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.291667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Start Time"
        Me.Label25.Top = 4.2715!
        Me.Label25.Width = 0.6354167!
        '
        'Label26
        '
        Me.Label26.Height = 0.15625!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.916667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Stop Time"
        Me.Label26.Top = 4.2715!
        Me.Label26.Width = 0.6666667!
        '
        'Label27
        '
        Me.Label27.Height = 0.15625!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.458333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Day of Week"
        Me.Label27.Top = 4.2715!
        Me.Label27.Width = 0.7916667!
        '
        'lblFixedFees
        '
        Me.lblFixedFees.Height = 0.2083333!
        Me.lblFixedFees.HyperLink = Nothing
        Me.lblFixedFees.Left = 4.833333!
        Me.lblFixedFees.Name = "lblFixedFees"
        Me.lblFixedFees.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" & _
            " text-align: left"
        Me.lblFixedFees.Tag = ""
        Me.lblFixedFees.Text = "Fixed Fees"
        Me.lblFixedFees.Top = 4.0215!
        Me.lblFixedFees.Width = 2.416667!
        '
        'lnFixedFee
        '
        Me.lnFixedFee.Height = 0.0!
        Me.lnFixedFee.Left = 4.791667!
        Me.lnFixedFee.LineWeight = 2.0!
        Me.lnFixedFee.Name = "lnFixedFee"
        Me.lnFixedFee.Tag = ""
        Me.lnFixedFee.Top = 4.229833!
        Me.lnFixedFee.Width = 3.177083!
        Me.lnFixedFee.X1 = 4.791667!
        Me.lnFixedFee.X2 = 7.96875!
        Me.lnFixedFee.Y1 = 4.229833!
        Me.lnFixedFee.Y2 = 4.229833!
        '
        'lblFixedFeeDescription
        '
        Me.lblFixedFeeDescription.Height = 0.15625!
        Me.lblFixedFeeDescription.HyperLink = Nothing
        Me.lblFixedFeeDescription.Left = 5.416667!
        Me.lblFixedFeeDescription.Name = "lblFixedFeeDescription"
        Me.lblFixedFeeDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFixedFeeDescription.Tag = ""
        Me.lblFixedFeeDescription.Text = "Fee Description"
        Me.lblFixedFeeDescription.Top = 4.2715!
        Me.lblFixedFeeDescription.Width = 1.25!
        '
        'lblFixedFeeDate
        '
        Me.lblFixedFeeDate.Height = 0.15625!
        Me.lblFixedFeeDate.HyperLink = Nothing
        Me.lblFixedFeeDate.Left = 6.708333!
        Me.lblFixedFeeDate.Name = "lblFixedFeeDate"
        Me.lblFixedFeeDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFixedFeeDate.Tag = ""
        Me.lblFixedFeeDate.Text = "Date"
        Me.lblFixedFeeDate.Top = 4.2715!
        Me.lblFixedFeeDate.Width = 0.625!
        '
        'lblFixedFeeType
        '
        Me.lblFixedFeeType.Height = 0.15625!
        Me.lblFixedFeeType.HyperLink = Nothing
        Me.lblFixedFeeType.Left = 4.885417!
        Me.lblFixedFeeType.Name = "lblFixedFeeType"
        Me.lblFixedFeeType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFixedFeeType.Tag = ""
        Me.lblFixedFeeType.Text = "Type"
        Me.lblFixedFeeType.Top = 4.2715!
        Me.lblFixedFeeType.Width = 0.4895833!
        '
        'lblFixedFeeAmount
        '
        Me.lblFixedFeeAmount.Height = 0.15625!
        Me.lblFixedFeeAmount.HyperLink = Nothing
        Me.lblFixedFeeAmount.Left = 7.291667!
        Me.lblFixedFeeAmount.Name = "lblFixedFeeAmount"
        Me.lblFixedFeeAmount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.lblFixedFeeAmount.Tag = ""
        Me.lblFixedFeeAmount.Text = "Amount"
        Me.lblFixedFeeAmount.Top = 4.2715!
        Me.lblFixedFeeAmount.Width = 0.6666665!
        '
        'Label33
        '
        Me.Label33.Height = 0.1875!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.04166669!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Regular Schedule"
        Me.Label33.Top = 3.834!
        Me.Label33.Width = 1.208333!
        '
        'Label34
        '
        Me.Label34.Height = 0.1875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.125!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Rates @"
        Me.Label34.Top = 3.834!
        Me.Label34.Width = 0.5729167!
        '
        'Label35
        '
        Me.Label35.Height = 0.1875!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.458333!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Vacation Schedule"
        Me.Label35.Top = 3.834!
        Me.Label35.Width = 1.302083!
        '
        'Label36
        '
        Me.Label36.Height = 0.1875!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.583334!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Rates @"
        Me.Label36.Top = 3.834!
        Me.Label36.Width = 0.5729167!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.25!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.05179167!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 2.943!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "ProviderName"
        Me.TextBox21.Height = 0.15625!
        Me.TextBox21.Left = 0.9586668!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "ProviderName"
        Me.TextBox21.Top = 3.302!
        Me.TextBox21.Width = 2.459!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166669!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider:"
        Me.Label1.Top = 3.302!
        Me.Label1.Width = 0.8753334!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "ProgramCode"
        Me.TextBox24.Height = 0.25!
        Me.TextBox24.Left = 6.322001!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "Program Code"
        Me.TextBox24.Top = 1.573!
        Me.TextBox24.Width = 1.657!
        '
        'Label2
        '
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.593!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal;" & _
            " font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Program:"
        Me.Label2.Top = 1.573!
        Me.Label2.Width = 0.6659999!
        '
        'Label136
        '
        Me.Label136.Height = 0.18!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.04166667!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Dates of authorized care:   Beginning                                                                                      "
        Me.Label136.Top = 3.552!
        Me.Label136.Width = 2.396333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1663332!
        Me.txtStartDate.Left = 2.374667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9.75pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 3.552!
        Me.txtStartDate.Width = 1.583333!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 4.499667!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9.75pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 3.552001!
        Me.txtStopDate.Width = 1.822333!
        '
        'lblStopDate
        '
        Me.lblStopDate.Height = 0.18!
        Me.lblStopDate.HyperLink = Nothing
        Me.lblStopDate.Left = 3.978!
        Me.lblStopDate.Name = "lblStopDate"
        Me.lblStopDate.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.lblStopDate.Tag = ""
        Me.lblStopDate.Text = "Ending                                                                                         "
        Me.lblStopDate.Top = 3.552!
        Me.lblStopDate.Width = 0.5216668!
        '
        'lnStopDate
        '
        Me.lnStopDate.Height = 0.0009999275!
        Me.lnStopDate.Left = 4.5!
        Me.lnStopDate.LineWeight = 0.0!
        Me.lnStopDate.Name = "lnStopDate"
        Me.lnStopDate.Tag = ""
        Me.lnStopDate.Top = 3.717!
        Me.lnStopDate.Width = 1.644!
        Me.lnStopDate.X1 = 4.5!
        Me.lnStopDate.X2 = 6.144!
        Me.lnStopDate.Y1 = 3.717!
        Me.lnStopDate.Y2 = 3.718!
        '
        'Line150
        '
        Me.Line150.Height = 0.0!
        Me.Line150.Left = 2.374667!
        Me.Line150.LineWeight = 0.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 3.719!
        Me.Line150.Width = 1.583333!
        Me.Line150.X1 = 2.374667!
        Me.Line150.X2 = 3.958!
        Me.Line150.Y1 = 3.719!
        Me.Line150.Y2 = 3.719!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "BirthDate"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 6.812!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" & _
            "ze: 9.75pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ChildDOB"
        Me.TextBox5.Top = 2.99!
        Me.TextBox5.Width = 0.9790001!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.758!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " & _
            "text-align: right; ddo-char-set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Date of Birth:                                                                                           "
        Me.Label4.Top = 2.99!
        Me.Label4.Width = 1.012667!
        '
        'txtNoFixedFees_Header
        '
        Me.txtNoFixedFees_Header.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.DataField = "NoFixedFees"
        Me.txtNoFixedFees_Header.DistinctField = ""
        Me.txtNoFixedFees_Header.Height = 0.1666667!
        Me.txtNoFixedFees_Header.Left = 4.0!
        Me.txtNoFixedFees_Header.Name = "txtNoFixedFees_Header"
        Me.txtNoFixedFees_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" & _
            "-align: left"
        Me.txtNoFixedFees_Header.SummaryGroup = ""
        Me.txtNoFixedFees_Header.Tag = ""
        Me.txtNoFixedFees_Header.Text = "NoFixedFees"
        Me.txtNoFixedFees_Header.Top = 3.0!
        Me.txtNoFixedFees_Header.Visible = False
        Me.txtNoFixedFees_Header.Width = 1.0!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.01091619!
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 4.428!
        Me.Line9.Width = 2.145833!
        Me.Line9.X1 = 0.01091619!
        Me.Line9.X2 = 2.156749!
        Me.Line9.Y1 = 4.428!
        Me.Line9.Y2 = 4.428!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 2.427583!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 4.428!
        Me.Line10.Width = 2.135417!
        Me.Line10.X1 = 2.427583!
        Me.Line10.X2 = 4.563!
        Me.Line10.Y1 = 4.428!
        Me.Line10.Y2 = 4.428!
        '
        'lnFixedFee_2
        '
        Me.lnFixedFee_2.Height = 0.0!
        Me.lnFixedFee_2.Left = 4.823!
        Me.lnFixedFee_2.LineWeight = 2.0!
        Me.lnFixedFee_2.Name = "lnFixedFee_2"
        Me.lnFixedFee_2.Tag = ""
        Me.lnFixedFee_2.Top = 4.428!
        Me.lnFixedFee_2.Width = 3.135417!
        Me.lnFixedFee_2.X1 = 4.823!
        Me.lnFixedFee_2.X2 = 7.958417!
        Me.lnFixedFee_2.Y1 = 4.428!
        Me.lnFixedFee_2.Y2 = 4.428!
        '
        'Label8
        '
        Me.Label8.Height = 0.18!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.322001!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; " & _
            "text-align: left; ddo-char-set: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "or as otherwise notified."
        Me.Label8.Top = 3.552!
        Me.Label8.Width = 1.658!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "AgencyStreetAddress"
        Me.TextBox13.Height = 0.175!
        Me.TextBox13.Left = 0.052!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 9.75pt; font-weight: n" & _
            "ormal; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: no" & _
            "wrap"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "AgencyStreetAddress"
        Me.TextBox13.Top = 1.446!
        Me.TextBox13.Width = 2.833333!
        '
        'CertificateReport_AldeRo
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.009916!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAReportHeader)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.TotalHoursFooter)
        Me.Sections.Add(Me.OtherRateFooter)
        Me.Sections.Add(Me.NotesFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
                    "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
                    "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NotesFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents OtherRateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TotalHoursFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents NOAReportHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnFixedFee As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFixedFeeDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblFixedFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNOAReport_OtherRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line230 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtNoFixedFees_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
