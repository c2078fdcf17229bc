Partial Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report))
        Me.txtGroupDesignation.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.DataField = "GroupDesignation"
        Me.txtGroupDesignation.Height = 0.1666667!
        Me.txtGroupDesignation.Left = 2.083333!
        Me.txtGroupDesignation.Name = "txtGroupDesignation"
        Me.txtGroupDesignation.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtGroupDesignation.Tag = ""
        Me.txtGroupDesignation.Text = "GroupDesignation"
        Me.txtGroupDesignation.Top = 0.0!
        Me.txtGroupDesignation.Width = 0.3333333!
        '
        'txtDailyFee
        '
        Me.txtDailyFee.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.DataField = "DailyFee"
        Me.txtDailyFee.Height = 0.1666667!
        Me.txtDailyFee.Left = 2.416667!
        Me.txtDailyFee.Name = "txtDailyFee"
        Me.txtDailyFee.OutputFormat = resources.GetString("txtDailyFee.OutputFormat")
        Me.txtDailyFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtDailyFee.Tag = ""
        Me.txtDailyFee.Text = "DailyFee"
        Me.txtDailyFee.Top = 0.0!
        Me.txtDailyFee.Width = 0.4583333!
        '
        'txtSunday1
        '
        Me.txtSunday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.DataField = "Sunday1"
        Me.txtSunday1.Height = 0.1666667!
        Me.txtSunday1.Left = 2.875!
        Me.txtSunday1.Name = "txtSunday1"
        Me.txtSunday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSunday1.Tag = ""
        Me.txtSunday1.Text = "Sunday1"
        Me.txtSunday1.Top = 0.0!
        Me.txtSunday1.Width = 0.125!
        '
        'txtMonday1
        '
        Me.txtMonday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.DataField = "Monday1"
        Me.txtMonday1.Height = 0.1666667!
        Me.txtMonday1.Left = 3.0!
        Me.txtMonday1.Name = "txtMonday1"
        Me.txtMonday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtMonday1.Tag = ""
        Me.txtMonday1.Text = "Monday1"
        Me.txtMonday1.Top = 0.0!
        Me.txtMonday1.Width = 0.125!
        '
        'txtTuesday1
        '
        Me.txtTuesday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.DataField = "Tuesday1"
        Me.txtTuesday1.Height = 0.1666667!
        Me.txtTuesday1.Left = 3.125!
        Me.txtTuesday1.Name = "txtTuesday1"
        Me.txtTuesday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTuesday1.Tag = ""
        Me.txtTuesday1.Text = "Tuesday1"
        Me.txtTuesday1.Top = 0.0!
        Me.txtTuesday1.Width = 0.125!
        '
        'txtWednesday1
        '
        Me.txtWednesday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.DataField = "Wednesday1"
        Me.txtWednesday1.Height = 0.1666667!
        Me.txtWednesday1.Left = 3.25!
        Me.txtWednesday1.Name = "txtWednesday1"
        Me.txtWednesday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtWednesday1.Tag = ""
        Me.txtWednesday1.Text = "Wednesday1"
        Me.txtWednesday1.Top = 0.0!
        Me.txtWednesday1.Width = 0.125!
        '
        'txtThursday1
        '
        Me.txtThursday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.DataField = "Thursday1"
        Me.txtThursday1.Height = 0.1666667!
        Me.txtThursday1.Left = 3.375!
        Me.txtThursday1.Name = "txtThursday1"
        Me.txtThursday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtThursday1.Tag = ""
        Me.txtThursday1.Text = "Thursday1"
        Me.txtThursday1.Top = 0.0!
        Me.txtThursday1.Width = 0.125!
        '
        'txtFriday1
        '
        Me.txtFriday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.DataField = "Friday1"
        Me.txtFriday1.Height = 0.1666667!
        Me.txtFriday1.Left = 3.5!
        Me.txtFriday1.Name = "txtFriday1"
        Me.txtFriday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFriday1.Tag = ""
        Me.txtFriday1.Text = "Friday1"
        Me.txtFriday1.Top = 0.0!
        Me.txtFriday1.Width = 0.125!
        '
        'txtSaturday1
        '
        Me.txtSaturday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.DataField = "Saturday1"
        Me.txtSaturday1.Height = 0.1666667!
        Me.txtSaturday1.Left = 3.625!
        Me.txtSaturday1.Name = "txtSaturday1"
        Me.txtSaturday1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSaturday1.Tag = ""
        Me.txtSaturday1.Text = "Saturday1"
        Me.txtSaturday1.Top = 0.0!
        Me.txtSaturday1.Width = 0.125!
        '
        'txtSunday6
        '
        Me.txtSunday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.DataField = "Sunday6"
        Me.txtSunday6.Height = 0.1666667!
        Me.txtSunday6.Left = 15.45833!
        Me.txtSunday6.Name = "txtSunday6"
        Me.txtSunday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSunday6.Tag = ""
        Me.txtSunday6.Text = "Sunday6"
        Me.txtSunday6.Top = 0.0!
        Me.txtSunday6.Width = 0.125!
        '
        'txtMonday6
        '
        Me.txtMonday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.DataField = "Monday6"
        Me.txtMonday6.Height = 0.1666667!
        Me.txtMonday6.Left = 15.58333!
        Me.txtMonday6.Name = "txtMonday6"
        Me.txtMonday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtMonday6.Tag = ""
        Me.txtMonday6.Text = "Monday6"
        Me.txtMonday6.Top = 0.0!
        Me.txtMonday6.Width = 0.125!
        '
        'txtTuesday6
        '
        Me.txtTuesday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.DataField = "Tuesday6"
        Me.txtTuesday6.Height = 0.1666667!
        Me.txtTuesday6.Left = 15.70833!
        Me.txtTuesday6.Name = "txtTuesday6"
        Me.txtTuesday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTuesday6.Tag = ""
        Me.txtTuesday6.Text = "Tuesday6"
        Me.txtTuesday6.Top = 0.0!
        Me.txtTuesday6.Width = 0.125!
        '
        'txtWednesday6
        '
        Me.txtWednesday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.DataField = "Wednesday6"
        Me.txtWednesday6.Height = 0.1666667!
        Me.txtWednesday6.Left = 15.83333!
        Me.txtWednesday6.Name = "txtWednesday6"
        Me.txtWednesday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtWednesday6.Tag = ""
        Me.txtWednesday6.Text = "Wednesday6"
        Me.txtWednesday6.Top = 0.0!
        Me.txtWednesday6.Width = 0.125!
        '
        'txtThursday6
        '
        Me.txtThursday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.DataField = "Thursday6"
        Me.txtThursday6.Height = 0.1666667!
        Me.txtThursday6.Left = 15.95833!
        Me.txtThursday6.Name = "txtThursday6"
        Me.txtThursday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtThursday6.Tag = ""
        Me.txtThursday6.Text = "Thursday6"
        Me.txtThursday6.Top = 0.0!
        Me.txtThursday6.Width = 0.125!
        '
        'txtFriday6
        '
        Me.txtFriday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.DataField = "Friday6"
        Me.txtFriday6.Height = 0.1666667!
        Me.txtFriday6.Left = 16.08333!
        Me.txtFriday6.Name = "txtFriday6"
        Me.txtFriday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFriday6.Tag = ""
        Me.txtFriday6.Text = "Friday6"
        Me.txtFriday6.Top = 0.0!
        Me.txtFriday6.Width = 0.125!
        '
        'txtSaturday6
        '
        Me.txtSaturday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.DataField = "Saturday6"
        Me.txtSaturday6.Height = 0.1666667!
        Me.txtSaturday6.Left = 16.20833!
        Me.txtSaturday6.Name = "txtSaturday6"
        Me.txtSaturday6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSaturday6.Tag = ""
        Me.txtSaturday6.Text = "Saturday6"
        Me.txtSaturday6.Top = 0.0!
        Me.txtSaturday6.Width = 0.125!
        '
        'txtAmountReceived6
        '
        Me.txtAmountReceived6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.DataField = "AmountReceived6"
        Me.txtAmountReceived6.Height = 0.1666667!
        Me.txtAmountReceived6.Left = 16.33333!
        Me.txtAmountReceived6.Name = "txtAmountReceived6"
        Me.txtAmountReceived6.OutputFormat = resources.GetString("txtAmountReceived6.OutputFormat")
        Me.txtAmountReceived6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtAmountReceived6.Tag = ""
        Me.txtAmountReceived6.Text = "AmountReceived6"
        Me.txtAmountReceived6.Top = 0.0!
        Me.txtAmountReceived6.Width = 0.458334!
        '
        'txtReceiptNumberAndDate6
        '
        Me.txtReceiptNumberAndDate6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.DataField = "ReceiptNumberAndDate6"
        Me.txtReceiptNumberAndDate6.Height = 0.1666667!
        Me.txtReceiptNumberAndDate6.Left = 16.79167!
        Me.txtReceiptNumberAndDate6.Name = "txtReceiptNumberAndDate6"
        Me.txtReceiptNumberAndDate6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtReceiptNumberAndDate6.Tag = ""
        Me.txtReceiptNumberAndDate6.Text = "ReceiptNumberAndDate6"
        Me.txtReceiptNumberAndDate6.Top = 0.0!
        Me.txtReceiptNumberAndDate6.Width = 1.125!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.infoFooterRightPage, Me.infoFooterLeftPage, Me.infoFooterRunDateTime})
        Me.PageFooter.Height = 0.209!
        Me.PageFooter.Name = "PageFooter"
        '
        'infoFooterRightPage
        '
        Me.infoFooterRightPage.FormatString = "Right Page {PageNumber} of {PageCount}"
        Me.infoFooterRightPage.Height = 0.1667!
        Me.infoFooterRightPage.Left = 10.666!
        Me.infoFooterRightPage.Name = "infoFooterRightPage"
        Me.infoFooterRightPage.Style = "font-family: Times New Roman; font-size: 8pt; font-style: normal; text-align: rig" &
    "ht"
        Me.infoFooterRightPage.Top = 0.042!
        Me.infoFooterRightPage.Width = 10.292!
        '
        'infoFooterLeftPage
        '
        Me.infoFooterLeftPage.FormatString = "Left Page {PageNumber} of {PageCount}"
        Me.infoFooterLeftPage.Height = 0.167!
        Me.infoFooterLeftPage.Left = 5.0!
        Me.infoFooterLeftPage.Name = "infoFooterLeftPage"
        Me.infoFooterLeftPage.Style = "font-family: Times New Roman; font-size: 8pt; font-style: normal; text-align: rig" &
    "ht"
        Me.infoFooterLeftPage.Top = 0.042!
        Me.infoFooterLeftPage.Width = 5.292!
        '
        'infoFooterRunDateTime
        '
        Me.infoFooterRunDateTime.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.infoFooterRunDateTime.Height = 0.1667!
        Me.infoFooterRunDateTime.Left = 0.0!
        Me.infoFooterRunDateTime.Name = "infoFooterRunDateTime"
        Me.infoFooterRunDateTime.Style = "font-family: Times New Roman; font-size: 8pt"
        Me.infoFooterRunDateTime.Top = 0.042!
        Me.infoFooterRunDateTime.Width = 5.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.infoHeaderRightPage, Me.Label1166, Me.Label287, Me.Label1165, Me.Label277, Me.infoHeaderLeftPage, Me.Label272, Me.txtMonth, Me.txtSite, Me.txtAgency, Me.Label268, Me.Label266, Me.Label267, Me.Box269, Me.Label270, Me.Line271, Me.Box273, Me.Label274, Me.Label275, Me.Label276, Me.Line282, Me.Line283, Me.Line284, Me.Box285, Me.Box286, Me.Box288, Me.Box289, Me.Box290, Me.Label291, Me.Label292, Me.Label293, Me.Label294, Me.Line295, Me.Line296, Me.Line297, Me.Line298, Me.Line299, Me.Label300, Me.Line301, Me.Line302, Me.Line303, Me.Label278, Me.Label279, Me.Label280})
        Me.ReportHeader.Height = 1.958333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'infoHeaderRightPage
        '
        Me.infoHeaderRightPage.FormatString = "Right Page {PageNumber}"
        Me.infoHeaderRightPage.Height = 0.1667!
        Me.infoHeaderRightPage.Left = 10.583!
        Me.infoHeaderRightPage.Name = "infoHeaderRightPage"
        Me.infoHeaderRightPage.Style = "font-size: 8pt; font-style: italic; text-align: left"
        Me.infoHeaderRightPage.Top = 0.375!
        Me.infoHeaderRightPage.Visible = False
        Me.infoHeaderRightPage.Width = 10.292!
        '
        'Label1166
        '
        Me.Label1166.Height = 0.1666667!
        Me.Label1166.HyperLink = Nothing
        Me.Label1166.Left = 10.58333!
        Me.Label1166.Name = "Label1166"
        Me.Label1166.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label1166.Tag = ""
        Me.Label1166.Text = "(See reverse for instructions)"
        Me.Label1166.Top = 0.2083333!
        Me.Label1166.Width = 10.375!
        '
        'Label287
        '
        Me.Label287.Height = 0.15625!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 17.54167!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Deposits"
        Me.Label287.Top = 0.04166667!
        Me.Label287.Width = 3.375!
        '
        'Label1165
        '
        Me.Label1165.Height = 0.2083333!
        Me.Label1165.HyperLink = Nothing
        Me.Label1165.Left = 10.58333!
        Me.Label1165.Name = "Label1165"
        Me.Label1165.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1165.Tag = ""
        Me.Label1165.Text = "Enrollment and Attendance Register for Child Care and Development Programs"
        Me.Label1165.Top = 0.0!
        Me.Label1165.Width = 10.375!
        '
        'Label277
        '
        Me.Label277.Height = 0.1666667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 11.125!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label277.Tag = ""
        Me.Label277.Text = "Director, teacher, or authorized employee"
        Me.Label277.Top = 1.708333!
        Me.Label277.Width = 3.916667!
        '
        'infoHeaderLeftPage
        '
        Me.infoHeaderLeftPage.FormatString = "Left Page {PageNumber}"
        Me.infoHeaderLeftPage.Height = 0.1667!
        Me.infoHeaderLeftPage.Left = 0.0!
        Me.infoHeaderLeftPage.Name = "infoHeaderLeftPage"
        Me.infoHeaderLeftPage.Style = "font-size: 8pt; font-style: italic; text-align: right"
        Me.infoHeaderLeftPage.Top = 0.375!
        Me.infoHeaderLeftPage.Visible = False
        Me.infoHeaderLeftPage.Width = 10.292!
        '
        'Label272
        '
        Me.Label272.Height = 0.5833333!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 0.2916667!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label272.Tag = ""
        Me.Label272.Text = "E - First day of enrollment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L - Last day of enrollme" &
    "nt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A - Absent unexcused" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@ - Absent excused"
        Me.Label272.Top = 0.4791667!
        Me.Label272.Width = 1.5!
        '
        'txtMonth
        '
        Me.txtMonth.DataField = "Month"
        Me.txtMonth.Height = 0.1666667!
        Me.txtMonth.Left = 0.5416667!
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtMonth.Tag = ""
        Me.txtMonth.Text = "Month"
        Me.txtMonth.Top = 1.625!
        Me.txtMonth.Width = 5.416667!
        '
        'txtSite
        '
        Me.txtSite.DataField = "Site"
        Me.txtSite.Height = 0.1666667!
        Me.txtSite.Left = 0.5416667!
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSite.Tag = ""
        Me.txtSite.Text = "Site"
        Me.txtSite.Top = 1.416667!
        Me.txtSite.Width = 5.416667!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "Agency"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 0.5416667!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "Agency"
        Me.txtAgency.Top = 1.208333!
        Me.txtAgency.Width = 5.416667!
        '
        'Label268
        '
        Me.Label268.Height = 0.1666667!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 0.04166667!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": right"
        Me.Label268.Tag = ""
        Me.Label268.Text = "(See reverse for instructions)"
        Me.Label268.Top = 0.2083333!
        Me.Label268.Width = 10.25!
        '
        'Label266
        '
        Me.Label266.Height = 0.2083333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166667!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Enrollment and Attendance Register for Child Care and Development Programs"
        Me.Label266.Top = 0.0!
        Me.Label266.Width = 10.25!
        '
        'Label267
        '
        Me.Label267.Height = 0.375!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 0.04166667!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label267.Tag = ""
        Me.Label267.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Development Division" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Form CD-9400 (rev 10" &
    "/01)"
        Me.Label267.Top = 0.0!
        Me.Label267.Width = 1.833333!
        '
        'Box269
        '
        Me.Box269.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box269.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box269.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box269.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box269.Height = 0.5833333!
        Me.Box269.Left = 0.04166667!
        Me.Box269.Name = "Box269"
        Me.Box269.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box269.Tag = ""
        Me.Box269.Top = 0.4583333!
        Me.Box269.Width = 1.791667!
        '
        'Label270
        '
        Me.Label270.Height = 0.4583333!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 0.08333334!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label270.Tag = ""
        Me.Label270.Text = "K" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y"
        Me.Label270.Top = 0.5208333!
        Me.Label270.Width = 0.125!
        '
        'Line271
        '
        Me.Line271.Height = 0.5833337!
        Me.Line271.Left = 0.25!
        Me.Line271.LineWeight = 2.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 0.4583333!
        Me.Line271.Width = 0.0!
        Me.Line271.X1 = 0.25!
        Me.Line271.X2 = 0.25!
        Me.Line271.Y1 = 0.4583333!
        Me.Line271.Y2 = 1.041667!
        '
        'Box273
        '
        Me.Box273.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box273.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box273.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box273.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box273.Height = 1.125!
        Me.Box273.Left = 11.08333!
        Me.Box273.Name = "Box273"
        Me.Box273.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box273.Tag = ""
        Me.Box273.Top = 0.75!
        Me.Box273.Width = 4.0!
        '
        'Label274
        '
        Me.Label274.Height = 0.1666667!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 11.125!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label274.Tag = ""
        Me.Label274.Text = "CERTIFICATION"
        Me.Label274.Top = 0.7916667!
        Me.Label274.Width = 3.916667!
        '
        'Label275
        '
        Me.Label275.Height = 0.2916667!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 11.125!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: normal; text-align:" &
    " left; ddo-char-set: 1"
        Me.Label275.Tag = ""
        Me.Label275.Text = "To the best of my knowledge and belief, this Register page has been kept as requi" &
    "red by " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "law and in accordance with the instructions of the Superintendent of Public Inst" &
    "ruction."
        Me.Label275.Top = 0.9583333!
        Me.Label275.Width = 3.916667!
        '
        'Label276
        '
        Me.Label276.Height = 0.1666667!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 11.125!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label276.Tag = ""
        Me.Label276.Text = "[Signed] _______________________________________________________"
        Me.Label276.Top = 1.541667!
        Me.Label276.Width = 3.916667!
        '
        'Line282
        '
        Me.Line282.Height = 0.0!
        Me.Line282.Left = 0.5!
        Me.Line282.LineWeight = 0.0!
        Me.Line282.Name = "Line282"
        Me.Line282.Tag = ""
        Me.Line282.Top = 1.375!
        Me.Line282.Width = 5.5!
        Me.Line282.X1 = 0.5!
        Me.Line282.X2 = 6.0!
        Me.Line282.Y1 = 1.375!
        Me.Line282.Y2 = 1.375!
        '
        'Line283
        '
        Me.Line283.Height = 0.0!
        Me.Line283.Left = 0.5!
        Me.Line283.LineWeight = 0.0!
        Me.Line283.Name = "Line283"
        Me.Line283.Tag = ""
        Me.Line283.Top = 1.583333!
        Me.Line283.Width = 5.5!
        Me.Line283.X1 = 0.5!
        Me.Line283.X2 = 6.0!
        Me.Line283.Y1 = 1.583333!
        Me.Line283.Y2 = 1.583333!
        '
        'Line284
        '
        Me.Line284.Height = 0.0!
        Me.Line284.Left = 0.5!
        Me.Line284.LineWeight = 0.0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 1.791667!
        Me.Line284.Width = 5.5!
        Me.Line284.X1 = 0.5!
        Me.Line284.X2 = 6.0!
        Me.Line284.Y1 = 1.791667!
        Me.Line284.Y2 = 1.791667!
        '
        'Box285
        '
        Me.Box285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box285.Height = 0.875!
        Me.Box285.Left = 17.5!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box285.Tag = ""
        Me.Box285.Top = 0.2083333!
        Me.Box285.Width = 0.9166667!
        '
        'Box286
        '
        Me.Box286.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box286.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box286.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box286.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box286.Height = 0.2083333!
        Me.Box286.Left = 17.5!
        Me.Box286.Name = "Box286"
        Me.Box286.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box286.Tag = ""
        Me.Box286.Top = 0.0!
        Me.Box286.Width = 3.458333!
        '
        'Box288
        '
        Me.Box288.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Height = 0.875!
        Me.Box288.Left = 18.41667!
        Me.Box288.Name = "Box288"
        Me.Box288.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box288.Tag = ""
        Me.Box288.Top = 0.2083333!
        Me.Box288.Width = 0.9166667!
        '
        'Box289
        '
        Me.Box289.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Height = 1.083333!
        Me.Box289.Left = 19.33333!
        Me.Box289.Name = "Box289"
        Me.Box289.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box289.Tag = ""
        Me.Box289.Top = 0.2083333!
        Me.Box289.Width = 0.9166667!
        '
        'Box290
        '
        Me.Box290.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Height = 0.875!
        Me.Box290.Left = 20.25!
        Me.Box290.Name = "Box290"
        Me.Box290.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box290.Tag = ""
        Me.Box290.Top = 0.2083333!
        Me.Box290.Width = 0.7083333!
        '
        'Label291
        '
        Me.Label291.Height = 0.1666667!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 17.54167!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label291.Tag = ""
        Me.Label291.Text = "Subsidized"
        Me.Label291.Top = 0.25!
        Me.Label291.Width = 0.8333333!
        '
        'Label292
        '
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 18.45833!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label292.Tag = ""
        Me.Label292.Text = "Other"
        Me.Label292.Top = 0.25!
        Me.Label292.Width = 0.8333333!
        '
        'Label293
        '
        Me.Label293.Height = 0.1666667!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 19.375!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label293.Tag = ""
        Me.Label293.Text = "Total deposit"
        Me.Label293.Top = 0.25!
        Me.Label293.Width = 0.8333333!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 20.29167!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Date"
    End Sub

End Class
