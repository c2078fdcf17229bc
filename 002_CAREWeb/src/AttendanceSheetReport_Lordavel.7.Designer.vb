Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_Lordavel
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_Lordavel))
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label4.Text = ControlChars.NewLine & "Date"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.01000023!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3630013!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5000001!
        Me.Label3.HyperLink = Nothing
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.655!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label3.Text = ControlChars.NewLine & "Day"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.02099991!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5099999!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.656!
        Me.Line3.LineWeight = 0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line3"
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.03200006!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line3.X1 = 3.656!
        Me.Line3.X2 = 3.656!
        Me.Line3.Y1 = 0.03200006!
        Me.Line3.Y2 = 0.542!
        CType(Me.Label607, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4583333!
        Me.Label607.HyperLink = Nothing
        CType(Me.Label607, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label607, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label607"
        Me.Label607.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label607, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label607.Text = ControlChars.NewLine & "Day"
        CType(Me.Label607, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.07366681!
        CType(Me.Label607, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Label614, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.49!
        Me.Label614.HyperLink = Nothing
        CType(Me.Label614, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.24!
        CType(Me.Label614, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label614, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label614.Text = ControlChars.NewLine & "TIME" & ControlChars.NewLine & "OUT"
        CType(Me.Label614, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.052!
        CType(Me.Label614, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4583334!
        CType(Me.Label610, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.49!
        Me.Label610.HyperLink = Nothing
        CType(Me.Label610, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.177!
        CType(Me.Label610, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label610"
        Me.Label610.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label610, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label610.Text = ControlChars.NewLine & "TIME" & ControlChars.NewLine & "OUT"
        CType(Me.Label610, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.042!
        CType(Me.Label610, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Line603, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5000001!
        CType(Me.Line603, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.677!
        Me.Line603.LineWeight = 0!
        CType(Me.Line603, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line603"
        CType(Me.Line603, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line603, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.042!
        CType(Me.Line603, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line603.X1 = 2.677!
        Me.Line603.X2 = 2.677!
        Me.Line603.Y1 = 0.042!
        Me.Line603.Y2 = 0.5420001!
        CType(Me.Line620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2604167!
        CType(Me.Line620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.375!
        Me.Line620.LineWeight = 0!
        CType(Me.Line620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line620"
        CType(Me.Line620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2820001!
        CType(Me.Line620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line620.X1 = 0.375!
        Me.Line620.X2 = 0.375!
        Me.Line620.Y1 = 0.2820001!
        Me.Line620.Y2 = 0.5424168!
        CType(Me.Line621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5004174!
        CType(Me.Line621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.24!
        Me.Line621.LineWeight = 0!
        CType(Me.Line621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line621"
        CType(Me.Line621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.042!
        CType(Me.Line621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line621.X1 = 1.24!
        Me.Line621.X2 = 1.24!
        Me.Line621.Y1 = 0.042!
        Me.Line621.Y2 = 0.5424174!
        CType(Me.Line695, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5104167!
        CType(Me.Line695, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.375!
        Me.Line695.LineWeight = 0!
        CType(Me.Line695, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line695"
        CType(Me.Line695, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line695, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.03200006!
        CType(Me.Line695, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line695.X1 = 0.375!
        Me.Line695.X2 = 0.375!
        Me.Line695.Y1 = 0.03200006!
        Me.Line695.Y2 = 0.5424168!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5004168!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.708!
        Me.Line4.LineWeight = 0!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line4"
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0420001!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line4.X1 = 1.708!
        Me.Line4.X2 = 1.708!
        Me.Line4.Y1 = 0.0420001!
        Me.Line4.Y2 = 0.5424169!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5004168!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.177!
        Me.Line5.LineWeight = 0!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line5"
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.042!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line5.X1 = 2.177!
        Me.Line5.X2 = 2.177!
        Me.Line5.Y1 = 0.042!
        Me.Line5.Y2 = 0.5424168!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5316668!
        Me.Label5.HyperLink = Nothing
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.415!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label5.Text = ControlChars.NewLine & "TIME" & ControlChars.NewLine & "IN"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.01000023!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.542!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5316668!
        Me.Label7.HyperLink = Nothing
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.499001!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center"
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label7.Text = ControlChars.NewLine & "TIME" & ControlChars.NewLine & "IN"
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.01000023!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.542!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4999999!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.583001!
        Me.Line6.LineWeight = 0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line6"
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.05200005!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line6.X1 = 6.583001!
        Me.Line6.X2 = 6.583001!
        Me.Line6.Y1 = 0.05200005!
        Me.Line6.Y2 = 0.552!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5004175!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.957001!
        Me.Line7.LineWeight = 0!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line7"
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.03100014!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line7.X1 = 4.957001!
        Me.Line7.X2 = 4.957001!
        Me.Line7.Y1 = 0.03100014!
        Me.Line7.Y2 = 0.5314176!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5004174!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.508001!
        Me.Line8.LineWeight = 0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line8"
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.03200006!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line8.X1 = 5.508001!
        Me.Line8.X2 = 5.508001!
        Me.Line8.Y1 = 0.03200006!
        Me.Line8.Y2 = 0.5324175!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5004168!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.041002!
        Me.Line9.LineWeight = 0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line9"
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04200006!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line9.X1 = 6.041002!
        Me.Line9.X2 = 6.041002!
        Me.Line9.Y1 = 0.04200006!
        Me.Line9.Y2 = 0.5424168!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5000001!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.03!
        Me.Line14.LineWeight = 0!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line14"
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04200006!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line14.X1 = 4.03!
        Me.Line14.X2 = 4.03!
        Me.Line14.Y1 = 0.04200006!
        Me.Line14.Y2 = 0.5420001!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5000002!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.415!
        Me.Line15.LineWeight = 0!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line15"
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.032!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line15.X1 = 4.415!
        Me.Line15.X2 = 4.415!
        Me.Line15.Y1 = 0.032!
        Me.Line15.Y2 = 0.5320002!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5214167!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.74!
        Me.Line16.LineWeight = 0!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line16"
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.031!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line16.X1 = 0.74!
        Me.Line16.X2 = 0.74!
        Me.Line16.Y1 = 0.031!
        Me.Line16.Y2 = 0.5524167!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        CType(Me.GroupFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter1"
        CType(Me.GroupFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Visible = False
        '
        'TimesheetIDHeader
        '
        Me.TimesheetIDHeader.DataField = "TimesheetID"
        Me.TimesheetIDHeader.Height = 0!
        CType(Me.TimesheetIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "TimesheetIDHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        CType(Me.GroupFooter2, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter2"
        CType(Me.Line11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.001999974!
        CType(Me.Line11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.26!
        Me.Line11.LineWeight = 0!
        CType(Me.Line11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line11"
        CType(Me.Line11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.353!
        CType(Me.Line11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.489!
        Me.Line11.X1 = 2.26!
        Me.Line11.X2 = 3.749!
        Me.Line11.Y1 = 1.353!
        Me.Line11.Y2 = 1.355!
        '
        'AttendanceSheetReport_Lordavel
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.552084!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.TimesheetIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCalendarDate_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text462, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text672, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label674, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label675, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text692, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label683, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
