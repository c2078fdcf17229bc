Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports CAREData.DBUtilities
Imports CAREWeb.FENVARIOReportBusinessObjects
Imports CAREData
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CAREWeb.FENVARIOReportData
Imports CAREData.ReportProperties
Imports GrapeCity.ActiveReports.Rendering.EmbeddedFonts.Converters

Partial Public Class FENVARIO9500AttendanceReport

    Inherits SectionReport

#Region "Component Designer generated code"
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "AdjustedDaysOfEnrollment"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 9.264!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtTotal.SummaryGroup = "CertifiedHeader"
        Me.txtTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "AdjustedDaysOfEnrollment"
        Me.txtTotal.Top = 0.677!
        Me.txtTotal.Width = 1.331!
        '
        'Line17
        '
        Me.Line17.Height = 0.2503331!
        Me.Line17.Left = 4.676!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.635!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 4.676!
        Me.Line17.X2 = 4.676!
        Me.Line17.Y1 = 0.635!
        Me.Line17.Y2 = 0.8853331!
        '
        'Line19
        '
        Me.Line19.Height = 0.2503331!
        Me.Line19.Left = 6.197!
        Me.Line19.LineWeight = 0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.635!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 6.197!
        Me.Line19.X2 = 6.197!
        Me.Line19.Y1 = 0.635!
        Me.Line19.Y2 = 0.8853331!
        '
        'Line31
        '
        Me.Line31.Height = 0.2503331!
        Me.Line31.Left = 7.718!
        Me.Line31.LineWeight = 0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 0.635!
        Me.Line31.Width = 0!
        Me.Line31.X1 = 7.718!
        Me.Line31.X2 = 7.718!
        Me.Line31.Y1 = 0.635!
        Me.Line31.Y2 = 0.8853331!
        '
        'Line32
        '
        Me.Line32.Height = 0.2503331!
        Me.Line32.Left = 9.231!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.635!
        Me.Line32.Width = 0!
        Me.Line32.X1 = 9.231!
        Me.Line32.X2 = 9.231!
        Me.Line32.Y1 = 0.635!
        Me.Line32.Y2 = 0.8853331!
        '
        'TextBox154
        '
        Me.TextBox154.DataField = "Section"
        Me.TextBox154.Height = 0.1666667!
        Me.TextBox154.Left = 2.606!
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: left"
        Me.TextBox154.Tag = ""
        Me.TextBox154.Text = "Section"
        Me.TextBox154.Top = 0.677!
        Me.TextBox154.Visible = False
        Me.TextBox154.Width = 0.369!
        '
        'TextBox159
        '
        Me.TextBox159.Height = 0.1458333!
        Me.TextBox159.Left = 7.714!
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox159.Tag = ""
        Me.TextBox159.Text = "N/A"
        Me.TextBox159.Top = 0.677!
        Me.TextBox159.Width = 1.479!
        '
        'DaysOfAttendanceHeader
        '
        Me.DaysOfAttendanceHeader.Height = 0!
        Me.DaysOfAttendanceHeader.Name = "DaysOfAttendanceHeader"
        '
        'DaysOfAttendanceFooter
        '
        Me.DaysOfAttendanceFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPriorPeriodDaysOfAttendance, Me.txtCurrentDaysOfAttendance, Me.txtDaysOfAttendanceC, Me.Line1164, Me.Line1166, Me.Line1168, Me.Line1169, Me.Label1172, Me.TextBox161, Me.Line38, Me.Line39, Me.Line41, Me.TextBox162, Me.Line43, Me.Line57})
        Me.DaysOfAttendanceFooter.Height = 0.22!
        Me.DaysOfAttendanceFooter.Name = "DaysOfAttendanceFooter"
        Me.DaysOfAttendanceFooter.Visible = False
        '
        'txtPriorPeriodDaysOfAttendance
        '
        Me.txtPriorPeriodDaysOfAttendance.DataField = "PriorPeriodDaysOfAttendance"
        Me.txtPriorPeriodDaysOfAttendance.Height = 0.1458333!
        Me.txtPriorPeriodDaysOfAttendance.Left = 3.23!
        Me.txtPriorPeriodDaysOfAttendance.Name = "txtPriorPeriodDaysOfAttendance"
        Me.txtPriorPeriodDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtPriorPeriodDaysOfAttendance.Tag = ""
        Me.txtPriorPeriodDaysOfAttendance.Text = "PriorPeriodDaysOfAttendance"
        Me.txtPriorPeriodDaysOfAttendance.Top = 0.04166668!
        Me.txtPriorPeriodDaysOfAttendance.Width = 1.416!
        '
        'txtCurrentDaysOfAttendance
        '
        Me.txtCurrentDaysOfAttendance.DataField = "CurrentDaysOfAttendance"
        Me.txtCurrentDaysOfAttendance.Height = 0.1458333!
        Me.txtCurrentDaysOfAttendance.Left = 4.757!
        Me.txtCurrentDaysOfAttendance.Name = "txtCurrentDaysOfAttendance"
        Me.txtCurrentDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtCurrentDaysOfAttendance.Tag = ""
        Me.txtCurrentDaysOfAttendance.Text = "CurrentDaysOfAttendance"
        Me.txtCurrentDaysOfAttendance.Top = 0.04166668!
        Me.txtCurrentDaysOfAttendance.Width = 1.452!
        '
        'txtDaysOfAttendanceC
        '
        Me.txtDaysOfAttendanceC.DataField = "CumulativeDaysOfAttendance"
        Me.txtDaysOfAttendanceC.Height = 0.1458333!
        Me.txtDaysOfAttendanceC.Left = 6.229!
        Me.txtDaysOfAttendanceC.Name = "txtDaysOfAttendanceC"
        Me.txtDaysOfAttendanceC.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtDaysOfAttendanceC.Tag = ""
        Me.txtDaysOfAttendanceC.Text = "CumulativeDaysOfAttendance"
        Me.txtDaysOfAttendanceC.Top = 0.04166668!
        Me.txtDaysOfAttendanceC.Width = 1.479!
        '
        'Line1164
        '
        Me.Line1164.Height = 0.2083333!
        Me.Line1164.Left = 0!
        Me.Line1164.LineWeight = 0!
        Me.Line1164.Name = "Line1164"
        Me.Line1164.Tag = ""
        Me.Line1164.Top = 0!
        Me.Line1164.Width = 0!
        Me.Line1164.X1 = 0!
        Me.Line1164.X2 = 0!
        Me.Line1164.Y1 = 0!
        Me.Line1164.Y2 = 0.2083333!
        '
        'Line1166
        '
        Me.Line1166.Height = 0.2083333!
        Me.Line1166.Left = 3.167!
        Me.Line1166.LineWeight = 0!
        Me.Line1166.Name = "Line1166"
        Me.Line1166.Tag = ""
        Me.Line1166.Top = 0!
        Me.Line1166.Width = 0!
        Me.Line1166.X1 = 3.167!
        Me.Line1166.X2 = 3.167!
        Me.Line1166.Y1 = 0!
        Me.Line1166.Y2 = 0.2083333!
        '
        'Line1168
        '
        Me.Line1168.Height = 0.2083333!
        Me.Line1168.Left = 4.688!
        Me.Line1168.LineWeight = 0!
        Me.Line1168.Name = "Line1168"
        Me.Line1168.Tag = ""
        Me.Line1168.Top = 0!
        Me.Line1168.Width = 0!
        Me.Line1168.X1 = 4.688!
        Me.Line1168.X2 = 4.688!
        Me.Line1168.Y1 = 0!
        Me.Line1168.Y2 = 0.2083333!
        '
        'Line1169
        '
        Me.Line1169.Height = 0.2083333!
        Me.Line1169.Left = 6.209!
        Me.Line1169.LineWeight = 0!
        Me.Line1169.Name = "Line1169"
        Me.Line1169.Tag = ""
        Me.Line1169.Top = 0!
        Me.Line1169.Width = 0!
        Me.Line1169.X1 = 6.209!
        Me.Line1169.X2 = 6.209!
        Me.Line1169.Y1 = 0!
        Me.Line1169.Y2 = 0.2083333!
        '
        'Label1172
        '
        Me.Label1172.Height = 0.15625!
        Me.Label1172.HyperLink = Nothing
        Me.Label1172.Left = 0.03100002!
        Me.Label1172.Name = "Label1172"
        Me.Label1172.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1172.Tag = ""
        Me.Label1172.Text = "DAYS OF ATTENDANCE"
        Me.Label1172.Top = 0.031!
        Me.Label1172.Width = 2.5!
        '
        'TextBox161
        '
        Me.TextBox161.Height = 0.1666667!
        Me.TextBox161.Left = 9.335001!
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox161.Tag = ""
        Me.TextBox161.Text = "N\A"
        Me.TextBox161.Top = 0!
        Me.TextBox161.Width = 1.283!
        '
        'Line38
        '
        Me.Line38.Height = 0.2083333!
        Me.Line38.Left = 7.73!
        Me.Line38.LineWeight = 0!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 0!
        Me.Line38.Width = 0!
        Me.Line38.X1 = 7.73!
        Me.Line38.X2 = 7.73!
        Me.Line38.Y1 = 0!
        Me.Line38.Y2 = 0.2083333!
        '
        'Line39
        '
        Me.Line39.Height = 0.2083333!
        Me.Line39.Left = 10.632!
        Me.Line39.LineWeight = 0!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 0!
        Me.Line39.Width = 0!
        Me.Line39.X1 = 10.632!
        Me.Line39.X2 = 10.632!
        Me.Line39.Y1 = 0!
        Me.Line39.Y2 = 0.2083333!
        '
        'Line41
        '
        Me.Line41.Height = 0.208!
        Me.Line41.Left = 9.243!
        Me.Line41.LineWeight = 0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 0!
        Me.Line41.Width = 0!
        Me.Line41.X1 = 9.243!
        Me.Line41.X2 = 9.243!
        Me.Line41.Y1 = 0!
        Me.Line41.Y2 = 0.208!
        '
        'TextBox162
        '
        Me.TextBox162.Height = 0.1458333!
        Me.TextBox162.Left = 7.789!
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox162.Tag = ""
        Me.TextBox162.Text = "N/A"
        Me.TextBox162.Top = 0!
        Me.TextBox162.Width = 1.354!
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 0.012!
        Me.Line43.LineWeight = 0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.208!
        Me.Line43.Width = 10.628!
        Me.Line43.X1 = 0.012!
        Me.Line43.X2 = 10.64!
        Me.Line43.Y1 = 0.208!
        Me.Line43.Y2 = 0.208!
        '
        'Line57
        '
        Me.Line57.Height = 0.2291666!
        Me.Line57.Left = 0.012!
        Me.Line57.LineWeight = 0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 0!
        Me.Line57.Width = 0!
        Me.Line57.X1 = 0.012!
        Me.Line57.X2 = 0.012!
        Me.Line57.Y1 = 0!
        Me.Line57.Y2 = 0.2291666!
        '
        'DaysOfOperationHeader
        '
        Me.DaysOfOperationHeader.Height = 0!
        Me.DaysOfOperationHeader.Name = "DaysOfOperationHeader"
        '
        'DaysOfOperationFooter
        '
        Me.DaysOfOperationFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDaysOfOperationC, Me.txtCurrentDaysOfOperation, Me.txtPriorDaysOfOperation, Me.Line1152, Me.Line1154, Me.Line1156, Me.Line1157, Me.Label1160, Me.TextBox83, Me.Line3, Me.Line33, Me.Line36, Me.TextBox160, Me.Line42, Me.Line50})
        Me.DaysOfOperationFooter.Height = 0.21875!
        Me.DaysOfOperationFooter.Name = "DaysOfOperationFooter"
        Me.DaysOfOperationFooter.Visible = False
        '
        'txtDaysOfOperationC
        '
        Me.txtDaysOfOperationC.DataField = "CumulativeDaysOfOperation"
        Me.txtDaysOfOperationC.Height = 0.1458333!
        Me.txtDaysOfOperationC.Left = 6.229!
        Me.txtDaysOfOperationC.Name = "txtDaysOfOperationC"
        Me.txtDaysOfOperationC.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtDaysOfOperationC.Tag = ""
        Me.txtDaysOfOperationC.Text = "CumulativeDaysOfOperation"
        Me.txtDaysOfOperationC.Top = 0!
        Me.txtDaysOfOperationC.Width = 1.479!
        '
        'txtCurrentDaysOfOperation
        '
        Me.txtCurrentDaysOfOperation.DataField = "CurrentDaysOfOperation"
        Me.txtCurrentDaysOfOperation.Height = 0.1458333!
        Me.txtCurrentDaysOfOperation.Left = 4.757!
        Me.txtCurrentDaysOfOperation.Name = "txtCurrentDaysOfOperation"
        Me.txtCurrentDaysOfOperation.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtCurrentDaysOfOperation.Tag = ""
        Me.txtCurrentDaysOfOperation.Text = "CurrentDaysOfOperation"
        Me.txtCurrentDaysOfOperation.Top = 0!
        Me.txtCurrentDaysOfOperation.Width = 1.452!
        '
        'txtPriorDaysOfOperation
        '
        Me.txtPriorDaysOfOperation.DataField = "PriorPeriodDaysOfOperation"
        Me.txtPriorDaysOfOperation.Height = 0.1458333!
        Me.txtPriorDaysOfOperation.Left = 3.23!
        Me.txtPriorDaysOfOperation.Name = "txtPriorDaysOfOperation"
        Me.txtPriorDaysOfOperation.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtPriorDaysOfOperation.Tag = ""
        Me.txtPriorDaysOfOperation.Text = "+"
        Me.txtPriorDaysOfOperation.Top = 0!
        Me.txtPriorDaysOfOperation.Width = 1.416!
        '
        'Line1152
        '
        Me.Line1152.Height = 0.2083333!
        Me.Line1152.Left = 0!
        Me.Line1152.LineWeight = 0!
        Me.Line1152.Name = "Line1152"
        Me.Line1152.Tag = ""
        Me.Line1152.Top = 0!
        Me.Line1152.Width = 0!
        Me.Line1152.X1 = 0!
        Me.Line1152.X2 = 0!
        Me.Line1152.Y1 = 0!
        Me.Line1152.Y2 = 0.2083333!
        '
        'Line1154
        '
        Me.Line1154.Height = 0.2083333!
        Me.Line1154.Left = 3.167!
        Me.Line1154.LineWeight = 0!
        Me.Line1154.Name = "Line1154"
        Me.Line1154.Tag = ""
        Me.Line1154.Top = 0!
        Me.Line1154.Width = 0!
        Me.Line1154.X1 = 3.167!
        Me.Line1154.X2 = 3.167!
        Me.Line1154.Y1 = 0!
        Me.Line1154.Y2 = 0.2083333!
        '
        'Line1156
        '
        Me.Line1156.Height = 0.2083333!
        Me.Line1156.Left = 4.688!
        Me.Line1156.LineWeight = 0!
        Me.Line1156.Name = "Line1156"
        Me.Line1156.Tag = ""
        Me.Line1156.Top = 0!
        Me.Line1156.Width = 0!
        Me.Line1156.X1 = 4.688!
        Me.Line1156.X2 = 4.688!
        Me.Line1156.Y1 = 0!
        Me.Line1156.Y2 = 0.2083333!
        '
        'Line1157
        '
        Me.Line1157.Height = 0.2083333!
        Me.Line1157.Left = 6.209!
        Me.Line1157.LineWeight = 0!
        Me.Line1157.Name = "Line1157"
        Me.Line1157.Tag = ""
        Me.Line1157.Top = 0!
        Me.Line1157.Width = 0!
        Me.Line1157.X1 = 6.209!
        Me.Line1157.X2 = 6.209!
        Me.Line1157.Y1 = 0!
        Me.Line1157.Y2 = 0.2083333!
        '
        'Label1160
        '
        Me.Label1160.Height = 0.15625!
        Me.Label1160.HyperLink = Nothing
        Me.Label1160.Left = 0.03000009!
        Me.Label1160.Name = "Label1160"
        Me.Label1160.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1160.Tag = ""
        Me.Label1160.Text = "DAYS OF OPERATION"
        Me.Label1160.Top = 0.031!
        Me.Label1160.Width = 2.5!
        '
        'TextBox83
        '
        Me.TextBox83.Height = 0.1666667!
        Me.TextBox83.Left = 9.310001!
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox83.Tag = ""
        Me.TextBox83.Text = "N\A"
        Me.TextBox83.Top = 0!
        Me.TextBox83.Width = 1.283!
        '
        'Line3
        '
        Me.Line3.Height = 0.2083333!
        Me.Line3.Left = 7.73!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 7.73!
        Me.Line3.X2 = 7.73!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0.2083333!
        '
        'Line33
        '
        Me.Line33.Height = 0.2083333!
        Me.Line33.Left = 10.632!
        Me.Line33.LineWeight = 0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0!
        Me.Line33.Width = 0!
        Me.Line33.X1 = 10.632!
        Me.Line33.X2 = 10.632!
        Me.Line33.Y1 = 0!
        Me.Line33.Y2 = 0.2083333!
        '
        'Line36
        '
        Me.Line36.Height = 0.208!
        Me.Line36.Left = 9.243!
        Me.Line36.LineWeight = 0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0!
        Me.Line36.Width = 0!
        Me.Line36.X1 = 9.243!
        Me.Line36.X2 = 9.243!
        Me.Line36.Y1 = 0!
        Me.Line36.Y2 = 0.208!
        '
        'TextBox160
        '
        Me.TextBox160.Height = 0.1458333!
        Me.TextBox160.Left = 7.789001!
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox160.Tag = ""
        Me.TextBox160.Text = "N/A"
        Me.TextBox160.Top = 0!
        Me.TextBox160.Width = 1.354!
        '
        'Line42
        '
        Me.Line42.Height = 0!
        Me.Line42.Left = 0.012!
        Me.Line42.LineWeight = 0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.208!
        Me.Line42.Width = 10.625!
        Me.Line42.X1 = 0.012!
        Me.Line42.X2 = 10.637!
        Me.Line42.Y1 = 0.208!
        Me.Line42.Y2 = 0.208!
        '
        'Line50
        '
        Me.Line50.Height = 0.2!
        Me.Line50.Left = 0.012!
        Me.Line50.LineWeight = 0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0!
        Me.Line50.Width = 0!
        Me.Line50.X1 = 0.012!
        Me.Line50.X2 = 0.012!
        Me.Line50.Y1 = 0!
        Me.Line50.Y2 = 0.2!
        '
        'DaysOfEnrollmentHeader
        '
        Me.DaysOfEnrollmentHeader.Height = 0!
        Me.DaysOfEnrollmentHeader.Name = "DaysOfEnrollmentHeader"
        '
        'DaysOfEnrollmentFooter
        '
        Me.DaysOfEnrollmentFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox134, Me.txtTotalDaysOfEnrollmentPrior, Me.txtTotalDaysOfEnrollmentCurrent, Me.txtTotalDaysOfEnrollmentCumulative, Me.txtTotalDaysOfEnrollmentAdjusted, Me.Line1129, Me.Line1131, Me.Line1133, Me.Line1134, Me.Line1135, Me.Line1136, Me.Label1137, Me.Line1, Me.TextBox2, Me.Line2, Me.Line45, Me.Shape37, Me.Shape38, Me.Shape41, Me.Shape54, Me.Shape55, Me.Label85, Me.Label87, Me.Label88, Me.Label89, Me.Label91, Me.TextBox167, Me.TextBox169, Me.Shape57})
        Me.DaysOfEnrollmentFooter.Height = 0.8753334!
        Me.DaysOfEnrollmentFooter.Name = "DaysOfEnrollmentFooter"
        Me.DaysOfEnrollmentFooter.Visible = False
        '
        'TextBox134
        '
        Me.TextBox134.Height = 0.2291667!
        Me.TextBox134.Left = 0.124!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.TextBox134.Tag = ""
        Me.TextBox134.Text = "Days of Enrollment Certified Children"
        Me.TextBox134.Top = 0.405!
        Me.TextBox134.Width = 2.887!
        '
        'txtTotalDaysOfEnrollmentPrior
        '
        Me.txtTotalDaysOfEnrollmentPrior.DataField = "PriorPeriod"
        Me.txtTotalDaysOfEnrollmentPrior.Height = 0.1458333!
        Me.txtTotalDaysOfEnrollmentPrior.Left = 3.218!
        Me.txtTotalDaysOfEnrollmentPrior.Name = "txtTotalDaysOfEnrollmentPrior"
        Me.txtTotalDaysOfEnrollmentPrior.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentPrior.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentPrior.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalDaysOfEnrollmentPrior.Tag = ""
        Me.txtTotalDaysOfEnrollmentPrior.Text = "PriorPeriod"
        Me.txtTotalDaysOfEnrollmentPrior.Top = 0.655!
        Me.txtTotalDaysOfEnrollmentPrior.Width = 1.416!
        '
        'txtTotalDaysOfEnrollmentCurrent
        '
        Me.txtTotalDaysOfEnrollmentCurrent.DataField = "DaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCurrent.Height = 0.1458333!
        Me.txtTotalDaysOfEnrollmentCurrent.Left = 4.745!
        Me.txtTotalDaysOfEnrollmentCurrent.Name = "txtTotalDaysOfEnrollmentCurrent"
        Me.txtTotalDaysOfEnrollmentCurrent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentCurrent.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentCurrent.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalDaysOfEnrollmentCurrent.Tag = ""
        Me.txtTotalDaysOfEnrollmentCurrent.Text = "DaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCurrent.Top = 0.655!
        Me.txtTotalDaysOfEnrollmentCurrent.Width = 1.452!
        '
        'txtTotalDaysOfEnrollmentCumulative
        '
        Me.txtTotalDaysOfEnrollmentCumulative.DataField = "CumulativeDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCumulative.Height = 0.1458333!
        Me.txtTotalDaysOfEnrollmentCumulative.Left = 6.217!
        Me.txtTotalDaysOfEnrollmentCumulative.Name = "txtTotalDaysOfEnrollmentCumulative"
        Me.txtTotalDaysOfEnrollmentCumulative.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentCumulative.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentCumulative.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalDaysOfEnrollmentCumulative.Tag = ""
        Me.txtTotalDaysOfEnrollmentCumulative.Text = "CumulativeDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCumulative.Top = 0.655!
        Me.txtTotalDaysOfEnrollmentCumulative.Width = 1.479!
        '
        'txtTotalDaysOfEnrollmentAdjusted
        '
        Me.txtTotalDaysOfEnrollmentAdjusted.DataField = "AdjustedDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentAdjusted.Height = 0.1666667!
        Me.txtTotalDaysOfEnrollmentAdjusted.Left = 9.3!
        Me.txtTotalDaysOfEnrollmentAdjusted.Name = "txtTotalDaysOfEnrollmentAdjusted"
        Me.txtTotalDaysOfEnrollmentAdjusted.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentAdjusted.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentAdjusted.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalDaysOfEnrollmentAdjusted.Tag = ""
        Me.txtTotalDaysOfEnrollmentAdjusted.Text = "AdjustedDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentAdjusted.Top = 0.655!
        Me.txtTotalDaysOfEnrollmentAdjusted.Width = 1.283!
        '
        'Line1129
        '
        Me.Line1129.Height = 0.2083333!
        Me.Line1129.Left = 0!
        Me.Line1129.LineWeight = 0!
        Me.Line1129.Name = "Line1129"
        Me.Line1129.Tag = ""
        Me.Line1129.Top = 0.6670001!
        Me.Line1129.Width = 0!
        Me.Line1129.X1 = 0!
        Me.Line1129.X2 = 0!
        Me.Line1129.Y1 = 0.6670001!
        Me.Line1129.Y2 = 0.8753334!
        '
        'Line1131
        '
        Me.Line1131.Height = 0.2083333!
        Me.Line1131.Left = 3.155!
        Me.Line1131.LineWeight = 0!
        Me.Line1131.Name = "Line1131"
        Me.Line1131.Tag = ""
        Me.Line1131.Top = 0.655!
        Me.Line1131.Width = 0!
        Me.Line1131.X1 = 3.155!
        Me.Line1131.X2 = 3.155!
        Me.Line1131.Y1 = 0.655!
        Me.Line1131.Y2 = 0.8633333!
        '
        'Line1133
        '
        Me.Line1133.Height = 0.2083333!
        Me.Line1133.Left = 4.676!
        Me.Line1133.LineWeight = 0!
        Me.Line1133.Name = "Line1133"
        Me.Line1133.Tag = ""
        Me.Line1133.Top = 0.655!
        Me.Line1133.Width = 0!
        Me.Line1133.X1 = 4.676!
        Me.Line1133.X2 = 4.676!
        Me.Line1133.Y1 = 0.655!
        Me.Line1133.Y2 = 0.8633333!
        '
        'Line1134
        '
        Me.Line1134.Height = 0.2083333!
        Me.Line1134.Left = 6.197!
        Me.Line1134.LineWeight = 0!
        Me.Line1134.Name = "Line1134"
        Me.Line1134.Tag = ""
        Me.Line1134.Top = 0.655!
        Me.Line1134.Width = 0!
        Me.Line1134.X1 = 6.197!
        Me.Line1134.X2 = 6.197!
        Me.Line1134.Y1 = 0.655!
        Me.Line1134.Y2 = 0.8633333!
        '
        'Line1135
        '
        Me.Line1135.Height = 0.2083333!
        Me.Line1135.Left = 7.718!
        Me.Line1135.LineWeight = 0!
        Me.Line1135.Name = "Line1135"
        Me.Line1135.Tag = ""
        Me.Line1135.Top = 0.655!
        Me.Line1135.Width = 0!
        Me.Line1135.X1 = 7.718!
        Me.Line1135.X2 = 7.718!
        Me.Line1135.Y1 = 0.655!
        Me.Line1135.Y2 = 0.8633333!
        '
        'Line1136
        '
        Me.Line1136.Height = 0.2083333!
        Me.Line1136.Left = 10.622!
        Me.Line1136.LineWeight = 0!
        Me.Line1136.Name = "Line1136"
        Me.Line1136.Tag = ""
        Me.Line1136.Top = 0.655!
        Me.Line1136.Width = 0!
        Me.Line1136.X1 = 10.622!
        Me.Line1136.X2 = 10.622!
        Me.Line1136.Y1 = 0.655!
        Me.Line1136.Y2 = 0.8633333!
        '
        'Label1137
        '
        Me.Label1137.Height = 0.15625!
        Me.Label1137.HyperLink = Nothing
        Me.Label1137.Left = 0.01800009!
        Me.Label1137.Name = "Label1137"
        Me.Label1137.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1137.Tag = ""
        Me.Label1137.Text = "TOTAL DAYS OF ENROLLMENT"
        Me.Label1137.Top = 0.655!
        Me.Label1137.Width = 2.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.208!
        Me.Line1.Left = 9.231!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.655!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 9.231!
        Me.Line1.X2 = 9.231!
        Me.Line1.Y1 = 0.655!
        Me.Line1.Y2 = 0.863!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1458333!
        Me.TextBox2.Left = 7.779!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "N/A"
        Me.TextBox2.Top = 0.655!
        Me.TextBox2.Width = 1.354!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 1.862645E-09!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.863!
        Me.Line2.Width = 10.625!
        Me.Line2.X1 = 1.862645E-09!
        Me.Line2.X2 = 10.625!
        Me.Line2.Y1 = 0.863!
        Me.Line2.Y2 = 0.863!
        '
        'Line45
        '
        Me.Line45.Height = 0.2200001!
        Me.Line45.Left = 0!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 0.447!
        Me.Line45.Width = 0!
        Me.Line45.X1 = 0!
        Me.Line45.X2 = 0!
        Me.Line45.Y1 = 0.447!
        Me.Line45.Y2 = 0.6670001!
        '
        'Shape37
        '
        Me.Shape37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape37.Height = 0.447!
        Me.Shape37.Left = 9.231001!
        Me.Shape37.Name = "Shape37"
        Me.Shape37.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape37.Tag = ""
        Me.Shape37.Top = 0.208!
        Me.Shape37.Width = 1.391001!
        '
        'Shape38
        '
        Me.Shape38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape38.Height = 0.447!
        Me.Shape38.Left = 7.718!
        Me.Shape38.Name = "Shape38"
        Me.Shape38.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape38.Tag = ""
        Me.Shape38.Top = 0.208!
        Me.Shape38.Width = 1.513!
        '
        'Shape41
        '
        Me.Shape41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape41.Height = 0.447!
        Me.Shape41.Left = 6.197001!
        Me.Shape41.Name = "Shape41"
        Me.Shape41.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape41.Tag = ""
        Me.Shape41.Top = 0.208!
        Me.Shape41.Width = 1.521!
        '
        'Shape54
        '
        Me.Shape54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape54.Height = 0.447!
        Me.Shape54.Left = 4.676001!
        Me.Shape54.Name = "Shape54"
        Me.Shape54.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape54.Tag = ""
        Me.Shape54.Top = 0.208!
        Me.Shape54.Width = 1.521001!
        '
        'Shape55
        '
        Me.Shape55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape55.Height = 0.447!
        Me.Shape55.Left = 3.155!
        Me.Shape55.Name = "Shape55"
        Me.Shape55.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape55.Tag = ""
        Me.Shape55.Top = 0.208!
        Me.Shape55.Width = 1.521001!
        '
        'Label85
        '
        Me.Label85.Height = 0.341!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 9.249001!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Adjusted Days" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of Enrollment"
        Me.Label85.Top = 0.261!
        Me.Label85.Width = 1.302999!
        '
        'Label87
        '
        Me.Label87.Height = 0.384!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 6.211!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label87.Tag = ""
        Me.Label87.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fiscal Year"
        Me.Label87.Top = 0.261!
        Me.Label87.Width = 1.386!
        '
        'Label88
        '
        Me.Label88.Height = 0.384!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 3.213!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label88.Tag = ""
        Me.Label88.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prior Period"
        Me.Label88.Top = 0.261!
        Me.Label88.Width = 1.421!
        '
        'Label89
        '
        Me.Label89.Height = 0.384!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 7.787!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Adjustment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
        Me.Label89.Top = 0.261!
        Me.Label89.Width = 1.379001!
        '
        'Label91
        '
        Me.Label91.Height = 0.281!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.718!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Current Period"
        Me.Label91.Top = 0.364!
        Me.Label91.Width = 1.378!
        '
        'TextBox167
        '
        Me.TextBox167.DataField = "Section"
        Me.TextBox167.Height = 0.1666667!
        Me.TextBox167.Left = 2.63!
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: left"
        Me.TextBox167.Tag = ""
        Me.TextBox167.Text = "Section"
        Me.TextBox167.Top = 0.364!
        Me.TextBox167.Visible = False
        Me.TextBox167.Width = 0.369!
        '
        'TextBox169
        '
        Me.TextBox169.DataField = "Certified"
        Me.TextBox169.Height = 0.1666667!
        Me.TextBox169.Left = 5.1265!
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: left"
        Me.TextBox169.Tag = ""
        Me.TextBox169.Text = "txtCertifiedflag"
        Me.TextBox169.Top = 0.353875!
        Me.TextBox169.Visible = False
        Me.TextBox169.Width = 0.369!
        '
        'Shape57
        '
        Me.Shape57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape57.Height = 0.4470001!
        Me.Shape57.Left = 0!
        Me.Shape57.Name = "Shape57"
        Me.Shape57.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape57.Tag = ""
        Me.Shape57.Top = 0.208!
        Me.Shape57.Width = 3.155!
        '
        'NonCertifiedDaysOfEnrollmentHeader
        '
        Me.NonCertifiedDaysOfEnrollmentHeader.Height = 0!
        Me.NonCertifiedDaysOfEnrollmentHeader.Name = "NonCertifiedDaysOfEnrollmentHeader"
        '
        'NonCertifiedDaysOfEnrollmentFooter
        '
        Me.NonCertifiedDaysOfEnrollmentFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox135, Me.Shape29, Me.txtTotal, Me.TextBox159, Me.Label80, Me.Line7, Me.txtPriorPeriod, Me.txtCurrentPeriod, Me.txtFiscalYear, Me.Line17, Me.Line19, Me.Line31, Me.Line32, Me.TextBox154, Me.TextBox1, Me.Shape12, Me.Shape19, Me.Shape28, Me.Shape30, Me.Shape35, Me.Label62, Me.Label63, Me.Label67, Me.Label81, Me.Label84, Me.TextBox140, Me.TextBox166, Me.Shape36})
        Me.NonCertifiedDaysOfEnrollmentFooter.Height = 0.9179165!

    End Sub

#End Region

End Class
