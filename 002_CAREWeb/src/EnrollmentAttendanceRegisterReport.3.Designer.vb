Partial Public Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
            Me.Text104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text104.DataField = "Monday4"
            Me.Text104.Height = 0.1666667!
            Me.Text104.Left = 4.291667!
            Me.Text104.Name = "Text104"
            Me.Text104.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text104.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text104.Tag = ""
            Me.Text104.Text = "Monday4"
            Me.Text104.Top = 0!
            Me.Text104.Width = 0.125!
            'Text105
            Me.Text105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text105.DataField = "Tuesday4"
            Me.Text105.Height = 0.1666667!
            Me.Text105.Left = 4.416667!
            Me.Text105.Name = "Text105"
            Me.Text105.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text105.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text105.Tag = ""
            Me.Text105.Text = "Tuesday4"
            Me.Text105.Top = 0!
            Me.Text105.Width = 0.125!
            'Text106
            Me.Text106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text106.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text106.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text106.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text106.DataField = "Wednesday4"
            Me.Text106.Height = 0.1666667!
            Me.Text106.Left = 4.541667!
            Me.Text106.Name = "Text106"
            Me.Text106.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text106.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text106.Tag = ""
            Me.Text106.Text = "Wednesday4"
            Me.Text106.Top = 0!
            Me.Text106.Width = 0.125!
            'Text107
            Me.Text107.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text107.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text107.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text107.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text107.DataField = "Thursday4"
            Me.Text107.Height = 0.1666667!
            Me.Text107.Left = 4.666667!
            Me.Text107.Name = "Text107"
            Me.Text107.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text107.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text107.Tag = ""
            Me.Text107.Text = "Thursday4"
            Me.Text107.Top = 0!
            Me.Text107.Width = 0.125!
            'Text108
            Me.Text108.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text108.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text108.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text108.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text108.DataField = "Friday4"
            Me.Text108.Height = 0.1666667!
            Me.Text108.Left = 4.791667!
            Me.Text108.Name = "Text108"
            Me.Text108.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text108.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text108.Tag = ""
            Me.Text108.Text = "Friday4"
            Me.Text108.Top = 0!
            Me.Text108.Width = 0.125!
            'Text109
            Me.Text109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text109.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text109.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text109.DataField = "Monday5"
            Me.Text109.Height = 0.1666667!
            Me.Text109.Left = 4.916667!
            Me.Text109.Name = "Text109"
            Me.Text109.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text109.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text109.Tag = ""
            Me.Text109.Text = "Monday5"
            Me.Text109.Top = 0!
            Me.Text109.Width = 0.125!
            'Text110
            Me.Text110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text110.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text110.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text110.DataField = "Tuesday5"
            Me.Text110.Height = 0.1666667!
            Me.Text110.Left = 5.041667!
            Me.Text110.Name = "Text110"
            Me.Text110.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text110.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text110.Tag = ""
            Me.Text110.Text = "Tuesday5"
            Me.Text110.Top = 0!
            Me.Text110.Width = 0.125!
            'Text111
            Me.Text111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text111.DataField = "Wednesday5"
            Me.Text111.Height = 0.1666667!
            Me.Text111.Left = 5.166667!
            Me.Text111.Name = "Text111"
            Me.Text111.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text111.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text111.Tag = ""
            Me.Text111.Text = "Wednesday5"
            Me.Text111.Top = 0!
            Me.Text111.Width = 0.125!
            'Text112
            Me.Text112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text112.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text112.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text112.DataField = "Thursday5"
            Me.Text112.Height = 0.1666667!
            Me.Text112.Left = 5.291667!
            Me.Text112.Name = "Text112"
            Me.Text112.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text112.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text112.Tag = ""
            Me.Text112.Text = "Thursday5"
            Me.Text112.Top = 0!
            Me.Text112.Width = 0.125!
            'Text113
            Me.Text113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text113.DataField = "Friday5"
            Me.Text113.Height = 0.1666667!
            Me.Text113.Left = 5.416667!
            Me.Text113.Name = "Text113"
            Me.Text113.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text113.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text113.Tag = ""
            Me.Text113.Text = "Friday5"
            Me.Text113.Top = 0!
            Me.Text113.Width = 0.125!
            'txtDaysOfAttendance
            Me.txtDaysOfAttendance.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDaysOfAttendance.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDaysOfAttendance.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDaysOfAttendance.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDaysOfAttendance.DataField = "DaysOfAttendance"
            Me.txtDaysOfAttendance.Height = 0.1666667!
            Me.txtDaysOfAttendance.Left = 6.666667!
            Me.txtDaysOfAttendance.Name = "txtDaysOfAttendance"
            Me.txtDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.txtDaysOfAttendance.Tag = ""
            Me.txtDaysOfAttendance.Text = "DaysOfAttendance"
            Me.txtDaysOfAttendance.Top = 0!
            Me.txtDaysOfAttendance.Width = 0.5!
            'Text116
            Me.Text116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text116.DataField = "DaysOfAbsence"
            Me.Text116.Height = 0.1666667!
            Me.Text116.Left = 7.166667!
            Me.Text116.Name = "Text116"
            Me.Text116.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text116.Tag = ""
            Me.Text116.Text = "DaysOfAbsence"
            Me.Text116.Top = 0!
            Me.Text116.Width = 0.5!
            'Text117
            Me.Text117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text117.DataField = "PreviousBestInterestDays"
            Me.Text117.Height = 0.1666667!
            Me.Text117.Left = 7.666667!
            Me.Text117.Name = "Text117"
            Me.Text117.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text117.Tag = ""
            Me.Text117.Text = "PreviousBestInterestDays"
            Me.Text117.Top = 0!
            Me.Text117.Width = 0.5416667!
            'Text118
            Me.Text118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text118.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text118.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text118.DataField = "DaysOfBestInterest"
            Me.Text118.Height = 0.1666667!
            Me.Text118.Left = 8.208333!
            Me.Text118.Name = "Text118"
            Me.Text118.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text118.Tag = ""
            Me.Text118.Text = "DaysOfBestInterest"
            Me.Text118.Top = 0!
            Me.Text118.Width = 0.5!
            'Text119
            Me.Text119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text119.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text119.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text119.DataField = "TotalDaysOfBestInterest"
            Me.Text119.Height = 0.1666667!
            Me.Text119.Left = 8.708333!
            Me.Text119.Name = "Text119"
            Me.Text119.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text119.Tag = ""
            Me.Text119.Text = "TotalDaysOfBestInterest"
            Me.Text119.Top = 0!
            Me.Text119.Width = 0.5416667!
            'Text120
            Me.Text120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text120.Height = 0.1666667!
            Me.Text120.Left = 9.25!
            Me.Text120.Name = "Text120"
            Me.Text120.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
            Me.Text120.Tag = ""
            Me.Text120.Text = Nothing
            Me.Text120.Top = 0!
            Me.Text120.Width = 1.197917!
            'Line121
            Me.Line121.Height = 0.1659722!
            Me.Line121.Left = 3.040972!
            Me.Line121.LineWeight = 2.0!
            Me.Line121.Name = "Line121"
            Me.Line121.Tag = ""
            Me.Line121.Top = 0!
            Me.Line121.Width = 0!
            Me.Line121.X1 = 3.040972!
            Me.Line121.X2 = 3.040972!
            Me.Line121.Y1 = 0!
            Me.Line121.Y2 = 0.1659722!
            'Line122
            Me.Line122.Height = 0.1659722!
            Me.Line122.Left = 3.666667!
            Me.Line122.LineWeight = 2.0!
            Me.Line122.Name = "Line122"
            Me.Line122.Tag = ""
            Me.Line122.Top = 0!
            Me.Line122.Width = 0!
            Me.Line122.X1 = 3.666667!
            Me.Line122.X2 = 3.666667!
            Me.Line122.Y1 = 0!
            Me.Line122.Y2 = 0.1659722!
            'Line123
            Me.Line123.Height = 0.1659722!
            Me.Line123.Left = 4.290972!
            Me.Line123.LineWeight = 2.0!
            Me.Line123.Name = "Line123"
            Me.Line123.Tag = ""
            Me.Line123.Top = 0!
            Me.Line123.Width = 0!
            Me.Line123.X1 = 4.290972!
            Me.Line123.X2 = 4.290972!
            Me.Line123.Y1 = 0!
            Me.Line123.Y2 = 0.1659722!
            'Line124
            Me.Line124.Height = 0.1659722!
            Me.Line124.Left = 4.916667!
            Me.Line124.LineWeight = 2.0!
            Me.Line124.Name = "Line124"
            Me.Line124.Tag = ""
            Me.Line124.Top = 0!
            Me.Line124.Width = 0!
            Me.Line124.X1 = 4.916667!
            Me.Line124.X2 = 4.916667!
            Me.Line124.Y1 = 0!
            Me.Line124.Y2 = 0.1659722!
            'Line125
            Me.Line125.Height = 0.1659722!
            Me.Line125.Left = 5.540972!
            Me.Line125.LineWeight = 2.0!
            Me.Line125.Name = "Line125"
            Me.Line125.Tag = ""
            Me.Line125.Top = 0!
            Me.Line125.Width = 0!
            Me.Line125.X1 = 5.540972!
            Me.Line125.X2 = 5.540972!
            Me.Line125.Y1 = 0!
            Me.Line125.Y2 = 0.1659722!
            'Text162
            Me.Text162.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text162.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text162.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text162.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text162.DataField = "DaysOfEnrollment"
            Me.Text162.Height = 0.1666667!
            Me.Text162.Left = 6.166667!
            Me.Text162.Name = "Text162"
            Me.Text162.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text162.Tag = ""
            Me.Text162.Text = "DaysOfEnrollment"
            Me.Text162.Top = 0!
            Me.Text162.Width = 0.5!
            'Text182
            Me.Text182.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text182.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text182.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text182.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text182.DataField = "Tuesday6"
            Me.Text182.Height = 0.1666667!
            Me.Text182.Left = 5.666667!
            Me.Text182.Name = "Text182"
            Me.Text182.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text182.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text182.Tag = ""
            Me.Text182.Text = "Tuesday6"
            Me.Text182.Top = 0!
            Me.Text182.Width = 0.125!
            'Text183
            Me.Text183.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text183.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text183.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text183.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text183.DataField = "Wednesday6"
            Me.Text183.Height = 0.1666667!
            Me.Text183.Left = 5.791667!
            Me.Text183.Name = "Text183"
            Me.Text183.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text183.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text183.Tag = ""
            Me.Text183.Text = "Wednesday6"
            Me.Text183.Top = 0!
            Me.Text183.Width = 0.125!
            'Text184
            Me.Text184.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text184.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text184.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text184.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text184.DataField = "Thursday6"
            Me.Text184.Height = 0.1666667!
            Me.Text184.Left = 5.916667!
            Me.Text184.Name = "Text184"
            Me.Text184.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text184.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text184.Tag = ""
            Me.Text184.Text = "Thursday6"
            Me.Text184.Top = 0!
            Me.Text184.Width = 0.125!
            'Text185
            Me.Text185.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text185.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text185.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text185.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Text185.DataField = "Friday6"
            Me.Text185.Height = 0.1666667!
            Me.Text185.Left = 6.041667!
            Me.Text185.Name = "Text185"
            Me.Text185.Style = "background-color: White; color: Black; font-size: 5pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
            Me.Text185.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.Text185.Tag = ""
            Me.Text185.Text = "Friday6"
            Me.Text185.Top = 0!
            Me.Text185.Width = 0.125!
            'Line186
            Me.Line186.Height = 0.1659722!
            Me.Line186.Left = 6.165972!
            Me.Line186.LineWeight = 2.0!
            Me.Line186.Name = "Line186"
            Me.Line186.Tag = ""
            Me.Line186.Top = 0!
            Me.Line186.Width = 0!
            Me.Line186.X1 = 6.165972!
            Me.Line186.X2 = 6.165972!
            Me.Line186.Y1 = 0!
            Me.Line186.Y2 = 0.1659722!
            'PageFooter
            Me.PageFooter.BackColor = System.Drawing.Color.White
            Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
            Me.PageFooter.Height = 0.2!
            Me.PageFooter.Name = "PageFooter"
            'ReportInfo1
            Me.ReportInfo1.CanShrink = True
            Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
            Me.ReportInfo1.Height = 0.2!
            Me.ReportInfo1.Left = 0!
            Me.ReportInfo1.Name = "ReportInfo1"
            Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
            Me.ReportInfo1.Top = 0!
            Me.ReportInfo1.Width = 4.552!
            'ReportInfo2
            Me.ReportInfo2.CanShrink = True
            Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
            Me.ReportInfo2.Height = 0.2!
            Me.ReportInfo2.Left = 7.323!
            Me.ReportInfo2.Name = "ReportInfo2"
            Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
            Me.ReportInfo2.Top = 0!
            Me.ReportInfo2.Width = 3.125!
            'Label15
            Me.Label15.Height = 0.1506584!
            Me.Label15.HyperLink = Nothing
            Me.Label15.Left = 4.59895!
            Me.Label15.Name = "Label15"
            Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
            Me.Label15.Text = "CARE"
            Me.Label15.Top = 0.0246708!
            Me.Label15.Width = 1.3021!
            'ProviderNameHeader
            Me.ProviderNameHeader.BackColor = System.Drawing.Color.White
            Me.ProviderNameHeader.DataField = "ProviderName"
            Me.ProviderNameHeader.Height = 0!
            Me.ProviderNameHeader.Name = "ProviderNameHeader"
            'ProviderNameFooter
            Me.ProviderNameFooter.BackColor = System.Drawing.Color.White
            Me.ProviderNameFooter.CanGrow = False
            Me.ProviderNameFooter.Height = 0!
            Me.ProviderNameFooter.KeepTogether = True
            Me.ProviderNameFooter.Name = "ProviderNameFooter"
            Me.ProviderNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            Me.ProviderNameFooter.Visible = False
            'ProgramIDHeader
            Me.ProgramIDHeader.CanGrow = False
            Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDay37, Me.Label167, Me.txtDay34, Me.txtDay27, Me.txtDay30, Me.txtDay20, Me.txtDay23, Me.txtDay13, Me.txtDay16, Me.txtDay9, Me.Label38, Me.Label39, Me.Label40, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Line54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Line60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Line66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.Line72, Me.lblDaysOfEnrollment, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.txtDay3, Me.txtDay4, Me.txtDay5, Me.txtDay6, Me.Line48, Me.txtDay10, Me.txtDay11, Me.txtDay12, Me.txtDay17, Me.txtDay18, Me.txtDay19, Me.txtDay24, Me.txtDay25, Me.txtDay26, Me.txtDay31, Me.txtDay32, Me.txtDay33, Me.txtDay2, Me.txtDay41, Me.Label168, Me.Label169, Me.Label170, Me.Label171, Me.Line172, Me.txtDay38, Me.txtDay39, Me.txtDay40, Me.TextBox7, Me.Label73, Me.Label8, Me.Label7, Me.Label10, Me.txtAgencyName, Me.Label12, Me.Label13, Me.Label14, Me.Box18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.txtProviderName, Me.txtClassroomTeacherName, Me.txtMonthYear, Me.Label193, Me.txtClassName, Me.Label198, Me.txtProgram, Me.Label9, Me.Label11, Me.Label16, Me.Label17, Me.Label18, Me.Label32, Me.Label33, Me.Label41, Me.Label42, Me.Label48, Me.Label54, Me.Label60, Me.Label66, Me.Label72})
            Me.ProgramIDHeader.DataField = "ProgramID"
            Me.ProgramIDHeader.Height = 2.843917!
            Me.ProgramIDHeader.KeepTogether = True
            Me.ProgramIDHeader.Name = "ProgramIDHeader"
            'txtDay37
            Me.txtDay37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay37.DataField = "Day37"
            Me.txtDay37.Height = 0.4576389!
            Me.txtDay37.Left = 5.53125!
            Me.txtDay37.Name = "txtDay37"
            Me.txtDay37.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay37.Tag = ""
            Me.txtDay37.Text = "Day37"
            Me.txtDay37.Top = 1.771!
            Me.txtDay37.Width = 0.125!
            'Label167
            Me.Label167.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label167.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label167.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label167.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label167.Height = 0.6034721!
            Me.Label167.HyperLink = Nothing
            Me.Label167.Left = 5.53125!
            Me.Label167.Name = "Label167"
            Me.Label167.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
            Me.Label167.Tag = ""
            Me.Label167.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M"
            Me.Label167.Top = 2.229333!
            Me.Label167.Width = 0.125!
            'txtDay34
            Me.txtDay34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay34.DataField = "Day34"
            Me.txtDay34.Height = 0.4576389!
            Me.txtDay34.Left = 5.40625!
            Me.txtDay34.Name = "txtDay34"
            Me.txtDay34.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay34.Tag = ""
            Me.txtDay34.Text = "Day34"
            Me.txtDay34.Top = 1.771!
            Me.txtDay34.Width = 0.125!
            'txtDay27
            Me.txtDay27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay27.DataField = "Day27"
            Me.txtDay27.Height = 0.4576389!
            Me.txtDay27.Left = 4.78125!
            Me.txtDay27.Name = "txtDay27"
            Me.txtDay27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay27.Tag = ""
            Me.txtDay27.Text = "Day27"
            Me.txtDay27.Top = 1.771!
            Me.txtDay27.Width = 0.125!
            'txtDay30
            Me.txtDay30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay30.DataField = "Day30"
            Me.txtDay30.Height = 0.4576389!
            Me.txtDay30.Left = 4.90625!
            Me.txtDay30.Name = "txtDay30"
            Me.txtDay30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay30.Tag = ""
            Me.txtDay30.Text = "Day30"
            Me.txtDay30.Top = 1.771!
            Me.txtDay30.Width = 0.125!
            'txtDay20
            Me.txtDay20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay20.DataField = "Day20"
            Me.txtDay20.Height = 0.4576389!
            Me.txtDay20.Left = 4.15625!
            Me.txtDay20.Name = "txtDay20"
            Me.txtDay20.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay20.Tag = ""
            Me.txtDay20.Text = "Day20"
            Me.txtDay20.Top = 1.771!
            Me.txtDay20.Width = 0.125!
            'txtDay23
            Me.txtDay23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay23.DataField = "Day23"
            Me.txtDay23.Height = 0.4576389!
            Me.txtDay23.Left = 4.28125!
            Me.txtDay23.Name = "txtDay23"
            Me.txtDay23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay23.Tag = ""
            Me.txtDay23.Text = "Day23"
            Me.txtDay23.Top = 1.771!
            Me.txtDay23.Width = 0.125!
            'txtDay13
            Me.txtDay13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay13.DataField = "Day13"
            Me.txtDay13.Height = 0.4576389!
            Me.txtDay13.Left = 3.53125!
            Me.txtDay13.Name = "txtDay13"
            Me.txtDay13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay13.Tag = ""
            Me.txtDay13.Text = "Day13"
            Me.txtDay13.Top = 1.771!
            Me.txtDay13.Width = 0.125!
            'txtDay16
            Me.txtDay16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay16.DataField = "Day16"
            Me.txtDay16.Height = 0.4576389!
            Me.txtDay16.Left = 3.65625!
            Me.txtDay16.Name = "txtDay16"
            Me.txtDay16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay16.Tag = ""
            Me.txtDay16.Text = "Day16"
            Me.txtDay16.Top = 1.771!
            Me.txtDay16.Width = 0.125!
            'txtDay9
            Me.txtDay9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.txtDay9.DataField = "Day9"
            Me.txtDay9.Height = 0.4576389!
            Me.txtDay9.Left = 3.03125!
            Me.txtDay9.Name = "txtDay9"
            Me.txtDay9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
            Me.txtDay9.Tag = ""
            Me.txtDay9.Text = "Day9"
            Me.txtDay9.Top = 1.771!
            Me.txtDay9.Width = 0.125!
            'Label38
            Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label38.Height = 1.072917!
            Me.Label38.HyperLink = Nothing
            Me.Label38.Left = 0!
            Me.Label38.Name = "Label38"
            Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
            Me.Label38.Tag = ""
            Me.Label38.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#"
            Me.Label38.Top = 1.771!
            Me.Label38.Width = 0.2916667!
            'Label39
            Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label39.Height = 1.072917!
            Me.Label39.HyperLink = Nothing
            Me.Label39.Left = 0.2916667!
            Me.Label39.Name = "Label39"
            Me.Label39.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
            Me.Label39.Tag = ""
            Me.Label39.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LAST NAME"
            Me.Label39.Top = 1.771!
            Me.Label39.Width = 1.041667!
            'Label40
            Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label40.Height = 1.072917!
            Me.Label40.HyperLink = Nothing
            Me.Label40.Left = 1.329861!
            Me.Label40.Name = "Label40"
            Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
            Me.Label40.Tag = ""
            Me.Label40.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FIRST " &
    "NAME"
            Me.Label40.Top = 1.771!
            Me.Label40.Width = 1.083333!
            'Label43
            Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            Me.Label43.Height = 0.6034721!
            Me.Label43.HyperLink = Nothing
            Me.Label43.Left = 2.40625!
            Me.Label43.Name = "Label43"
            Me.Label43.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
            Me.Label43.Tag = ""
            Me.Label43.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M"
            Me.Label43.Top = 2.229333!
            Me.Label43.Width = 0.125!
            'Label44
            Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            End Sub
    End Class
