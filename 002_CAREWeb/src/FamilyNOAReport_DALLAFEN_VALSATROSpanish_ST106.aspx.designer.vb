Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtApprovedPaymentRates = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text546 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeesString = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRowNum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label543 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text544 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text547 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text548 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line428 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label503 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label506 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.NoaPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.NoaPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label549 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label526 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label523 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label425 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line411 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line412 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label427 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOAText3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text438 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeOfChangeOtherDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line440 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line474 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line524 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label527 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeesString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRowNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeOfChangeOtherDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        CType(Me.PageHeader, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        CType(Me.Detail1, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.White
        CType(Me.Detail1, GrapeCity.ActiveReports.SectionReportModel.Section).CanGrow = False
        CType(Me.Detail1, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtApprovedPaymentRates, Me.Label541, Me.Text546, Me.txtChildName, Me.txtBirthDate, Me.txtStartStopDate, Me.txtDayString, Me.txtHoursPaymentType, Me.txtFeesString, Me.txtRowNum, Me.Label543, Me.Text544, Me.Text547, Me.Text548, Me.Label540, Me.Label542})
        Me.Detail1.Height = 0.5836667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtApprovedPaymentRates
        '
        Me.txtApprovedPaymentRates.BackColor = System.Drawing.Color.White
        Me.txtApprovedPaymentRates.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApprovedPaymentRates.Height = 0.5826389!
        Me.txtApprovedPaymentRates.Left = 4.333!
        Me.txtApprovedPaymentRates.Name = "txtApprovedPaymentRates"
        Me.txtApprovedPaymentRates.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.txtApprovedPaymentRates.Tag = ""
        Me.txtApprovedPaymentRates.Top = 0.001!
        Me.txtApprovedPaymentRates.Width = 2.775!
        '
        'Label541
        '
        Me.Label541.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label541.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label541.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label541.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label541.Height = 0.291!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 5.706!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Tarifa por" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "día ______________________"
        Me.Label541.Top = 0!
        Me.Label541.Width = 1.394!
        '
        'Text546
        '
        Me.Text546.DataField = "DayRate"
        Me.Text546.Height = 0.1666667!
        Me.Text546.Left = 5.872!
        Me.Text546.Name = "Text546"
        Me.Text546.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right; ddo-char-se" & _
    "t: 1"
        Me.Text546.Tag = ""
        Me.Text546.Text = "DayRate"
        Me.Text546.Top = 0.083!
        Me.Text546.Width = 1.138!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.5833333!
        Me.txtChildName.Left = 0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: center"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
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
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: center"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0!
        Me.txtBirthDate.Width = 0.75!
        '
        'txtStartStopDate
        '
        Me.txtStartStopDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartStopDate.DataField = "StartStopDates"
        Me.txtStartStopDate.Height = 0.5833333!
        Me.txtStartStopDate.Left = 2.375!
        Me.txtStartStopDate.Name = "txtStartStopDate"
        Me.txtStartStopDate.OutputFormat = resources.GetString("txtStartStopDate.OutputFormat")
        Me.txtStartStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: center"
        Me.txtStartStopDate.Tag = ""
        Me.txtStartStopDate.Text = "=[StartDate] & "" - "" & [StopDate]"
        Me.txtStartStopDate.Top = 0!
        Me.txtStartStopDate.Width = 0.6666667!
        '
        'txtDayString
        '
        Me.txtDayString.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayString.DataField = "DaysOfCare"
        Me.txtDayString.Height = 0.583!
        Me.txtDayString.Left = 3.041667!
        Me.txtDayString.Name = "txtDayString"
        Me.txtDayString.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "7pt; font-weight: normal; text-align: center"
        Me.txtDayString.Tag = ""
        Me.txtDayString.Text = "=[DayString]"
        Me.txtDayString.Top = 0!
        Me.txtDayString.Width = 0.749!
        '
        'txtHoursPaymentType
        '
        Me.txtHoursPaymentType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursPaymentType.DataField = "HoursOfCare"
        Me.txtHoursPaymentType.Height = 0.5833333!
        Me.txtHoursPaymentType.Left = 3.791!
        Me.txtHoursPaymentType.Name = "txtHoursPaymentType"
        Me.txtHoursPaymentType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "7pt; font-weight: normal; text-align: center"
        Me.txtHoursPaymentType.Tag = ""
        Me.txtHoursPaymentType.Text = "=[HoursPaymentType]"
        Me.txtHoursPaymentType.Top = 0!
        Me.txtHoursPaymentType.Width = 0.542!
        '
        'txtFeesString
        '
        Me.txtFeesString.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFeesString.DataField = "FeesString"
        Me.txtFeesString.Height = 0.583!
        Me.txtFeesString.Left = 7.108!
        Me.txtFeesString.Name = "txtFeesString"
        Me.txtFeesString.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" & _
    "align: center"
        Me.txtFeesString.Tag = ""
        Me.txtFeesString.Text = "FeesString"
        Me.txtFeesString.Top = 0!
        Me.txtFeesString.Width = 0.7929997!
        '
        'txtRowNum
        '
        Me.txtRowNum.Height = 0.1666667!
        Me.txtRowNum.Left = 0!
        Me.txtRowNum.Name = "txtRowNum"
        Me.txtRowNum.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtRowNum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtRowNum.Tag = "skip"
        Me.txtRowNum.Text = "=1"
        Me.txtRowNum.Top = 0!
        Me.txtRowNum.Visible = False
        Me.txtRowNum.Width = 0.2916667!
        '
        'Label543
        '
        Me.Label543.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label543.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label543.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label543.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label543.Height = 0.2916667!
        Me.Label543.HyperLink = Nothing
        Me.Label543.Left = 5.707!
        Me.Label543.Name = "Label543"
        Me.Label543.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label543.Tag = ""
        Me.Label543.Text = "Tarifa Por" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mes______________________________"
        Me.Label543.Top = 0.292!
        Me.Label543.Width = 1.401!
        '
        'Text544
        '
        Me.Text544.DataField = "HourRate"
        Me.Text544.Height = 0.1666667!
        Me.Text544.Left = 4.554!
        Me.Text544.Name = "Text544"
        Me.Text544.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right; ddo-char-se" & _
    "t: 1"
        Me.Text544.Tag = ""
        Me.Text544.Text = "HourRate"
        Me.Text544.Top = 0.083!
        Me.Text544.Width = 1.048!
        '
        'Text547
        '
        Me.Text547.DataField = "MonthRate"
        Me.Text547.Height = 0.1666667!
        Me.Text547.Left = 5.916!
        Me.Text547.Name = "Text547"
        Me.Text547.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right; ddo-char-se" & _
    "t: 1"
        Me.Text547.Tag = ""
        Me.Text547.Text = "MonthRate"
        Me.Text547.Top = 0.375!
        Me.Text547.Width = 1.094!
        '
        'Text548
        '
        Me.Text548.DataField = "WeekRate"
        Me.Text548.Height = 0.167!
        Me.Text548.Left = 4.711!
        Me.Text548.Name = "Text548"
        Me.Text548.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right; ddo-char-se" & _
    "t: 1"
        Me.Text548.Tag = ""
        Me.Text548.Text = "WeekRate"
        Me.Text548.Top = 0.375!
        Me.Text548.Width = 0.8910003!
        '
        'Label540
        '
        Me.Label540.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Height = 0.2916667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 4.333!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Tarifa por" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hora_____________________________"
        Me.Label540.Top = 0!
        Me.Label540.Width = 1.373!
        '
        'Label542
        '
        Me.Label542.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label542.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label542.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label542.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label542.Height = 0.2916667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 4.333!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Tarifa por" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "semana _________________"
        Me.Label542.Top = 0.291!
        Me.Label542.Width = 1.373!
        '
        'PageFooter
        '
        CType(Me.PageFooter, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line428
        '
        Me.Line428.Height = 1.9!
        Me.Line428.Left = 0!
        Me.Line428.LineWeight = 0!
        Me.Line428.Name = "Line428"
        Me.Line428.Tag = ""
        Me.Line428.Top = 0!
        Me.Line428.Width = 0!
        Me.Line428.X1 = 0!
        Me.Line428.X2 = 0!
        Me.Line428.Y1 = 0!
        Me.Line428.Y2 = 1.9!
        '
        'ReportHeader
        '
        CType(Me.ReportHeader, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.White
        CType(Me.ReportHeader, GrapeCity.ActiveReports.SectionReportModel.Section).CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        CType(Me.ReportFooter, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.White
        CType(Me.ReportFooter, GrapeCity.ActiveReports.SectionReportModel.Section).CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Header1
        '
        CType(Me.Header1, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label368, Me.Label1, Me.txtProviderName, Me.Label0, Me.Label150, Me.Label346, Me.Label347, Me.txtProviderAddress, Me.Label349, Me.txtProviderCity, Me.Label351, Me.txtProviderZip, Me.Label354, Me.txtAgencyName, Me.Label356, Me.txtAgencyAddress, Me.Label358, Me.txtAgencyCity, Me.Label360, Me.txtAgencyZip, Me.Label363, Me.Label365, Me.Label367, Me.Label390, Me.Label391, Me.Label395, Me.txtAgencyRepresentative, Me.txtAgencyPhone, Me.Label398, Me.txtParticipantName, Me.Label497, Me.Label500, Me.Text501, Me.Line528, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14})
        Me.Header1.DataField = "ProviderID"
        Me.Header1.Height = 2.6875!
        Me.Header1.Name = "Header1"
        Me.Header1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label368
        '
        Me.Label368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Height = 1.0!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Tipo de cuidado:"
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
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" & _
    "t; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "  Nombre del proveedor"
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
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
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
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
    " bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "INFORMACIÓN DEL PROVEEDOR"
        Me.Label0.Top = 0!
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
        Me.Label150.Left = 0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
    " bold; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "INFORMACIÓN DEL PARTICIPANTE"
        Me.Label150.Top = 2.166667!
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
        Me.Label346.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
    " bold; text-align: center"
        Me.Label346.Tag = ""
        Me.Label346.Text = "INFORMACIÓN DE LA AGENCIA"
        Me.Label346.Top = 0!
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
        Me.Label347.Left = 0!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "  Dirección"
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
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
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
        Me.Label349.Left = 0!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label349.Tag = ""
        Me.Label349.Text = "  Ciudad"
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
        Me.txtProviderCity.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
        Me.txtProviderCity.Tag = ""
        Me.txtProviderCity.Text = "ProviderCityState" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.Label351.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label351.Tag = ""
        Me.Label351.Text = "  Código postal"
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
        Me.txtProviderZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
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
        Me.Label354.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label354.Tag = ""
        Me.Label354.Text = "  Nombre"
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
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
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
        Me.Label356.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "  Dirección"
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
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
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
        Me.Label358.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "  Ciudad"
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
        Me.txtAgencyCity.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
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
        Me.Label360.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "  Código postal"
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
        Me.txtAgencyZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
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
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "Centro"
        Me.Label363.Top = 1.541667!
        Me.Label363.Width = 1.385417!
        '
        'Label365
        '
        Me.Label365.Height = 0.1666667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.1979167!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Cuidado infantil en un hogar con licencia"
        Me.Label365.Top = 1.75!
        Me.Label365.Width = 2.1875!
        '
        'Label367
        '
        Me.Label367.Height = 0.15625!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.1979167!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label367.Tag = ""
        Me.Label367.Text = "Exento de licencia"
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
        Me.Label390.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  Representante de la agencia"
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
        Me.Label391.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label391.Tag = ""
        Me.Label391.Text = "  No. de teléfono"
        Me.Label391.Top = 1.166667!
        Me.Label391.Width = 1.4375!
        '
        'Label395
        '
        Me.Label395.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Height = 0.5833333!
        Me.Label395.HyperLink = Nothing
        Me.Label395.Left = 4.0!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label395.Tag = ""
        Me.Label395.Text = "  Firma"
        Me.Label395.Top = 1.583333!
        Me.Label395.Width = 3.895833!
        '
        'txtAgencyRepresentative
        '
        Me.txtAgencyRepresentative.CanGrow = False
        Me.txtAgencyRepresentative.DataField = "AgencyRepresentative"
        Me.txtAgencyRepresentative.Height = 0.15625!
        Me.txtAgencyRepresentative.Left = 4.041667!
        Me.txtAgencyRepresentative.Name = "txtAgencyRepresentative"
        Me.txtAgencyRepresentative.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyRepresentative.Tag = ""
        Me.txtAgencyRepresentative.Text = "AgencyRepresentative"
        Me.txtAgencyRepresentative.Top = 1.416667!
        Me.txtAgencyRepresentative.Width = 2.40625!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "FormattedAgencyPhone"
        Me.txtAgencyPhone.Height = 0.15625!
        Me.txtAgencyPhone.Left = 6.479167!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.415972!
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
        Me.Label398.Left = 0!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label398.Tag = ""
        Me.Label398.Text = " Nombre del participante:"
        Me.Label398.Top = 2.354167!
        Me.Label398.Width = 3.083333!
        '
        'txtParticipantName
        '
        Me.txtParticipantName.CanGrow = False
        Me.txtParticipantName.DataField = "ParticipantName"
        Me.txtParticipantName.Height = 0.15625!
        Me.txtParticipantName.Left = 0.03125!
        Me.txtParticipantName.Name = "txtParticipantName"
        Me.txtParticipantName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
    "8pt; font-weight: normal; text-align: left"
        Me.txtParticipantName.Tag = ""
        Me.txtParticipantName.Text = "ParticipantName"
        Me.txtParticipantName.Top = 2.489583!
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
        Me.Label497.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label497.Tag = ""
        Me.Label497.Text = " Número del caso:"
        Me.Label497.Top = 2.354167!
        Me.Label497.Width = 1.75!
        '
        'Label500
        '
        Me.Label500.Height = 0.1666667!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 5.072917!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
        Me.Label500.Tag = ""
        Me.Label500.Text = "Marque aquí si el participante está en un horario variable"
        Me.Label500.Top = 2.458333!
        Me.Label500.Width = 2.760417!
        '
        'Text501
        '
        Me.Text501.CanGrow = False
        Me.Text501.DataField = "CaseNumberPID"
        Me.Text501.Height = 0.1555556!
        Me.Text501.Left = 3.125!
        Me.Text501.Name = "Text501"
        Me.Text501.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
        Me.Text501.Tag = ""
        Me.Text501.Text = "=[CaseNumber] & ""-"" & [PID]"
        Me.Text501.Top = 2.489583!
        Me.Text501.Width = 1.541667!
        '
        'Line528
        '
        Me.Line528.Height = 0.332638!
        Me.Line528.Left = 7.895139!
        Me.Line528.LineWeight = 0!
        Me.Line528.Name = "Line528"
        Me.Line528.Tag = ""
        Me.Line528.Top = 2.354167!
        Me.Line528.Width = 0!
        Me.Line528.X1 = 7.895139!
        Me.Line528.X2 = 7.895139!
        Me.Line528.Y1 = 2.354167!
        Me.Line528.Y2 = 2.686805!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "Variable"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 4.9167!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox1"
        Me.CheckBox11.Top = 2.46!
        Me.CheckBox11.Width = 0.1667!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "LicenseFamilyChildCare"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.005000114!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 1.75!
        Me.CheckBox12.Width = 0.1667!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "LicensedCenter"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.006000042!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 1.541!
        Me.CheckBox13.Width = 0.1667!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "LicenseExempt"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.005000114!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 1.96!
        Me.CheckBox14.Width = 0.1667!
        '
        'Footer1
        '
        Me.Footer1.Height = 0!
        Me.Footer1.Name = "Footer1"
        Me.Footer1.Visible = False
        '
        'Header2
        '
        CType(Me.Header2, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label406, Me.Label66, Me.Label67, Me.Label76, Me.Label78, Me.Label79, Me.Label503, Me.Label506})
        Me.Header2.Height = 0.8020834!
        Me.Header2.Name = "Header2"
        '
        'Label406
        '
        Me.Label406.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Height = 0.1875!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
    " bold; text-align: center"
        Me.Label406.Tag = ""
        Me.Label406.Text = "INFORMACIÓN DEL NIÑO"
        Me.Label406.Top = 0!
        Me.Label406.Width = 7.895833!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.6041667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label66.Tag = ""
        Me.Label66.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nombre del niño"
        Me.Label66.Top = 0.1875!
        Me.Label66.Width = 1.625!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.6041667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.625!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Fecha de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nacimiento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "niño"
        Me.Label67.Top = 0.1875!
        Me.Label67.Width = 0.75!
        '
        'Label76
        '
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.6045001!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.041667!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Días del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cuidado"
        Me.Label76.Top = 0.1875!
        Me.Label76.Width = 0.749!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.6041667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.375!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Fecha de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inicio -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fecha de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conclusíon"
        Me.Label78.Top = 0.1875!
        Me.Label78.Width = 0.6666667!
        '
        'Label79
        '
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.6041667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.333!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label79.Tag = ""
        Me.Label79.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tarifa(s) de pago aprobado"
        Me.Label79.Top = 0.187!
        Me.Label79.Width = 2.775!
        '
        'Label503
        '
        Me.Label503.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label503.Height = 0.6041667!
        Me.Label503.HyperLink = Nothing
        Me.Label503.Left = 3.791!
        Me.Label503.Name = "Label503"
        Me.Label503.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label503.Tag = ""
        Me.Label503.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Horas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por semana"
        Me.Label503.Top = 0.1875!
        Me.Label503.Width = 0.542!
        '
        'Label506
        '
        Me.Label506.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label506.Height = 0.604!
        Me.Label506.HyperLink = Nothing
        Me.Label506.Left = 7.108!
        Me.Label506.Name = "Label506"
        Me.Label506.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: center"
        Me.Label506.Tag = ""
        Me.Label506.Text = "Otros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cargos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rígidas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aprobados"
        Me.Label506.Top = 0.187!
        Me.Label506.Width = 0.7929997!
        '
        'Footer2
        '
        Me.Footer2.Height = 0!
        Me.Footer2.Name = "Footer2"
        Me.Footer2.Visible = False
        '
        'NoaPageHeader
        '
        CType(Me.NoaPageHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label317, Me.Label318, Me.Label489, Me.Label491, Me.Label493, Me.Text494, Me.Line496, Me.txtNOAText, Me.txtNOAText2, Me.CheckBox1, Me.CheckBox2})
        Me.NoaPageHeader.DataField = "ProviderGroup"
        Me.NoaPageHeader.Height = 1.416667!
        Me.NoaPageHeader.Name = "NoaPageHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.02291965!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" & _
    "xt-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Cuidado Infantil de CalWORKs Etapa 1"
        Me.Label4.Top = 0!
        Me.Label4.Width = 7.84375!
        '
        'Label317
        '
        Me.Label317.Height = 0.1666667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.02291965!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label317.Tag = ""
        Me.Label317.Text = "Notificación al Proveedor"
        Me.Label317.Top = 0.25!
        Me.Label317.Width = 7.84375!
        '
        'Label318
        '
        Me.Label318.Height = 0.1979167!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 1.893059!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" & _
    "xt-align: center"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Aprobación/Cambio/Terminación/Negación de Cuidado Infantil"
        Me.Label318.Top = 0.4166667!
        Me.Label318.Width = 4.041667!
        '
        'Label489
        '
        Me.Label489.Height = 0.1875!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 3.059725!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label489.Tag = ""
        Me.Label489.Text = "Notificación:"
        Me.Label489.Top = 1.208333!
        Me.Label489.Width = 0.8020833!
        '
        'Label491
        '
        Me.Label491.Height = 0.1875!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 4.049309!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Enviada por correo"
        Me.Label491.Top = 1.208333!
        Me.Label491.Width = 1.208333!
        '
        'Label493
        '
        Me.Label493.Height = 0.1875!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 5.507642!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Fecha de entrega:"
        Me.Label493.Top = 1.208333!
        Me.Label493.Width = 1.166667!
        '
        'Text494
        '
        Me.Text494.DataField = "GiveDate"
        Me.Text494.Height = 0.2083333!
        Me.Text494.Left = 6.809725!
        Me.Text494.Name = "Text494"
        Me.Text494.OutputFormat = resources.GetString("Text494.OutputFormat")
        Me.Text494.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.Text494.Tag = ""
        Me.Text494.Text = "GiveDate"
        Me.Text494.Top = 1.208333!
        Me.Text494.Width = 0.9583333!
        '
        'Line496
        '
        Me.Line496.Height = 0!
        Me.Line496.Left = 6.726392!
        Me.Line496.LineWeight = 0!
        Me.Line496.Name = "Line496"
        Me.Line496.Tag = ""
        Me.Line496.Top = 1.416667!
        Me.Line496.Width = 1.125!
        Me.Line496.X1 = 6.726392!
        Me.Line496.X2 = 7.851392!
        Me.Line496.Y1 = 1.416667!
        Me.Line496.Y2 = 1.416667!
        '
        'txtNOAText
        '
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 1.375!
        Me.txtNOAText.Left = 0.01805854!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtNOAText.Tag = ""
        Me.txtNOAText.Text = "=UCase([NOAText])"
        Me.txtNOAText.Top = 0!
        Me.txtNOAText.Width = 1.958333!
        '
        'txtNOAText2
        '
        Me.txtNOAText2.DataField = "NOAText2"
        Me.txtNOAText2.Height = 1.166667!
        Me.txtNOAText2.Left = 5.872225!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtNOAText2.Tag = ""
        Me.txtNOAText2.Text = "=UCase([NOAText2])"
        Me.txtNOAText2.Top = 0!
        Me.txtNOAText2.Width = 2.010417!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "Mailed"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 3.893059!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 1.22!
        Me.CheckBox1.Width = 0.1667!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Given"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 5.351358!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 1.22!
        Me.CheckBox2.Width = 0.1667!
        '
        'NoaPageFooter
        '
        CType(Me.NoaPageFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label549, Me.CheckBox8, Me.CheckBox3, Me.CheckBox4, Me.CheckBox10, Me.Label526, Me.Label417, Me.Label415, Me.Label409, Me.Label407, Me.Label523, Me.Label436, Me.Label425, Me.Label410, Me.Line411, Me.Line412, Me.Label419, Me.Label421, Me.Label427, Me.Label431, Me.txtNOAText3, Me.Text438, Me.txtTypeOfChangeOtherDescription, Me.Line440, Me.Line474, Me.Line524, Me.Label527, Me.Line529, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox9, Me.Line428})
        Me.NoaPageFooter.Height = 2.9375!
        Me.NoaPageFooter.KeepTogether = True
        Me.NoaPageFooter.Name = "NoaPageFooter"
        Me.NoaPageFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.NoaPageFooter.PrintAtBottom = True
        '
        'Label549
        '
        Me.Label549.Height = 0.1979167!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 2.5!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label549.Tag = ""
        Me.Label549.Text = "(Rev. 6/10)"
        Me.Label549.Top = 2.733!
        Me.Label549.Width = 1.614583!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "InitialApproval"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 0.0337333!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 0.19!
        Me.CheckBox8.Width = 0.1667!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Change"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 2.637833!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 0.19!
        Me.CheckBox3.Width = 0.1667!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Terminated"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 5.052433!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 0.19!
        Me.CheckBox4.Width = 0.1667!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "Denied"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 6.419133!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 0.187!
        Me.CheckBox10.Width = 0.1667!
        '
        'Label526
        '
        Me.Label526.Height = 0.1875!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 6.382294!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label526.Tag = ""
        Me.Label526.Text = "Negación"
        Me.Label526.Top = 0.1875!
        Me.Label526.Width = 1.458333!
        '
        'Label417
        '
        Me.Label417.Height = 0.1875!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 5.041322!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Terminación"
        Me.Label417.Top = 0.1875!
        Me.Label417.Width = 1.260417!
        '
        'Label415
        '
        Me.Label415.Height = 0.3541667!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 2.585767!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label415.Tag = ""
        Me.Label415.Text = "      Reautorización/Extensión/Cambio"
        Me.Label415.Top = 0.1875!
        Me.Label415.Width = 2.291667!
        '
        'Label409
        '
        Me.Label409.Height = 0.1875!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0.04479441!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label409.Tag = ""
        Me.Label409.Text = "Aprobación de Cuidado Infantil"
        Me.Label409.Top = 0.1875!
        Me.Label409.Width = 2.458333!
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
        Me.Label407.Left = 0.0024333!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
    " bold; text-align: center"
        Me.Label407.Tag = ""
        Me.Label407.Text = "TIPO DE ACCIÓN"
        Me.Label407.Top = 0!
        Me.Label407.Width = 7.895833!
        '
        'Label523
        '
        Me.Label523.Height = 0.41!
        Me.Label523.HyperLink = Nothing
        Me.Label523.Left = 0.2002167!
        Me.Label523.Name = "Label523"
        Me.Label523.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
    "nt-weight: normal; text-align: left"
        Me.Label523.Tag = ""
        Me.Label523.Text = "Si el cuidado infantil es aprobado por 30 días o menos o termina en 30 días, ya no" & _
    " se le enviará otra notificación."
        Me.Label523.Top = 1.467!
        Me.Label523.Width = 2.302083!
        '
        'Label436
        '
        Me.Label436.Height = 0.1979167!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 0!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label436.Tag = ""
        Me.Label436.Text = "ST1-06 (Provider Notification) SPANISH"
        Me.Label436.Top = 2.733!
        Me.Label436.Width = 2.458333!
        '
        'Label425
        '
        Me.Label425.Height = 0.2291667!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 3.033683!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label425.Tag = ""
        Me.Label425.Text = "Otro:"
        Me.Label425.Top = 1.354167!
        Me.Label425.Width = 1.802083!
        '
        'Label410
        '
        Me.Label410.Height = 1.05!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 0.04409998!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label410.Tag = ""
        Me.Label410.Text = resources.GetString("Label410.Text")
        Me.Label410.Top = 0.4166667!
        Me.Label410.Width = 2.458333!
        '
        'Line411
        '
        Me.Line411.Height = 1.7125!
        Me.Line411.Left = 2.544!
        Me.Line411.LineWeight = 0!
        Me.Line411.Name = "Line411"
        Me.Line411.Tag = ""
        Me.Line411.Top = 0.1875!
        Me.Line411.Width = 0.0001001358!
        Me.Line411.X1 = 2.5441!
        Me.Line411.X2 = 2.544!
        Me.Line411.Y1 = 0.1875!
        Me.Line411.Y2 = 1.9!
        '
        'Line412
        '
        Me.Line412.Height = 1.7125!
        Me.Line412.Left = 6.335667!
        Me.Line412.LineWeight = 0!
        Me.Line412.Name = "Line412"
        Me.Line412.Tag = ""
        Me.Line412.Top = 0.1875!
        Me.Line412.Width = 9.965897E-05!
        Me.Line412.X1 = 6.335767!
        Me.Line412.X2 = 6.335667!
        Me.Line412.Y1 = 0.1875!
        Me.Line412.Y2 = 1.9!
        '
        'Label419
        '
        Me.Label419.Height = 0.15625!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 3.037156!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label419.Tag = ""
        Me.Label419.Text = "Horas/Días"
        Me.Label419.Top = 0.625!
        Me.Label419.Width = 1.802083!
        '
        'Label421
        '
        Me.Label421.Height = 0.15625!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 3.037156!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label421.Tag = ""
        Me.Label421.Text = "Tarifa"
        Me.Label421.Top = 1!
        Me.Label421.Width = 1.802083!
        '
        'Label427
        '
        Me.Label427.Height = 0.625!
        Me.Label427.HyperLink = Nothing
        Me.Label427.Left = 5.0441!
        Me.Label427.Name = "Label427"
        Me.Label427.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label427.Tag = ""
        Me.Label427.Text = "El último día en que la agencia de arriba pagará el cuidado infantil es:"
        Me.Label427.Top = 0.6666667!
        Me.Label427.Width = 1.25!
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
        Me.Label431.Left = 0!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" & _
    " bold; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "COMENTARIOS"
        Me.Label431.Top = 1.9!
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
        Me.txtNOAText3.Left = 0!
        Me.txtNOAText3.Name = "txtNOAText3"
        Me.txtNOAText3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 6" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtNOAText3.Tag = ""
        Me.txtNOAText3.Text = "=UCase([NOAText3])"
        Me.txtNOAText3.Top = 2.0875!
        Me.txtNOAText3.Width = 7.895833!
        '
        'Text438
        '
        Me.Text438.DataField = "LastDayOfService"
        Me.Text438.Height = 0.1666667!
        Me.Text438.Left = 5.210767!
        Me.Text438.Name = "Text438"
        Me.Text438.OutputFormat = resources.GetString("Text438.OutputFormat")
        Me.Text438.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
        Me.Text438.Tag = ""
        Me.Text438.Text = "LastDayOfService"
        Me.Text438.Top = 1.333333!
        Me.Text438.Width = 0.8125!
        '
        'txtTypeOfChangeOtherDescription
        '
        Me.txtTypeOfChangeOtherDescription.DataField = "TypeOfChangeOtherDescription"
        Me.txtTypeOfChangeOtherDescription.DistinctField = ""
        Me.txtTypeOfChangeOtherDescription.Height = 0.15625!
        Me.txtTypeOfChangeOtherDescription.Left = 3.408683!
        Me.txtTypeOfChangeOtherDescription.Name = "txtTypeOfChangeOtherDescription"
        Me.txtTypeOfChangeOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left"
        Me.txtTypeOfChangeOtherDescription.SummaryGroup = ""
        Me.txtTypeOfChangeOtherDescription.Tag = ""
        Me.txtTypeOfChangeOtherDescription.Text = "TypeOfChangeOtherDescription"
        Me.txtTypeOfChangeOtherDescription.Top = 1.375!
        Me.txtTypeOfChangeOtherDescription.Width = 1.385417!
        '
        'Line440
        '
        Me.Line440.Height = 0!
        Me.Line440.Left = 3.377433!
        Me.Line440.LineWeight = 0!
        Me.Line440.Name = "Line440"
        Me.Line440.Tag = ""
        Me.Line440.Top = 1.520833!
        Me.Line440.Width = 1.40625!
        Me.Line440.X1 = 3.377433!
        Me.Line440.X2 = 4.783683!
        Me.Line440.Y1 = 1.520833!
        Me.Line440.Y2 = 1.520833!
        '
        'Line474
        '
        Me.Line474.Height = 1.7125!
        Me.Line474.Left = 7.898167!
        Me.Line474.LineWeight = 0!
        Me.Line474.Name = "Line474"
        Me.Line474.Tag = ""
        Me.Line474.Top = 0.1875!
        Me.Line474.Width = 9.965897E-05!
        Me.Line474.X1 = 7.898267!
        Me.Line474.X2 = 7.898167!
        Me.Line474.Y1 = 0.1875!
        Me.Line474.Y2 = 1.9!
        '
        'Line524
        '
        Me.Line524.Height = 1.7125!
        Me.Line524.Left = 4.919!
        Me.Line524.LineWeight = 0!
        Me.Line524.Name = "Line524"
        Me.Line524.Tag = ""
        Me.Line524.Top = 0.1875!
        Me.Line524.Width = 9.965897E-05!
        Me.Line524.X1 = 4.9191!
        Me.Line524.X2 = 4.919!
        Me.Line524.Y1 = 0.1875!
        Me.Line524.Y2 = 1.9!
        '
        'Label527
        '
        Me.Label527.Height = 0.5!
        Me.Label527.HyperLink = Nothing
        Me.Label527.Left = 6.4191!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
    "ext-align: left"
        Me.Label527.Tag = ""
        Me.Label527.Text = "La solicitud del participante por servicios de cuidado infantil ha sido negada."
        Me.Label527.Top = 0.6666667!
        Me.Label527.Width = 1.458333!
        '
        'Line529
        '
        Me.Line529.Height = 0!
        Me.Line529.Left = 5.085767!
        Me.Line529.LineWeight = 0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 1.520833!
        Me.Line529.Width = 1.083333!
        Me.Line529.X1 = 5.085767!
        Me.Line529.X2 = 6.1691!
        Me.Line529.Y1 = 1.520833!
        Me.Line529.Y2 = 1.520833!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "ChangeHours"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 2.877433!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 0.63!
        Me.CheckBox5.Width = 0.1667!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "ChangeRate"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 2.877433!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 1!
        Me.CheckBox6.Width = 0.1667!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "ChangedOther"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 2.877433!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 1.36!
        Me.CheckBox7.Width = 0.1667!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "LessThan30Days"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 0.044!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 1.467!
        Me.CheckBox9.Width = 0.1667!
        '
        'FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" & _
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_VALSATRO_ST106]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.275!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.901!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NoaPageHeader)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.NoaPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" & _
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeesString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRowNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text438, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeOfChangeOtherDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
