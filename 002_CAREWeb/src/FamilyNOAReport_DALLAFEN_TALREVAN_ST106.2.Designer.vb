Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST106))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartStopDates = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeesString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRowNum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label543 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text544 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text546 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text547 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text548 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNewHeight = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtApprovedPaymentRates = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label549 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label425 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line411 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line412 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label427 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text438 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeOfChangeOtherDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line440 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line474 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label523 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line524 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label526 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label527 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label533 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label534 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line428 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOAText3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyRepresentative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParticipantName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label500 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text501 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line528 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label503 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label506 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.noaPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label489 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text494 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line496 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOAText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.noaPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartStopDates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeesString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRowNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeOfChangeOtherDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyRepresentative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParticipantName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label540, Me.txtChildName, Me.txtBirthDate, Me.txtStartStopDates, Me.txtDayString, Me.txtFeesString, Me.txtRowNum, Me.Text544, Me.Text546, Me.Text547, Me.txtHoursPaymentType, Me.Text548, Me.txtNewHeight, Me.Label543, Me.Label541, Me.Label542, Me.txtApprovedPaymentRates})
        Me.Detail1.Height = 0.5937503!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label540
        '
        Me.Label540.Height = 0.2916667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 4.958333!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Rate Per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hour  $__________"
        Me.Label540.Top = 0.0!
        Me.Label540.Width = 0.9583333!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.5833333!
        Me.txtChildName.Left = 0.0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.625!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.5833333!
        Me.txtBirthDate.Left = 1.625!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.0!
        Me.txtBirthDate.Width = 0.75!
        '
        'txtStartStopDates
        '
        Me.txtStartStopDates.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDates.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDates.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDates.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDates.DataField = "StartStopDates"
        Me.txtStartStopDates.Height = 0.5833333!
        Me.txtStartStopDates.Left = 2.375!
        Me.txtStartStopDates.Name = "txtStartStopDates"
        Me.txtStartStopDates.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtStartStopDates.Tag = ""
        Me.txtStartStopDates.Text = "=[StartDate] & IIf(Len([StartDate] & [StopDate])>0,"" - "","""") & [StopDate]"
        Me.txtStartStopDates.Top = 0.0!
        Me.txtStartStopDates.Width = 0.6666667!
        '
        'txtDayString
        '
        Me.txtDayString.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.DataField = "DayString"
        Me.txtDayString.Height = 0.5833333!
        Me.txtDayString.Left = 3.041667!
        Me.txtDayString.Name = "txtDayString"
        Me.txtDayString.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtDayString.Tag = ""
        Me.txtDayString.Text = "=[DayString]"
        Me.txtDayString.Top = 0.0!
        Me.txtDayString.Width = 1.25!
        '
        'txtFeesString
        '
        Me.txtFeesString.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.DataField = "FeesString"
        Me.txtFeesString.Height = 0.5826389!
        Me.txtFeesString.Left = 6.872917!
        Me.txtFeesString.Name = "txtFeesString"
        Me.txtFeesString.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtFeesString.Tag = ""
        Me.txtFeesString.Text = "FeesString"
        Me.txtFeesString.Top = 0.0!
        Me.txtFeesString.Width = 1.022917!
        '
        'txtRowNum
        '
        Me.txtRowNum.Height = 0.1666667!
        Me.txtRowNum.Left = 0.2083333!
        Me.txtRowNum.Name = "txtRowNum"
        Me.txtRowNum.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtRowNum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtRowNum.Tag = "skip"
        Me.txtRowNum.Text = "=1"
        Me.txtRowNum.Top = 0.08333334!
        Me.txtRowNum.Visible = False
        Me.txtRowNum.Width = 0.2916667!
        '
        'Label541
        '
        Me.Label541.Height = 0.2916667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 5.916667!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Rate Per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Day    $__________"
        Me.Label541.Top = 0.0!
        Me.Label541.Width = 0.9583333!
        '
        'Label542
        '
        Me.Label542.Height = 0.2916667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 4.958!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Rate Per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Week $__________"
        Me.Label542.Top = 0.291!
        Me.Label542.Width = 0.9583333!
        '
        'Label543
        '
        Me.Label543.Height = 0.2916667!
        Me.Label543.HyperLink = Nothing
        Me.Label543.Left = 5.916667!
        Me.Label543.Name = "Label543"
        Me.Label543.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label543.Tag = ""
        Me.Label543.Text = "Rate Per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Month $__________"
        Me.Label543.Top = 0.2916667!
        Me.Label543.Width = 0.9583333!
        '
        'Text544
        '
        Me.Text544.DataField = "HourRate"
        Me.Text544.Height = 0.1666667!
        Me.Text544.Left = 5.333!
        Me.Text544.Name = "Text544"
        Me.Text544.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Text544.Tag = ""
        Me.Text544.Text = "HourRate"
        Me.Text544.Top = 0.124!
        Me.Text544.Width = 0.5!
        '
        'Text546
        '
        Me.Text546.DataField = "DayRate"
        Me.Text546.Height = 0.1666667!
        Me.Text546.Left = 6.333!
        Me.Text546.Name = "Text546"
        Me.Text546.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Text546.Tag = ""
        Me.Text546.Text = "DayRate"
        Me.Text546.Top = 0.124!
        Me.Text546.Width = 0.5!
        '
        'Text547
        '
        Me.Text547.DataField = "MonthRate"
        Me.Text547.Height = 0.1666667!
        Me.Text547.Left = 6.315001!
        Me.Text547.Name = "Text547"
        Me.Text547.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Text547.Tag = ""
        Me.Text547.Text = "MonthRate"
        Me.Text547.Top = 0.374!
        Me.Text547.Width = 0.5579996!
        '
        'txtHoursPaymentType
        '
        Me.txtHoursPaymentType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.DataField = "HoursPaymentType"
        Me.txtHoursPaymentType.Height = 0.5833333!
        Me.txtHoursPaymentType.Left = 4.291667!
        Me.txtHoursPaymentType.Name = "txtHoursPaymentType"
        Me.txtHoursPaymentType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtHoursPaymentType.Tag = ""
        Me.txtHoursPaymentType.Text = "=[HoursPaymentType]"
        Me.txtHoursPaymentType.Top = 0.0!
        Me.txtHoursPaymentType.Width = 0.6666667!
        '
        'Text548
        '
        Me.Text548.DataField = "WeekRate"
        Me.Text548.Height = 0.1666667!
        Me.Text548.Left = 5.315!
        Me.Text548.Name = "Text548"
        Me.Text548.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Text548.Tag = ""
        Me.Text548.Text = "WeekRate"
        Me.Text548.Top = 0.374!
        Me.Text548.Width = 0.5!
        '
        'txtNewHeight
        '
        Me.txtNewHeight.DataField = ""
        Me.txtNewHeight.DistinctField = ""
        Me.txtNewHeight.Height = 0.2083333!
        Me.txtNewHeight.Left = 7.054!
        Me.txtNewHeight.Name = "txtNewHeight"
        Me.txtNewHeight.OutputFormat = resources.GetString("txtNewHeight.OutputFormat")
        Me.txtNewHeight.Style = "background-color: Aqua; color: Black; font-weight: normal; text-align: left; ddo-" & _
    "char-set: 1"
        Me.txtNewHeight.SummaryGroup = ""
        Me.txtNewHeight.Tag = ""
        Me.txtNewHeight.Text = "Adjusted Height"
        Me.txtNewHeight.Top = 0.0!
        Me.txtNewHeight.Visible = False
        Me.txtNewHeight.Width = 0.8208168!
        '
        'txtApprovedPaymentRates
        '
        Me.txtApprovedPaymentRates.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Height = 0.5826389!
        Me.txtApprovedPaymentRates.Left = 4.957639!
        Me.txtApprovedPaymentRates.Name = "txtApprovedPaymentRates"
        Me.txtApprovedPaymentRates.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.txtApprovedPaymentRates.Tag = ""
        Me.txtApprovedPaymentRates.Top = 0.0!
        Me.txtApprovedPaymentRates.Width = 1.915972!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label549, Me.Label425, Me.Label409, Me.Label410, Me.Line411, Me.Line412, Me.Label415, Me.Label417, Me.Label419, Me.Label421, Me.Label427, Me.Text438, Me.txtTypeOfChangeOtherDescription, Me.Line440, Me.Line474, Me.Label523, Me.Line524, Me.Label526, Me.Label527, Me.Line529, Me.Label533, Me.Label534, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.Label407, Me.Line1, Me.Line428, Me.Label436, Me.Label431, Me.txtNOAText3})
        Me.PageFooter.Height = 2.781334!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label549
        '
        Me.Label549.Height = 0.1979167!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 1.791666!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" & _
    " ddo-char-set: 1"
        Me.Label549.Tag = ""
        Me.Label549.Text = "(Rev. 6/10)"
        Me.Label549.Top = 2.583334!
        Me.Label549.Width = 1.78125!
        '
        'Label425
        '
        Me.Label425.Height = 0.2291667!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 3.01725!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label425.Tag = ""
        Me.Label425.Text = "Other:"
        Me.Label425.Top = 0.958167!
        Me.Label425.Width = 1.802083!
        '
        'Label409
        '
        Me.Label409.Height = 0.1875!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0.1918444!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: center"
        Me.Label409.Tag = ""
        Me.Label409.Text = "Child Care Approval"
        Me.Label409.Top = 0.1875!
        Me.Label409.Width = 2.1875!
        '
        'Label410
        '
        Me.Label410.Height = 0.9580001!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 0.04531663!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label410.Tag = ""
        Me.Label410.Text = resources.GetString("Label410.Text")
        Me.Label410.Top = 0.375!
        Me.Label410.Width = 2.333333!
        '
        'Line411
        '
        Me.Line411.Height = 1.5625!
        Me.Line411.Left = 2.524!
        Me.Line411.LineWeight = 0.0!
        Me.Line411.Name = "Line411"
        Me.Line411.Tag = ""
        Me.Line411.Top = 0.187!
        Me.Line411.Width = 0.0!
        Me.Line411.X1 = 2.524!
        Me.Line411.X2 = 2.524!
        Me.Line411.Y1 = 0.187!
        Me.Line411.Y2 = 1.7495!
        '
        'Line412
        '
        Me.Line412.Height = 1.5615!
        Me.Line412.Left = 6.333!
        Me.Line412.LineWeight = 0.0!
        Me.Line412.Name = "Line412"
        Me.Line412.Tag = ""
        Me.Line412.Top = 0.1875!
        Me.Line412.Width = 0.003983974!
        Me.Line412.X1 = 6.336984!
        Me.Line412.X2 = 6.333!
        Me.Line412.Y1 = 0.1875!
        Me.Line412.Y2 = 1.749!
        '
        'Label415
        '
        Me.Label415.Height = 0.188!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 2.795317!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label415.Tag = ""
        Me.Label415.Text = "Reauthorization/Extension/Change"
        Me.Label415.Top = 0.1875!
        Me.Label415.Width = 2.083333!
        '
        'Label417
        '
        Me.Label417.Height = 0.1875!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 5.1599!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: center"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Termination"
        Me.Label417.Top = 0.1875!
        Me.Label417.Width = 1.09375!
        '
        'Label419
        '
        Me.Label419.Height = 0.15625!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 3.027724!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label419.Tag = ""
        Me.Label419.Text = "Hours/Days"
        Me.Label419.Top = 0.4482!
        Me.Label419.Width = 1.802083!
        '
        'Label421
        '
        Me.Label421.Height = 0.15625!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 3.020724!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label421.Tag = ""
        Me.Label421.Text = "Rate"
        Me.Label421.Top = 0.7082!
        Me.Label421.Width = 1.802083!
        '
        'Label427
        '
        Me.Label427.Height = 0.4270833!
        Me.Label427.HyperLink = Nothing
        Me.Label427.Left = 5.004!
        Me.Label427.Name = "Label427"
        Me.Label427.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label427.Tag = ""
        Me.Label427.Text = "The last day the agency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "above will pay for child care is:"
        Me.Label427.Top = 0.469!
        Me.Label427.Width = 1.25!
        '
        'Text438
        '
        Me.Text438.DataField = "LastDayOfService"
        Me.Text438.Height = 0.1666667!
        Me.Text438.Left = 5.159!
        Me.Text438.Name = "Text438"
        Me.Text438.OutputFormat = resources.GetString("Text438.OutputFormat")
        Me.Text438.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Text438.Tag = ""
        Me.Text438.Text = "LastDayOfService"
        Me.Text438.Top = 0.9580001!
        Me.Text438.Width = 0.8125!
        '
        'txtTypeOfChangeOtherDescription
        '
        Me.txtTypeOfChangeOtherDescription.DataField = "TypeOfChangeOtherDescription"
        Me.txtTypeOfChangeOtherDescription.DistinctField = ""
        Me.txtTypeOfChangeOtherDescription.Height = 0.15625!
        Me.txtTypeOfChangeOtherDescription.Left = 3.39225!
        Me.txtTypeOfChangeOtherDescription.Name = "txtTypeOfChangeOtherDescription"
        Me.txtTypeOfChangeOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtTypeOfChangeOtherDescription.SummaryGroup = ""
        Me.txtTypeOfChangeOtherDescription.Tag = ""
        Me.txtTypeOfChangeOtherDescription.Text = "TypeOfChangeOtherDescription"
        Me.txtTypeOfChangeOtherDescription.Top = 0.979!
        Me.txtTypeOfChangeOtherDescription.Width = 1.385417!
        '
        'Line440
        '
        Me.Line440.Height = 0.0!
        Me.Line440.Left = 3.361!
        Me.Line440.LineWeight = 0.0!
        Me.Line440.Name = "Line440"
        Me.Line440.Tag = ""
        Me.Line440.Top = 1.124833!
        Me.Line440.Width = 1.406251!
        Me.Line440.X1 = 3.361!
        Me.Line440.X2 = 4.767251!
        Me.Line440.Y1 = 1.124833!
        Me.Line440.Y2 = 1.124833!
        '
        'Line474
        '
        Me.Line474.Height = 1.594!
        Me.Line474.Left = 7.899!
        Me.Line474.LineWeight = 0.0!
        Me.Line474.Name = "Line474"
        Me.Line474.Tag = ""
        Me.Line474.Top = 0.155!
        Me.Line474.Width = 0.0!
        Me.Line474.X1 = 7.899!
        Me.Line474.X2 = 7.899!
        Me.Line474.Y1 = 0.155!
        Me.Line474.Y2 = 1.749!
        '
        'Label523
        '
        Me.Label523.Height = 0.4166667!
        Me.Label523.HyperLink = Nothing
        Me.Label523.Left = 0.1562167!
        Me.Label523.Name = "Label523"
        Me.Label523.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label523.Tag = ""
        Me.Label523.Text = "If child care is approved for 30 days or " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "less or will end within 30 days" &
    ", no further" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "notice will be sent."
        Me.Label523.Top = 1.333!
        Me.Label523.Width = 2.177083!
        '
        'Line524
        '
        Me.Line524.Height = 1.562!
        Me.Line524.Left = 4.94!
        Me.Line524.LineWeight = 0.0!
        Me.Line524.Name = "Line524"
        Me.Line524.Tag = ""
        Me.Line524.Top = 0.187!
        Me.Line524.Width = 0.0!
        Me.Line524.X1 = 4.94!
        Me.Line524.X2 = 4.94!
        Me.Line524.Y1 = 0.187!
        Me.Line524.Y2 = 1.749!
        '
        'Label526
        '
        Me.Label526.Height = 0.1875!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 6.904344!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: center"
        Me.Label526.Tag = ""
        Me.Label526.Text = "Denial"
        Me.Label526.Top = 0.1875!
        Me.Label526.Width = 0.4375!
        '
        'Label527
        '
        Me.Label527.Height = 0.5!
        Me.Label527.HyperLink = Nothing
        Me.Label527.Left = 6.398!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label527.Tag = ""
        Me.Label527.Text = "The participant's request for child care services has been denied."
        Me.Label527.Top = 0.469!
        Me.Label527.Width = 1.458333!
        '
        'Line529
        '
        Me.Line529.Height = 0.0!
        Me.Line529.Left = 5.034!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 1.1455!
        Me.Line529.Width = 1.083333!
        Me.Line529.X1 = 5.034!
        Me.Line529.X2 = 6.117333!
        Me.Line529.Y1 = 1.1455!
        Me.Line529.Y2 = 1.1455!
        '
        'Label533
        '
        Me.Label533.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label533.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label533.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label533.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label533.Height = 0.1659722!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 6.353667!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label533.Tag = ""
        Me.Label533.Text = "Part-time"
        Me.Label533.Top = 1.094!
        Me.Label533.Visible = False
        Me.Label533.Width = 0.6659721!
        '
        'Label534
        '
        Me.Label534.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label534.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label534.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label534.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label534.Height = 0.1659722!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 6.353667!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label534.Tag = ""
        Me.Label534.Text = "Full-time"
        Me.Label534.Top = 1.260667!
        Me.Label534.Visible = False
        Me.Label534.Width = 0.6659721!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.125!
        Me.CheckBox1.Left = 0.03494995!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.2083!
        Me.CheckBox1.Width = 0.1667!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "LessThan30Days"
        Me.CheckBox2.Height = 0.125!
        Me.CheckBox2.Left = 0.0!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 1.3538!
        Me.CheckBox2.Width = 0.1667!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Change"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 2.63905!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 0.2083!
        Me.CheckBox3.Width = 0.1667!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "ChangeHours"
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 2.868!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 0.469!
        Me.CheckBox4.Width = 0.1667!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "ChangeRate"
        Me.CheckBox5.Height = 0.125!
        Me.CheckBox5.Left = 2.861!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 0.729!
        Me.CheckBox5.Width = 0.1667!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "ChangeOther"
        Me.CheckBox6.Height = 0.125!
        Me.CheckBox6.Left = 2.861!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 0.979!
        Me.CheckBox6.Width = 0.1667!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Terminated"
        Me.CheckBox7.Height = 0.125!
        Me.CheckBox7.Left = 5.00365!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 0.2076!
        Me.CheckBox7.Width = 0.1667!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "Denied"
        Me.CheckBox8.Height = 0.125!
        Me.CheckBox8.Left = 6.42035!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 0.2076!
        Me.CheckBox8.Width = 0.1667!
        '
        'Label407
        '
        Me.Label407.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Height = 0.1875!
        Me.Label407.HyperLink = Nothing
        Me.Label407.Left = 0.00364995!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label407.Tag = ""
        Me.Label407.Text = "TYPE OF ACTION"
        Me.Label407.Top = 0.0!
        Me.Label407.Width = 7.895833!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.00121665!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.833!
        Me.Line1.Width = 7.896!
        Me.Line1.X1 = 0.00121665!
        Me.Line1.X2 = 7.897217!
        Me.Line1.Y1 = 1.833!
        Me.Line1.Y2 = 1.833!
        '
        'Line428
        '
        Me.Line428.Height = 1.812!
        Me.Line428.Left = 0.0!
        Me.Line428.LineWeight = 0.0!
        Me.Line428.Name = "Line428"
        Me.Line428.Tag = ""
        Me.Line428.Top = 0.0!
        Me.Line428.Width = 0.0!
        Me.Line428.X1 = 0.0!
        Me.Line428.X2 = 0.0!
        Me.Line428.Y1 = 0.0!
        Me.Line428.Y2 = 1.812!
        '
        'Label436
        '
        Me.Label436.Height = 0.1979167!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 0.0!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" & _
    " ddo-char-set: 1"
        Me.Label436.Tag = ""
        Me.Label436.Text = "ST1-06 (Provider Notification)"
        Me.Label436.Top = 2.583334!
        Me.Label436.Width = 1.78125!
        '
        'Label431
        '
        Me.Label431.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Height = 0.1875!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 0.0!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "COMMENTS"
        Me.Label431.Top = 1.75!
        Me.Label431.Width = 7.895833!
        '
        'txtNOAText3
        '
        Me.txtNOAText3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText3.DataField = "NOAText3"
        Me.txtNOAText3.Height = 0.6458333!
        Me.txtNOAText3.Left = 0.0!
        Me.txtNOAText3.Name = "txtNOAText3"
        Me.txtNOAText3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 6p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtNOAText3.Tag = ""
        Me.txtNOAText3.Text = "=UCase([NOAText3])"
        Me.txtNOAText3.Top = 1.9375!
        Me.txtNOAText3.Width = 7.895833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label368, Me.Label1, Me.txtProviderName, Me.Label0, Me.Label150, Me.Label346, Me.Label347, Me.txtProviderAddress, Me.Label349, Me.txtProviderCity, Me.Label351, Me.txtProviderZip, Me.Label354, Me.txtAgencyName, Me.Label356, Me.txtAgencyAddress, Me.Label358, Me.txtAgencyCity, Me.Label360, Me.txtAgencyZip, Me.Label363, Me.Label365, Me.Label367, Me.Label390, Me.Label391, Me.Label395, Me.txtAgencyRepresentative, Me.txtAgencyPhone, Me.Label398, Me.txtParticipantName, Me.Label497, Me.Label500, Me.Text501, Me.Line528, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14})
        Me.Header1.DataField = "ProviderID"
        Me.Header1.Height = 2.885833!
        Me.Header1.KeepTogether = True
        Me.Header1.Name = "Header1"
        Me.Header1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label368
        '
        Me.Label368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Height = 1.198333!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.0!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label368.Tag = ""
        Me.Label368.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Type of care"
        Me.Label368.Top = 1.166667!
        Me.Label368.Width = 4.0!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3333333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "  Provider's Name"
        Me.Label1.Top = 0.1666667!
        Me.Label1.Width = 4.0!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.15625!
        Me.txtProviderName.Left = 0.03125!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.3020833!
        Me.txtProviderName.Width = 3.947917!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "PROVIDER INFORMATION"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 4.0!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.1875!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "PARTICIPANT INFORMATION"
        Me.Label150.Top = 2.365!
        Me.Label150.Width = 7.895833!
        '
        'Label346
        '
        Me.Label346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Height = 0.1875!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 4.0!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label346.Tag = ""
        Me.Label346.Text = "AGENCY INFORMATION"
        Me.Label346.Top = 0.0!
        Me.Label346.Width = 3.895833!
        '
        'Label347
        '
        Me.Label347.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Height = 0.3333333!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.0!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label347.Tag = ""
        Me.Label347.Text = "  Address"
        Me.Label347.Top = 0.5!
        Me.Label347.Width = 4.0!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.CanGrow = False
        Me.txtProviderAddress.DataField = "ProviderStreetAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 0.03125!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderStreetAddress"
        Me.txtProviderAddress.Top = 0.6354167!
        Me.txtProviderAddress.Width = 3.947917!
        '
        'Label349
        '
        Me.Label349.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Height = 0.3333333!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 0.0!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label349.Tag = ""
        Me.Label349.Text = "  City"
        Me.Label349.Top = 0.8333333!
        Me.Label349.Width = 2.458333!
        '
        'txtProviderCity
        '
        Me.txtProviderCity.CanGrow = False
        Me.txtProviderCity.DataField = "ProviderCityState"
        Me.txtProviderCity.Height = 0.15625!
        Me.txtProviderCity.Left = 0.03125!
        Me.txtProviderCity.Name = "txtProviderCity"
        Me.txtProviderCity.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderCity.Tag = ""
        Me.txtProviderCity.Text = "ProviderCityState"
        Me.txtProviderCity.Top = 0.96875!
        Me.txtProviderCity.Width = 2.40625!
        '
        'Label351
        '
        Me.Label351.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Height = 0.3333333!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 2.458333!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label351.Tag = ""
        Me.Label351.Text = "  Zip"
        Me.Label351.Top = 0.8333333!
        Me.Label351.Width = 1.541667!
        '
        'txtProviderZip
        '
        Me.txtProviderZip.CanGrow = False
        Me.txtProviderZip.DataField = "ProviderZipCode"
        Me.txtProviderZip.Height = 0.15625!
        Me.txtProviderZip.Left = 2.489583!
        Me.txtProviderZip.Name = "txtProviderZip"
        Me.txtProviderZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderZip.Tag = ""
        Me.txtProviderZip.Text = "=FormatField([ProviderZipCode],""ZipCode"")"
        Me.txtProviderZip.Top = 0.96875!
        Me.txtProviderZip.Width = 1.489583!
        '
        'Label354
        '
        Me.Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Height = 0.3333333!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 4.0!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label354.Tag = ""
        Me.Label354.Text = "  Name"
        Me.Label354.Top = 0.1666667!
        Me.Label354.Width = 3.895833!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.15625!
        Me.txtAgencyName.Left = 4.03125!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.3020833!
        Me.txtAgencyName.Width = 3.84375!
        '
        'Label356
        '
        Me.Label356.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Height = 0.3333333!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.0!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label356.Tag = ""
        Me.Label356.Text = "  Address"
        Me.Label356.Top = 0.5!
        Me.Label356.Width = 3.895833!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.15625!
        Me.txtAgencyAddress.Left = 4.03125!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.6354167!
        Me.txtAgencyAddress.Width = 3.84375!
        '
        'Label358
        '
        Me.Label358.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Height = 0.3333333!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.0!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label358.Tag = ""
        Me.Label358.Text = "  City"
        Me.Label358.Top = 0.8333333!
        Me.Label358.Width = 2.458333!
        '
        'txtAgencyCity
        '
        Me.txtAgencyCity.CanGrow = False
        Me.txtAgencyCity.DataField = "AgencyCityState"
        Me.txtAgencyCity.Height = 0.15625!
        Me.txtAgencyCity.Left = 4.03125!
        Me.txtAgencyCity.Name = "txtAgencyCity"
        Me.txtAgencyCity.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyCity.Tag = ""
        Me.txtAgencyCity.Text = "AgencyCityState" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtAgencyCity.Top = 0.96875!
        Me.txtAgencyCity.Width = 2.40625!
        '
        'Label360
        '
        Me.Label360.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Height = 0.3333333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 6.458333!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label360.Tag = ""
        Me.Label360.Text = "  Zip"
        Me.Label360.Top = 0.8333333!
        Me.Label360.Width = 1.4375!
        '
        'txtAgencyZip
        '
        Me.txtAgencyZip.CanGrow = False
        Me.txtAgencyZip.DataField = "AgencyZipCode"
        Me.txtAgencyZip.Height = 0.15625!
        Me.txtAgencyZip.Left = 6.489583!
        Me.txtAgencyZip.Name = "txtAgencyZip"
        Me.txtAgencyZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyZip.Tag = ""
        Me.txtAgencyZip.Text = "=FormatField([AgencyZipCode],""ZipCode"")"
        Me.txtAgencyZip.Top = 0.96875!
        Me.txtAgencyZip.Width = 1.385417!
        '
        'Label363
        '
        Me.Label363.Height = 0.15625!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 0.1979167!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label363.Tag = ""
        Me.Label363.Text = "Center"
        Me.Label363.Top = 1.541667!
        Me.Label363.Width = 1.385417!
        '
        'Label365
        '
        Me.Label365.Height = 0.15625!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.1979167!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Licensed Family Child Care"
        Me.Label365.Top = 1.75!
        Me.Label365.Width = 1.385417!
        '
        'Label367
        '
        Me.Label367.Height = 0.15625!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.1979167!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label367.Tag = ""
        Me.Label367.Text = "License-Exempt"
        Me.Label367.Top = 1.958333!
        Me.Label367.Width = 1.385417!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.4166667!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 4.0!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  Agency Representative"
        Me.Label390.Top = 1.166667!
        Me.Label390.Width = 2.458333!
        '
        'Label391
        '
        Me.Label391.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Height = 0.4166667!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 6.458333!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label391.Tag = ""
        Me.Label391.Text = "  Telephone No."
        Me.Label391.Top = 1.166667!
        Me.Label391.Width = 1.4375!
        '
        'Label395
        '
        Me.Label395.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Height = 0.7816669!
        Me.Label395.HyperLink = Nothing
        Me.Label395.Left = 4.0!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label395.Tag = ""
        Me.Label395.Text = "  Signature"
        Me.Label395.Top = 1.583333!
        Me.Label395.Width = 3.895833!
        '
        'txtAgencyRepresentative
        '
        Me.txtAgencyRepresentative.CanGrow = False
        Me.txtAgencyRepresentative.DataField = "AgencyRepresentative"
        Me.txtAgencyRepresentative.Height = 0.15625!
        Me.txtAgencyRepresentative.Left = 4.03125!
        Me.txtAgencyRepresentative.Name = "txtAgencyRepresentative"
        Me.txtAgencyRepresentative.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyRepresentative.Tag = ""
        Me.txtAgencyRepresentative.Text = "AgencyRepresentative"
        Me.txtAgencyRepresentative.Top = 1.333333!
        Me.txtAgencyRepresentative.Width = 2.40625!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "FormattedAgencyPhone"
        Me.txtAgencyPhone.Height = 0.15625!
        Me.txtAgencyPhone.Left = 6.479167!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.333333!
        Me.txtAgencyPhone.Width = 1.395833!
        '
        'Label398
        '
        Me.Label398.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Height = 0.3333333!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 0.0!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label398.Tag = ""
        Me.Label398.Text = "  Participant Name"
        Me.Label398.Top = 2.5525!
        Me.Label398.Width = 3.083333!
        '
        'txtParticipantName
        '
        Me.txtParticipantName.CanGrow = False
        Me.txtParticipantName.DataField = "ParticipantName"
        Me.txtParticipantName.Height = 0.15625!
        Me.txtParticipantName.Left = 0.03125!
        Me.txtParticipantName.Name = "txtParticipantName"
        Me.txtParticipantName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtParticipantName.Tag = ""
        Me.txtParticipantName.Text = "ParticipantName"
        Me.txtParticipantName.Top = 2.687916!
        Me.txtParticipantName.Width = 3.010417!
        '
        'Label497
        '
        Me.Label497.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label497.Height = 0.3333333!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 3.083333!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label497.Tag = ""
        Me.Label497.Text = "  Case Number"
        Me.Label497.Top = 2.5525!
        Me.Label497.Width = 1.75!
        '
        'Label500
        '
        Me.Label500.Height = 0.15625!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 5.072917!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label500.Tag = ""
        Me.Label500.Text = "Check here if participant is on a variable schedule"
        Me.Label500.Top = 2.656666!
        Me.Label500.Width = 2.5625!
        '
        'Text501
        '
        Me.Text501.DataField = "CaseNumberPID"
        Me.Text501.Height = 0.1555556!
        Me.Text501.Left = 3.125!
        Me.Text501.Name = "Text501"
        Me.Text501.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text501.Tag = ""
        Me.Text501.Text = "=[CaseNumber] & ""-"" & [PID]"
        Me.Text501.Top = 2.687916!
        Me.Text501.Width = 1.541667!
        '
        'Line528
        '
        Me.Line528.Height = 0.332638!
        Me.Line528.Left = 7.895139!
        Me.Line528.LineWeight = 0.0!
        Me.Line528.Name = "Line528"
        Me.Line528.Tag = ""
        Me.Line528.Top = 2.5525!
        Me.Line528.Width = 0.0!
        Me.Line528.X1 = 7.895139!
        Me.Line528.X2 = 7.895139!
        Me.Line528.Y1 = 2.5525!
        Me.Line528.Y2 = 2.885138!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "Variable"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 4.9!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 2.658333!
        Me.CheckBox11.Width = 0.1667!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "LicenseFamilyChildCare"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.02!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 1.74!
        Me.CheckBox12.Width = 0.1667!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "LicensedCenter"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.021!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 1.531!
        Me.CheckBox13.Width = 0.1667!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "LicenseExempt"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.02!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 1.95!
        Me.CheckBox14.Width = 0.1667!
        '
        'Footer1
        '
        Me.Footer1.Height = 0.0!
        Me.Footer1.Name = "Footer1"
        '
        'Header2
        '
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label406, Me.Label66, Me.Label67, Me.Label78, Me.Label76, Me.Label79, Me.Label503, Me.Label506})
        Me.Header2.Height = 0.6458334!
        Me.Header2.Name = "Header2"
        Me.Header2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label406
        '
        Me.Label406.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Height = 0.1875!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.0!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label406.Tag = "skip"
        Me.Label406.Text = "CHILD INFORMATION"
        Me.Label406.Top = 0.0!
        Me.Label406.Width = 7.895833!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.45!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child's Name"
        Me.Label66.Top = 0.1875!
        Me.Label66.Width = 1.625!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.45!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.625!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center"
        Me.Label67.Tag = ""
        Me.Label67.Text = " Child's" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Birth"
        Me.Label67.Top = 0.1875!
        Me.Label67.Width = 0.75!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.45!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.375!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Start Date -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Date"
        Me.Label78.Top = 0.1875!
        Me.Label78.Width = 0.6666667!
        '
        'Label76
        '
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.45!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.041667!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Days of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Care"
        Me.Label76.Top = 0.1875!
        Me.Label76.Width = 1.25!
        '
        'Label79
        '
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.45!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.958333!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center"
        Me.Label79.Tag = ""
        Me.Label79.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Approved Payment Rate(s)"
        Me.Label79.Top = 0.1875!
        Me.Label79.Width = 1.916667!
        '
        'Label503
        '
        Me.Label503.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Height = 0.45!
        Me.Label503.HyperLink = Nothing
        Me.Label503.Left = 4.291667!
        Me.Label503.Name = "Label503"
        Me.Label503.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center"
        Me.Label503.Tag = ""
        Me.Label503.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per Week"
        Me.Label503.Top = 0.1875!
        Me.Label503.Width = 0.6666667!
        '
        'Label506
        '
        Me.Label506.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Height = 0.45!
        Me.Label506.HyperLink = Nothing
        Me.Label506.Left = 6.872917!
        Me.Label506.Name = "Label506"
        Me.Label506.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center"
        Me.Label506.Tag = ""
        Me.Label506.Text = " Other" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Approved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fixed Fees"
        Me.Label506.Top = 0.1875!
        Me.Label506.Width = 1.022917!
        '
        'Footer2
        '
        Me.Footer2.Height = 0.0!
        Me.Footer2.Name = "Footer2"
        Me.Footer2.Visible = False
        '
        'noaPageHeader
        '
        Me.noaPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label317, Me.Label318, Me.Label489, Me.Label491, Me.Label493, Me.Text494, Me.Line496, Me.txtNOAText, Me.txtNOAText2, Me.CheckBox9, Me.CheckBox10})
        Me.noaPageHeader.DataField = "ProviderGroup"
        Me.noaPageHeader.Height = 1.458333!
        Me.noaPageHeader.Name = "noaPageHeader"
        Me.noaPageHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.02326655!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "CalWORKs Stage 1 Child Care"
        Me.Label4.Top = 0.1666667!
        Me.Label4.Width = 7.84375!
        '
        'Label317
        '
        Me.Label317.Height = 0.1666667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.02326655!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label317.Tag = ""
        Me.Label317.Text = "Provider Notification"
        Me.Label317.Top = 0.4166667!
        Me.Label317.Width = 7.84375!
        '
        'Label318
        '
        Me.Label318.Height = 0.1979167!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 2.268405!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Child Care Approval/Change/Termination/Denial"
        Me.Label318.Top = 0.5833333!
        Me.Label318.Width = 3.291667!
        '
        'Label489
        '
        Me.Label489.Height = 0.2083333!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 4.3566!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label489.Tag = ""
        Me.Label489.Text = "Notice:"
        Me.Label489.Top = 1.177083!
        Me.Label489.Width = 0.5833333!
        '
        'Label491
        '
        Me.Label491.Height = 0.2083333!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 5.182989!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Mailed"
        Me.Label491.Top = 1.177083!
        Me.Label491.Width = 0.5625!
        '
        'Label493
        '
        Me.Label493.Height = 0.2083333!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 5.971183!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Date Given:"
        Me.Label493.Top = 1.177083!
        Me.Label493.Width = 0.77!
        '
        'Text494
        '
        Me.Text494.DataField = "GiveDate"
        Me.Text494.Height = 0.2083333!
        Me.Text494.Left = 6.814933!
        Me.Text494.Name = "Text494"
        Me.Text494.OutputFormat = resources.GetString("Text494.OutputFormat")
        Me.Text494.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-" & _
    "char-set: 1"
        Me.Text494.Tag = ""
        Me.Text494.Text = "GiveDate"
        Me.Text494.Top = 1.177083!
        Me.Text494.Width = 0.9583333!
        '
        'Line496
        '
        Me.Line496.Height = 0.0!
        Me.Line496.Left = 6.7316!
        Me.Line496.LineWeight = 0.0!
        Me.Line496.Name = "Line496"
        Me.Line496.Tag = ""
        Me.Line496.Top = 1.385417!
        Me.Line496.Width = 1.125!
        Me.Line496.X1 = 6.7316!
        Me.Line496.X2 = 7.8566!
        Me.Line496.Y1 = 1.385417!
        Me.Line496.Y2 = 1.385417!
        '
        'txtNOAText
        '
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 1.4375!
        Me.txtNOAText.Left = 0.04409989!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNOAText.Tag = ""
        Me.txtNOAText.Text = "=UCase([NOAText])"
        Me.txtNOAText.Top = 0.02083333!
        Me.txtNOAText.Width = 2.229167!
        '
        'txtNOAText2
        '
        Me.txtNOAText2.DataField = "NOAText2"
        Me.txtNOAText2.Height = 1.125!
        Me.txtNOAText2.Left = 5.6066!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNOAText2.Tag = ""
        Me.txtNOAText2.Text = "=UCase([NOAText2])"
        Me.txtNOAText2.Top = 0.0!
        Me.txtNOAText2.Width = 2.270833!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "Mailed"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 5.023267!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 1.2!
        Me.CheckBox9.Width = 0.1667!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "Given"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 5.814966!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 1.2!
        Me.CheckBox10.Width = 0.1667!
        '
        'noaPageFooter
        '
        Me.noaPageFooter.Height = 0.0!
        Me.noaPageFooter.KeepTogether = True
        Me.noaPageFooter.Name = "noaPageFooter"
        Me.noaPageFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST106
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST106]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.454!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.275!
        Me.PageSettings.Margins.Top = 0.434!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.912167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.noaPageHeader)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.noaPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartStopDates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeesString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRowNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text438, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeOfChangeOtherDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyRepresentative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParticipantName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
