Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: Do not modify this procedure using the code editor.  You can modify this procedure using the designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report))
        '
        'txtMonday5
        '
        Me.txtMonday5.Height = 0.1666667!
        Me.txtMonday5.Left = 13.125!
        Me.txtMonday5.Name = "txtMonday5"
        Me.txtMonday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtMonday5.Tag = ""
        Me.txtMonday5.Text = "Monday5"
        Me.txtMonday5.Top = 0.0!
        Me.txtMonday5.Width = 0.125!
        '
        'txtTuesday5
        '
        Me.txtTuesday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday5.DataField = "Tuesday5"
        Me.txtTuesday5.Height = 0.1666667!
        Me.txtTuesday5.Left = 13.25!
        Me.txtTuesday5.Name = "txtTuesday5"
        Me.txtTuesday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTuesday5.Tag = ""
        Me.txtTuesday5.Text = "Tuesday5"
        Me.txtTuesday5.Top = 0.0!
        Me.txtTuesday5.Width = 0.125!
        '
        'txtWednesday5
        '
        Me.txtWednesday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday5.DataField = "Wednesday5"
        Me.txtWednesday5.Height = 0.1666667!
        Me.txtWednesday5.Left = 13.375!
        Me.txtWednesday5.Name = "txtWednesday5"
        Me.txtWednesday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtWednesday5.Tag = ""
        Me.txtWednesday5.Text = "Wednesday5"
        Me.txtWednesday5.Top = 0.0!
        Me.txtWednesday5.Width = 0.125!
        '
        'txtThursday5
        '
        Me.txtThursday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday5.DataField = "Thursday5"
        Me.txtThursday5.Height = 0.1666667!
        Me.txtThursday5.Left = 13.5!
        Me.txtThursday5.Name = "txtThursday5"
        Me.txtThursday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtThursday5.Tag = ""
        Me.txtThursday5.Text = "Thursday5"
        Me.txtThursday5.Top = 0.0!
        Me.txtThursday5.Width = 0.125!
        '
        'txtFriday5
        '
        Me.txtFriday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday5.DataField = "Friday5"
        Me.txtFriday5.Height = 0.1666667!
        Me.txtFriday5.Left = 13.625!
        Me.txtFriday5.Name = "txtFriday5"
        Me.txtFriday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFriday5.Tag = ""
        Me.txtFriday5.Text = "Friday5"
        Me.txtFriday5.Top = 0.0!
        Me.txtFriday5.Width = 0.125!
        '
        'txtSaturday5
        '
        Me.txtSaturday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday5.DataField = "Saturday5"
        Me.txtSaturday5.Height = 0.1666667!
        Me.txtSaturday5.Left = 13.75!
        Me.txtSaturday5.Name = "txtSaturday5"
        Me.txtSaturday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSaturday5.Tag = ""
        Me.txtSaturday5.Text = "Saturday5"
        Me.txtSaturday5.Top = 0.0!
        Me.txtSaturday5.Width = 0.125!
        '
        'txtAmountReceived5
        '
        Me.txtAmountReceived5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived5.DataField = "AmountReceived5"
        Me.txtAmountReceived5.Height = 0.1666667!
        Me.txtAmountReceived5.Left = 13.875!
        Me.txtAmountReceived5.Name = "txtAmountReceived5"
        Me.txtAmountReceived5.OutputFormat = resources.GetString("txtAmountReceived5.OutputFormat")
        Me.txtAmountReceived5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtAmountReceived5.Tag = ""
        Me.txtAmountReceived5.Text = "AmountReceived5"
        Me.txtAmountReceived5.Top = 0.0!
        Me.txtAmountReceived5.Width = 0.4583333!
        '
        'txtReceiptNumberAndDate5
        '
        Me.txtReceiptNumberAndDate5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate5.DataField = "ReceiptNumberAndDate5"
        Me.txtReceiptNumberAndDate5.Height = 0.1666667!
        Me.txtReceiptNumberAndDate5.Left = 14.33333!
        Me.txtReceiptNumberAndDate5.Name = "txtReceiptNumberAndDate5"
        Me.txtReceiptNumberAndDate5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtReceiptNumberAndDate5.Tag = ""
        Me.txtReceiptNumberAndDate5.Text = "ReceiptNumberAndDate5"
        Me.txtReceiptNumberAndDate5.Top = 0.0!
        Me.txtReceiptNumberAndDate5.Width = 1.125!
        '
        'txtDaysOfEnrollment
        '
        Me.txtDaysOfEnrollment.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfEnrollment.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfEnrollment.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfEnrollment.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfEnrollment.DataField = "DaysOfEnrollment"
        Me.txtDaysOfEnrollment.Height = 0.1666667!
        Me.txtDaysOfEnrollment.Left = 17.91667!
        Me.txtDaysOfEnrollment.Name = "txtDaysOfEnrollment"
        Me.txtDaysOfEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtDaysOfEnrollment.Tag = ""
        Me.txtDaysOfEnrollment.Text = "DaysOfEnrollment"
        Me.txtDaysOfEnrollment.Top = 0.0!
        Me.txtDaysOfEnrollment.Width = 0.375!
        '
        'txtDaysOfAttendance
        '
        Me.txtDaysOfAttendance.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDaysOfAttendance.DataField = "DaysOfAttendance"
        Me.txtDaysOfAttendance.Height = 0.1666667!
        Me.txtDaysOfAttendance.Left = 18.29167!
        Me.txtDaysOfAttendance.Name = "txtDaysOfAttendance"
        Me.txtDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtDaysOfAttendance.Tag = ""
        Me.txtDaysOfAttendance.Text = "DaysOfAttendance"
        Me.txtDaysOfAttendance.Top = 0.0!
        Me.txtDaysOfAttendance.Width = 0.375!
        '
        'txtTotalFeesDue
        '
        Me.txtTotalFeesDue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesDue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesDue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesDue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesDue.DataField = "TotalFeesDue"
        Me.txtTotalFeesDue.Height = 0.1666667!
        Me.txtTotalFeesDue.Left = 18.66667!
        Me.txtTotalFeesDue.Name = "txtTotalFeesDue"
        Me.txtTotalFeesDue.OutputFormat = resources.GetString("txtTotalFeesDue.OutputFormat")
        Me.txtTotalFeesDue.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalFeesDue.Tag = ""
        Me.txtTotalFeesDue.Text = "TotalFeesDue"
        Me.txtTotalFeesDue.Top = 0.0!
        Me.txtTotalFeesDue.Width = 0.4583333!
        '
        'txtTotalFeesReceived
        '
        Me.txtTotalFeesReceived.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesReceived.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesReceived.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesReceived.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalFeesReceived.DataField = "TotalAmountReceived"
        Me.txtTotalFeesReceived.Height = 0.1666667!
        Me.txtTotalFeesReceived.Left = 19.125!
        Me.txtTotalFeesReceived.Name = "txtTotalFeesReceived"
        Me.txtTotalFeesReceived.OutputFormat = resources.GetString("txtTotalFeesReceived.OutputFormat")
        Me.txtTotalFeesReceived.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalFeesReceived.Tag = ""
        Me.txtTotalFeesReceived.Text = "TotalAmountReceived"
        Me.txtTotalFeesReceived.Top = 0.0!
        Me.txtTotalFeesReceived.Width = 0.4583333!
        '
        'txtRemarks
        '
        Me.txtRemarks.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarks.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarks.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarks.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRemarks.DataField = "Remarks"
        Me.txtRemarks.Height = 0.1666667!
        Me.txtRemarks.Left = 19.58333!
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRemarks.Tag = ""
        Me.txtRemarks.Text = "Remarks"
        Me.txtRemarks.Top = 0.0!
        Me.txtRemarks.Width = 1.333333!
        '
        'txtAmountReceived3
        '
        Me.txtAmountReceived3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived3.DataField = "AmountReceived3"
        Me.txtAmountReceived3.Height = 0.1666667!
        Me.txtAmountReceived3.Left = 8.666667!
        Me.txtAmountReceived3.Name = "txtAmountReceived3"
        Me.txtAmountReceived3.OutputFormat = resources.GetString("txtAmountReceived3.OutputFormat")
        Me.txtAmountReceived3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtAmountReceived3.Tag = ""
        Me.txtAmountReceived3.Text = "AmountReceived3"
        Me.txtAmountReceived3.Top = 0.0!
        Me.txtAmountReceived3.Width = 0.458333!
        '
        'txtReceiptNumberAndDate3
        '
        Me.txtReceiptNumberAndDate3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate3.DataField = "ReceiptNumberAndDate3"
        Me.txtReceiptNumberAndDate3.Height = 0.1666667!
        Me.txtReceiptNumberAndDate3.Left = 9.125!
        Me.txtReceiptNumberAndDate3.Name = "txtReceiptNumberAndDate3"
        Me.txtReceiptNumberAndDate3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtReceiptNumberAndDate3.Tag = ""
        Me.txtReceiptNumberAndDate3.Text = "ReceiptNumberAndDate3"
        Me.txtReceiptNumberAndDate3.Top = 0.0!
        Me.txtReceiptNumberAndDate3.Width = 1.125!
        '
        'txtSunday4
        '
        Me.txtSunday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday4.DataField = "Sunday4"
        Me.txtSunday4.Height = 0.1666667!
        Me.txtSunday4.Left = 10.54167!
        Me.txtSunday4.Name = "txtSunday4"
        Me.txtSunday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSunday4.Tag = ""
        Me.txtSunday4.Text = "Sunday4"
        Me.txtSunday4.Top = 0.0!
        Me.txtSunday4.Width = 0.125!
        '
        'txtMonday4
        '
        Me.txtMonday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday4.DataField = "Monday4"
        Me.txtMonday4.Height = 0.1666667!
        Me.txtMonday4.Left = 10.66667!
        Me.txtMonday4.Name = "txtMonday4"
        Me.txtMonday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtMonday4.Tag = ""
        Me.txtMonday4.Text = "Monday4"
        Me.txtMonday4.Top = 0.0!
        Me.txtMonday4.Width = 0.125!
        '
        'txtTuesday4
        '
        Me.txtTuesday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday4.DataField = "Tuesday4"
        Me.txtTuesday4.Height = 0.1666667!
        Me.txtTuesday4.Left = 10.79167!
        Me.txtTuesday4.Name = "txtTuesday4"
        Me.txtTuesday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTuesday4.Tag = ""
        Me.txtTuesday4.Text = "Tuesday4"
        Me.txtTuesday4.Top = 0.0!
        Me.txtTuesday4.Width = 0.125!
        '
        'txtWednesday4
        '
        Me.txtWednesday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday4.DataField = "Wednesday4"
        Me.txtWednesday4.Height = 0.1666667!
        Me.txtWednesday4.Left = 10.91667!
        Me.txtWednesday4.Name = "txtWednesday4"
        Me.txtWednesday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtWednesday4.Tag = ""
        Me.txtWednesday4.Text = "Wednesday4"
        Me.txtWednesday4.Top = 0.0!
        Me.txtWednesday4.Width = 0.125!
        '
        'txtThursday4
        '
        Me.txtThursday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday4.DataField = "Thursday4"
        Me.txtThursday4.Height = 0.1666667!
        Me.txtThursday4.Left = 11.04167!
        Me.txtThursday4.Name = "txtThursday4"
        Me.txtThursday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtThursday4.Tag = ""
        Me.txtThursday4.Text = "Thursday4"
        Me.txtThursday4.Top = 0.0!
        Me.txtThursday4.Width = 0.125!
        '
        'txtFriday4
        '
        Me.txtFriday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday4.DataField = "Friday4"
        Me.txtFriday4.Height = 0.1666667!
        Me.txtFriday4.Left = 11.16667!
        Me.txtFriday4.Name = "txtFriday4"
        Me.txtFriday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFriday4.Tag = ""
        Me.txtFriday4.Text = "Friday4"
        Me.txtFriday4.Top = 0.0!
        Me.txtFriday4.Width = 0.125!
        '
        'txtSaturday4
        '
        Me.txtSaturday4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday4.DataField = "Saturday4"
        Me.txtSaturday4.Height = 0.1666667!
        Me.txtSaturday4.Left = 11.29167!
        Me.txtSaturday4.Name = "txtSaturday4"
        Me.txtSaturday4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSaturday4.Tag = ""
        Me.txtSaturday4.Text = "Saturday4"
        Me.txtSaturday4.Top = 0.0!
        Me.txtSaturday4.Width = 0.125!
        '
        'txtAmountReceived2
        '
        Me.txtAmountReceived2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived2.DataField = "AmountReceived2"
        Me.txtAmountReceived2.Height = 0.1666667!
        Me.txtAmountReceived2.Left = 6.208333!
        Me.txtAmountReceived2.Name = "txtAmountReceived2"
        Me.txtAmountReceived2.OutputFormat = resources.GetString("txtAmountReceived2.OutputFormat")
        Me.txtAmountReceived2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtAmountReceived2.Tag = ""
        Me.txtAmountReceived2.Text = "AmountReceived2"
        Me.txtAmountReceived2.Top = 0.0!
        Me.txtAmountReceived2.Width = 0.4583333!
        '
        'txtReceiptNumberAndDate2
        '
        Me.txtReceiptNumberAndDate2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate2.DataField = "ReceiptNumberAndDate2"
        Me.txtReceiptNumberAndDate2.Height = 0.1666667!
        Me.txtReceiptNumberAndDate2.Left = 6.666667!
        Me.txtReceiptNumberAndDate2.Name = "txtReceiptNumberAndDate2"
        Me.txtReceiptNumberAndDate2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtReceiptNumberAndDate2.Tag = ""
        Me.txtReceiptNumberAndDate2.Text = "ReceiptNumberAndDate2"
        Me.txtReceiptNumberAndDate2.Top = 0.0!
        Me.txtReceiptNumberAndDate2.Width = 1.125!
        '
        'txtSunday3
        '
        Me.txtSunday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday3.DataField = "Sunday3"
        Me.txtSunday3.Height = 0.1666667!
        Me.txtSunday3.Left = 7.791667!
        Me.txtSunday3.Name = "txtSunday3"
        Me.txtSunday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSunday3.Tag = ""
        Me.txtSunday3.Text = "Sunday3"
        Me.txtSunday3.Top = 0.0!
        Me.txtSunday3.Width = 0.125!
        '
        'txtMonday3
        '
        Me.txtMonday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday3.DataField = "Monday3"
        Me.txtMonday3.Height = 0.1666667!
        Me.txtMonday3.Left = 7.916667!
        Me.txtMonday3.Name = "txtMonday3"
        Me.txtMonday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtMonday3.Tag = ""
        Me.txtMonday3.Text = "Monday3"
        Me.txtMonday3.Top = 0.0!
        Me.txtMonday3.Width = 0.125!
        '
        'txtTuesday3
        '
        Me.txtTuesday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday3.DataField = "Tuesday3"
        Me.txtTuesday3.Height = 0.1666667!
        Me.txtTuesday3.Left = 8.041667!
        Me.txtTuesday3.Name = "txtTuesday3"
        Me.txtTuesday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTuesday3.Tag = ""
        Me.txtTuesday3.Text = "Tuesday3"
        Me.txtTuesday3.Top = 0.0!
        Me.txtTuesday3.Width = 0.125!
        '
        'txtWednesday3
        '
        Me.txtWednesday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday3.DataField = "Wednesday3"
        Me.txtWednesday3.Height = 0.1666667!
        Me.txtWednesday3.Left = 8.166667!
        Me.txtWednesday3.Name = "txtWednesday3"
        Me.txtWednesday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtWednesday3.Tag = ""
        Me.txtWednesday3.Text = "Wednesday3"
        Me.txtWednesday3.Top = 0.0!
        Me.txtWednesday3.Width = 0.125!
        '
        'txtThursday3
        '
        Me.txtThursday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday3.DataField = "Thursday3"
        Me.txtThursday3.Height = 0.1666667!
        Me.txtThursday3.Left = 8.291667!
        Me.txtThursday3.Name = "txtThursday3"
        Me.txtThursday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtThursday3.Tag = ""
        Me.txtThursday3.Text = "Thursday3"
        Me.txtThursday3.Top = 0.0!
        Me.txtThursday3.Width = 0.125!
        '
        'txtFriday3
        '
        Me.txtFriday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday3.DataField = "Friday3"
        Me.txtFriday3.Height = 0.1666667!
        Me.txtFriday3.Left = 8.416667!
        Me.txtFriday3.Name = "txtFriday3"
        Me.txtFriday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFriday3.Tag = ""
        Me.txtFriday3.Text = "Friday3"
        Me.txtFriday3.Top = 0.0!
        Me.txtFriday3.Width = 0.125!
        '
        'txtSaturday3
        '
        Me.txtSaturday3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday3.DataField = "Saturday3"
        Me.txtSaturday3.Height = 0.1666667!
        Me.txtSaturday3.Left = 8.541667!
        Me.txtSaturday3.Name = "txtSaturday3"
        Me.txtSaturday3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSaturday3.Tag = ""
        Me.txtSaturday3.Text = "Saturday3"
        Me.txtSaturday3.Top = 0.0!
        Me.txtSaturday3.Width = 0.125!
        '
        'txtAmountReceived1
        '
        Me.txtAmountReceived1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived1.DataField = "AmountReceived1"
        Me.txtAmountReceived1.Height = 0.1666667!
        Me.txtAmountReceived1.Left = 3.75!
        Me.txtAmountReceived1.Name = "txtAmountReceived1"
        Me.txtAmountReceived1.OutputFormat = resources.GetString("txtAmountReceived1.OutputFormat")
        Me.txtAmountReceived1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtAmountReceived1.Tag = ""
        Me.txtAmountReceived1.Text = "AmountReceived1"
        Me.txtAmountReceived1.Top = 0.0!
        Me.txtAmountReceived1.Width = 0.4583333!
        '
        'txtReceiptNumberAndDate1
        '
        Me.txtReceiptNumberAndDate1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate1.DataField = "ReceiptNumberAndDate1"
        Me.txtReceiptNumberAndDate1.Height = 0.1666667!
        Me.txtReceiptNumberAndDate1.Left = 4.208333!
        Me.txtReceiptNumberAndDate1.Name = "txtReceiptNumberAndDate1"
        Me.txtReceiptNumberAndDate1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtReceiptNumberAndDate1.Tag = ""
        Me.txtReceiptNumberAndDate1.Text = "ReceiptNumberAndDate1"
        Me.txtReceiptNumberAndDate1.Top = 0.0!
        Me.txtReceiptNumberAndDate1.Width = 1.125!
        '
        'txtSunday2
        '
        Me.txtSunday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.DataField = "Sunday2"
        Me.txtSunday2.Height = 0.1666667!
        Me.txtSunday2.Left = 5.333333!
        Me.txtSunday2.Name = "txtSunday2"
        Me.txtSunday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSunday2.Tag = ""
        Me.txtSunday2.Text = "Sunday2"
        Me.txtSunday2.Top = 0.0!
        Me.txtSunday2.Width = 0.125!
        '
        'txtMonday2
        '
        Me.txtMonday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.DataField = "Monday2"
        Me.txtMonday2.Height = 0.1666667!
        Me.txtMonday2.Left = 5.458333!
        Me.txtMonday2.Name = "txtMonday2"
        Me.txtMonday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtMonday2.Tag = ""
        Me.txtMonday2.Text = "Monday2"
        Me.txtMonday2.Top = 0.0!
        Me.txtMonday2.Width = 0.125!
        '
        'txtTuesday2
        '
        Me.txtTuesday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.DataField = "Tuesday2"
        Me.txtTuesday2.Height = 0.1666667!
        Me.txtTuesday2.Left = 5.583333!
        Me.txtTuesday2.Name = "txtTuesday2"
        Me.txtTuesday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTuesday2.Tag = ""
        Me.txtTuesday2.Text = "Tuesday2"
        Me.txtTuesday2.Top = 0.0!
        Me.txtTuesday2.Width = 0.125!
        '
        'txtWednesday2
        '
        Me.txtWednesday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.DataField = "Wednesday2"
        Me.txtWednesday2.Height = 0.1666667!
        Me.txtWednesday2.Left = 5.708333!
        Me.txtWednesday2.Name = "txtWednesday2"
        Me.txtWednesday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtWednesday2.Tag = ""
        Me.txtWednesday2.Text = "Wednesday2"
        Me.txtWednesday2.Top = 0.0!
        Me.txtWednesday2.Width = 0.125!
        '
        'txtThursday2
        '
        Me.txtThursday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.DataField = "Thursday2"
        Me.txtThursday2.Height = 0.1666667!
        Me.txtThursday2.Left = 5.833333!
        Me.txtThursday2.Name = "txtThursday2"
        Me.txtThursday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtThursday2.Tag = ""
        Me.txtThursday2.Text = "Thursday2"
        Me.txtThursday2.Top = 0.0!
        Me.txtThursday2.Width = 0.125!
        '
        'txtFriday2
        '
        Me.txtFriday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.DataField = "Friday2"
        Me.txtFriday2.Height = 0.1666667!
        Me.txtFriday2.Left = 5.958333!
        Me.txtFriday2.Name = "txtFriday2"
        Me.txtFriday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFriday2.Tag = ""
        Me.txtFriday2.Text = "Friday2"
        Me.txtFriday2.Top = 0.0!
        Me.txtFriday2.Width = 0.125!
        '
        'txtSaturday2
        '
        Me.txtSaturday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.DataField = "Saturday2"
        Me.txtSaturday2.Height = 0.1666667!
        Me.txtSaturday2.Left = 6.083333!
        Me.txtSaturday2.Name = "txtSaturday2"
        Me.txtSaturday2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtSaturday2.Tag = ""
        Me.txtSaturday2.Text = "Saturday2"
        Me.txtSaturday2.Top = 0.0!
        Me.txtSaturday2.Width = 0.125!
        '
        'txtGroupDesignation
        '
        Me.txtGroupDesignation.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid

    End Sub

End Class
