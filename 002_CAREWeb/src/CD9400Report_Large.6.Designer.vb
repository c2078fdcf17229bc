Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report_Large))
        Me.txtSunday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday2.DataField = "Sunday2"
        Me.txtSunday2.Height = 0.2083333!
        Me.txtSunday2.Left = 4.166667!
        Me.txtSunday2.Name = "txtSunday2"
        Me.txtSunday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSunday2.Tag = ""
        Me.txtSunday2.Text = "Sunday2"
        Me.txtSunday2.Top = 0!
        Me.txtSunday2.Width = 0.125!
        Me.txtMonday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday2.DataField = "Monday2"
        Me.txtMonday2.Height = 0.2083333!
        Me.txtMonday2.Left = 4.291667!
        Me.txtMonday2.Name = "txtMonday2"
        Me.txtMonday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonday2.Tag = ""
        Me.txtMonday2.Text = "Monday2"
        Me.txtMonday2.Top = 0!
        Me.txtMonday2.Width = 0.125!
        Me.txtTuesday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday2.DataField = "Tuesday2"
        Me.txtTuesday2.Height = 0.2083333!
        Me.txtTuesday2.Left = 4.416667!
        Me.txtTuesday2.Name = "txtTuesday2"
        Me.txtTuesday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTuesday2.Tag = ""
        Me.txtTuesday2.Text = "Tuesday2"
        Me.txtTuesday2.Top = 0!
        Me.txtTuesday2.Width = 0.125!
        Me.txtWednesday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday2.DataField = "Wednesday2"
        Me.txtWednesday2.Height = 0.2083333!
        Me.txtWednesday2.Left = 4.541667!
        Me.txtWednesday2.Name = "txtWednesday2"
        Me.txtWednesday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtWednesday2.Tag = ""
        Me.txtWednesday2.Text = "Wednesday2"
        Me.txtWednesday2.Top = 0!
        Me.txtWednesday2.Width = 0.125!
        Me.txtThursday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday2.DataField = "Thursday2"
        Me.txtThursday2.Height = 0.2083333!
        Me.txtThursday2.Left = 4.666667!
        Me.txtThursday2.Name = "txtThursday2"
        Me.txtThursday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtThursday2.Tag = ""
        Me.txtThursday2.Text = "Thursday2"
        Me.txtThursday2.Top = 0!
        Me.txtThursday2.Width = 0.125!
        Me.txtFriday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday2.DataField = "Friday2"
        Me.txtFriday2.Height = 0.2083333!
        Me.txtFriday2.Left = 4.791667!
        Me.txtFriday2.Name = "txtFriday2"
        Me.txtFriday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtFriday2.Tag = ""
        Me.txtFriday2.Text = "Friday2"
        Me.txtFriday2.Top = 0!
        Me.txtFriday2.Width = 0.125!
        Me.txtSaturday2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday2.DataField = "Saturday2"
        Me.txtSaturday2.Height = 0.2083333!
        Me.txtSaturday2.Left = 4.916667!
        Me.txtSaturday2.Name = "txtSaturday2"
        Me.txtSaturday2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSaturday2.Tag = ""
        Me.txtSaturday2.Text = "Saturday2"
        Me.txtSaturday2.Top = 0!
        Me.txtSaturday2.Width = 0.125!
        Me.txtGroupDesignation.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGroupDesignation.DataField = "GroupDesignation"
        Me.txtGroupDesignation.Height = 0.2083333!
        Me.txtGroupDesignation.Left = 1.5!
        Me.txtGroupDesignation.Name = "txtGroupDesignation"
        Me.txtGroupDesignation.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtGroupDesignation.Tag = ""
        Me.txtGroupDesignation.Text = "GroupDesignation"
        Me.txtGroupDesignation.Top = 0!
        Me.txtGroupDesignation.Width = 0.3333333!
        Me.txtDailyFee.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyFee.DataField = "DailyFee"
        Me.txtDailyFee.Height = 0.2083333!
        Me.txtDailyFee.Left = 1.833333!
        Me.txtDailyFee.Name = "txtDailyFee"
        Me.txtDailyFee.OutputFormat = resources.GetString("txtDailyFee.OutputFormat")
        Me.txtDailyFee.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtDailyFee.Tag = ""
        Me.txtDailyFee.Text = "DailyFee"
        Me.txtDailyFee.Top = 0!
        Me.txtDailyFee.Width = 0.375!
        Me.txtSunday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday1.DataField = "Sunday1"
        Me.txtSunday1.Height = 0.2083333!
        Me.txtSunday1.Left = 2.208333!
        Me.txtSunday1.Name = "txtSunday1"
        Me.txtSunday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSunday1.Tag = ""
        Me.txtSunday1.Text = "Sunday1"
        Me.txtSunday1.Top = 0!
        Me.txtSunday1.Width = 0.125!
        Me.txtMonday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday1.DataField = "Monday1"
        Me.txtMonday1.Height = 0.2083333!
        Me.txtMonday1.Left = 2.333333!
        Me.txtMonday1.Name = "txtMonday1"
        Me.txtMonday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonday1.Tag = ""
        Me.txtMonday1.Text = "Monday1"
        Me.txtMonday1.Top = 0!
        Me.txtMonday1.Width = 0.125!
        Me.txtTuesday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday1.DataField = "Tuesday1"
        Me.txtTuesday1.Height = 0.2083333!
        Me.txtTuesday1.Left = 2.458333!
        Me.txtTuesday1.Name = "txtTuesday1"
        Me.txtTuesday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTuesday1.Tag = ""
        Me.txtTuesday1.Text = "Tuesday1"
        Me.txtTuesday1.Top = 0!
        Me.txtTuesday1.Width = 0.125!
        Me.txtWednesday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday1.DataField = "Wednesday1"
        Me.txtWednesday1.Height = 0.2083333!
        Me.txtWednesday1.Left = 2.583333!
        Me.txtWednesday1.Name = "txtWednesday1"
        Me.txtWednesday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtWednesday1.Tag = ""
        Me.txtWednesday1.Text = "Wednesday1"
        Me.txtWednesday1.Top = 0!
        Me.txtWednesday1.Width = 0.125!
        Me.txtThursday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday1.DataField = "Thursday1"
        Me.txtThursday1.Height = 0.2083333!
        Me.txtThursday1.Left = 2.708333!
        Me.txtThursday1.Name = "txtThursday1"
        Me.txtThursday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtThursday1.Tag = ""
        Me.txtThursday1.Text = "Thursday1"
        Me.txtThursday1.Top = 0!
        Me.txtThursday1.Width = 0.125!
        Me.txtFriday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday1.DataField = "Friday1"
        Me.txtFriday1.Height = 0.2083333!
        Me.txtFriday1.Left = 2.833333!
        Me.txtFriday1.Name = "txtFriday1"
        Me.txtFriday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtFriday1.Tag = ""
        Me.txtFriday1.Text = "Friday1"
        Me.txtFriday1.Top = 0!
        Me.txtFriday1.Width = 0.125!
        Me.txtSaturday1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday1.DataField = "Saturday1"
        Me.txtSaturday1.Height = 0.2083333!
        Me.txtSaturday1.Left = 2.958333!
        Me.txtSaturday1.Name = "txtSaturday1"
        Me.txtSaturday1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSaturday1.Tag = ""
        Me.txtSaturday1.Text = "Saturday1"
        Me.txtSaturday1.Top = 0!
        Me.txtSaturday1.Width = 0.125!
        Me.txtSunday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday6.DataField = "Sunday6"
        Me.txtSunday6.Height = 0.2083333!
        Me.txtSunday6.Left = 12.0!
        Me.txtSunday6.Name = "txtSunday6"
        Me.txtSunday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSunday6.Tag = ""
        Me.txtSunday6.Text = "Sunday6"
        Me.txtSunday6.Top = 0!
        Me.txtSunday6.Width = 0.125!
        Me.txtMonday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday6.DataField = "Monday6"
        Me.txtMonday6.Height = 0.2083333!
        Me.txtMonday6.Left = 12.125!
        Me.txtMonday6.Name = "txtMonday6"
        Me.txtMonday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonday6.Tag = ""
        Me.txtMonday6.Text = "Monday6"
        Me.txtMonday6.Top = 0!
        Me.txtMonday6.Width = 0.125!
        Me.txtTuesday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday6.DataField = "Tuesday6"
        Me.txtTuesday6.Height = 0.2083333!
        Me.txtTuesday6.Left = 12.25!
        Me.txtTuesday6.Name = "txtTuesday6"
        Me.txtTuesday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTuesday6.Tag = ""
        Me.txtTuesday6.Text = "Tuesday6"
        Me.txtTuesday6.Top = 0!
        Me.txtTuesday6.Width = 0.125!
        Me.txtWednesday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday6.DataField = "Wednesday6"
        Me.txtWednesday6.Height = 0.2083333!
        Me.txtWednesday6.Left = 12.375!
        Me.txtWednesday6.Name = "txtWednesday6"
        Me.txtWednesday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtWednesday6.Tag = ""
        Me.txtWednesday6.Text = "Wednesday6"
        Me.txtWednesday6.Top = 0!
        Me.txtWednesday6.Width = 0.125!
        Me.txtThursday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday6.DataField = "Thursday6"
        Me.txtThursday6.Height = 0.2083333!
        Me.txtThursday6.Left = 12.5!
        Me.txtThursday6.Name = "txtThursday6"
        Me.txtThursday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtThursday6.Tag = ""
        Me.txtThursday6.Text = "Thursday6"
        Me.txtThursday6.Top = 0!
        Me.txtThursday6.Width = 0.125!
        Me.txtFriday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday6.DataField = "Friday6"
        Me.txtFriday6.Height = 0.2083333!
        Me.txtFriday6.Left = 12.625!
        Me.txtFriday6.Name = "txtFriday6"
        Me.txtFriday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtFriday6.Tag = ""
        Me.txtFriday6.Text = "Friday6"
        Me.txtFriday6.Top = 0!
        Me.txtFriday6.Width = 0.125!
        Me.txtSaturday6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday6.DataField = "Saturday6"
        Me.txtSaturday6.Height = 0.2083333!
        Me.txtSaturday6.Left = 12.75!
        Me.txtSaturday6.Name = "txtSaturday6"
        Me.txtSaturday6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSaturday6.Tag = ""
        Me.txtSaturday6.Text = "Saturday6"
        Me.txtSaturday6.Top = 0!
        Me.txtSaturday6.Width = 0.125!
        Me.txtAmountReceived6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived6.DataField = "AmountReceived6"
        Me.txtAmountReceived6.Height = 0.2083333!
        Me.txtAmountReceived6.Left = 12.875!
        Me.txtAmountReceived6.Name = "txtAmountReceived6"
        Me.txtAmountReceived6.OutputFormat = resources.GetString("txtAmountReceived6.OutputFormat")
        Me.txtAmountReceived6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtAmountReceived6.Tag = ""
        Me.txtAmountReceived6.Text = "AmountReceived6"
        Me.txtAmountReceived6.Top = 0!
        Me.txtAmountReceived6.Width = 0.375!
        Me.txtReceiptNumberAndDate6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate6.DataField = "ReceiptNumberAndDate6"
        Me.txtReceiptNumberAndDate6.Height = 0.2083333!
        Me.txtReceiptNumberAndDate6.Left = 13.25!
        Me.txtReceiptNumberAndDate6.Name = "txtReceiptNumberAndDate6"
        Me.txtReceiptNumberAndDate6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtReceiptNumberAndDate6.Tag = ""
        Me.txtReceiptNumberAndDate6.Text = "ReceiptNumberAndDate6"
        Me.txtReceiptNumberAndDate6.Top = 0!
        Me.txtReceiptNumberAndDate6.Width = 0.7083333!
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.infoFooterLeftPage, Me.infoFooterRunDateTime})
        Me.PageFooter.Height = 0.209!
        Me.PageFooter.Name = "PageFooter"
        '
        'infoFooterLeftPage
        '
        Me.infoFooterLeftPage.FormatString = "Page {PageNumber} of {PageCount}"
        Me.infoFooterLeftPage.Height = 0.167!
        Me.infoFooterLeftPage.Left = 11.166!
        Me.infoFooterLeftPage.Name = "infoFooterLeftPage"
        Me.infoFooterLeftPage.Style = "font-family: Times New Roman; font-size: 8pt; font-style: normal; text-align: rig" &
    "ht"
        Me.infoFooterLeftPage.Top = 0.042!
        Me.infoFooterLeftPage.Width = 5.291999!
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
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label287, Me.Label277, Me.txtMonth, Me.txtSite, Me.txtAgency, Me.Label272, Me.Label268, Me.Label266, Me.Label267, Me.Box269, Me.Label270, Me.Line271, Me.Box273, Me.Label274, Me.Label275, Me.Label276, Me.Line282, Me.Line283, Me.Line284, Me.Box285, Me.Box286, Me.Box288, Me.Box289, Me.Box290, Me.Label291, Me.Label292, Me.Label293, Me.Label294, Me.Line295, Me.Line296, Me.Line297, Me.Line298, Me.Line299, Me.Label300, Me.Line301, Me.Line302, Me.Line303, Me.Label278, Me.Label279, Me.Label280, Me.TextBox66})
        Me.ReportHeader.Height = 1.916667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label287
        '
        Me.Label287.Height = 0.15625!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 13.04167!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Deposits"
        Me.Label287.Top = 0.04166667!
        Me.Label287.Width = 3.375!
        '
        'Label277
        '
        Me.Label277.Height = 0.1666667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 6.25!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label277.Tag = ""
        Me.Label277.Text = "Director, teacher, or authorized employee"
        Me.Label277.Top = 1.708333!
        Me.Label277.Width = 3.916667!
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
        Me.txtSite.Left = 0.583!
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSite.Tag = ""
        Me.txtSite.Text = "Site"
        Me.txtSite.Top = 1.417!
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
        'Label272
        '
        Me.Label272.Height = 0.5833333!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 0.2916667!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label272.Tag = ""
        Me.Label272.Text = "E - First day of enrollment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L - Last day of enrollment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A - Absent unexcu" &
    "sed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@ - Absent excused"
        Me.Label272.Top = 0.4791667!
        Me.Label272.Width = 1.5!
        '
        'Label268
        '
        Me.Label268.Height = 0.1666667!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 0.04166667!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align:" &
    " center"
        Me.Label268.Tag = ""
        Me.Label268.Text = "(See reverse for instructions)"
        Me.Label268.Top = 0.2083333!
        Me.Label268.Width = 16.45833!
        '
        'Label266
        '
        Me.Label266.Height = 0.2083333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166667!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Enrollment and Attendance Register for Child Care and Development Programs"
        Me.Label266.Top = 0.0!
        Me.Label266.Width = 16.45833!
        '
        'Label267
        '
        Me.Label267.Height = 0.375!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 0.04166667!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label267.Tag = ""
        Me.Label267.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Development Division" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For" &
    "m CD-9400 (rev 10/01)"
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
        Me.Box269.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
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
        Me.Label270.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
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
        Me.Box273.Left = 6.208333!
        Me.Box273.Name = "Box273"
        Me.Box273.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box273.Tag = ""
        Me.Box273.Top = 0.75!
        Me.Box273.Width = 4.0!
        '
        'Label274
        '
        Me.Label274.Height = 0.1666667!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 6.25!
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
        Me.Label275.Left = 6.25!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: normal; text-align:" &
    " left; ddo-char-set: 1"
        Me.Label275.Tag = ""
        Me.Label275.Text = "To the best of my knowledge and belief, this Register page has been kept as requi" &
    "red by " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "law and in accordance with the instructions of the Superintendent of Publ" &
    "ic Instruction."
        Me.Label275.Top = 0.9583333!
        Me.Label275.Width = 3.916667!
        '
        'Label276
        '
        Me.Label276.Height = 0.1666667!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 6.25!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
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
        Me.Box285.Left = 13.0!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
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
        Me.Box286.Left = 13.0!
        Me.Box286.Name = "Box286"
        Me.Box286.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box286.Tag = ""
        Me.Box286.Top = 0.0!

    End Sub

End Class
