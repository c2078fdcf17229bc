Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Data.SqlClient

Partial Public Class AttendanceSheetReport_Evvavik
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_Evvavik))
        Dim DataSource As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        '
        'Label653
        '
        Me.Label653.Left = 3.75!
        Me.Label653.Name = "Label653"
        Me.Label653.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center"
        Me.Label653.Tag = ""
        Me.Label653.Text = "$"
        Me.Label653.Top = 0.9583333!
        Me.Label653.Width = 0.1666667!
        '
        'Label654
        '
        Me.Label654.Height = 0.1666667!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 4.916667!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= $"
        Me.Label654.Top = 0.3333333!
        Me.Label654.Width = 0.2083333!
        '
        'Label658
        '
        Me.Label658.Height = 0.1666667!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 4.916667!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center"
        Me.Label658.Tag = ""
        Me.Label658.Text = "= $"
        Me.Label658.Top = 0.5416667!
        Me.Label658.Width = 0.2083333!
        '
        'Label659
        '
        Me.Label659.Height = 0.1666667!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 4.916667!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center"
        Me.Label659.Tag = ""
        Me.Label659.Text = "= $"
        Me.Label659.Top = 0.75!
        Me.Label659.Width = 0.2083333!
        '
        'Label660
        '
        Me.Label660.Height = 0.1666667!
        Me.Label660.HyperLink = Nothing
        Me.Label660.Left = 4.916667!
        Me.Label660.Name = "Label660"
        Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: center"
        Me.Label660.Tag = ""
        Me.Label660.Text = "= $"
        Me.Label660.Top = 0.9583333!
        Me.Label660.Width = 0.2083333!
        '
        'Line661
        '
        Me.Line661.Height = 0.0!
        Me.Line661.Left = 5.166667!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 0.4583333!
        Me.Line661.Width = 0.958333!
        Me.Line661.X1 = 5.166667!
        Me.Line661.X2 = 6.125!
        Me.Line661.Y1 = 0.4583333!
        Me.Line661.Y2 = 0.4583333!
        '
        'Line662
        '
        Me.Line662.Height = 0.0!
        Me.Line662.Left = 5.166667!
        Me.Line662.LineWeight = 0.0!
        Me.Line662.Name = "Line662"
        Me.Line662.Tag = ""
        Me.Line662.Top = 0.6666667!
        Me.Line662.Width = 0.958333!
        Me.Line662.X1 = 5.166667!
        Me.Line662.X2 = 6.125!
        Me.Line662.Y1 = 0.6666667!
        Me.Line662.Y2 = 0.6666667!
        '
        'Line663
        '
        Me.Line663.Height = 0.0!
        Me.Line663.Left = 5.166667!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 0.875!
        Me.Line663.Width = 0.958333!
        Me.Line663.X1 = 5.166667!
        Me.Line663.X2 = 6.125!
        Me.Line663.Y1 = 0.875!
        Me.Line663.Y2 = 0.875!
        '
        'Line664
        '
        Me.Line664.Height = 0.0!
        Me.Line664.Left = 5.166667!
        Me.Line664.LineWeight = 0.0!
        Me.Line664.Name = "Line664"
        Me.Line664.Tag = ""
        Me.Line664.Top = 1.083333!
        Me.Line664.Width = 0.958333!
        Me.Line664.X1 = 5.166667!
        Me.Line664.X2 = 6.125!
        Me.Line664.Y1 = 1.083333!
        Me.Line664.Y2 = 1.083333!
        '
        'Box665
        '
        Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box665.Height = 1.083333!
        Me.Box665.Left = 0.0!
        Me.Box665.LineWeight = 0.0!
        Me.Box665.Name = "Box665"
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 0.08333334!
        Me.Box665.Width = 6.166667!
        '
        'Label666
        '
        Me.Label666.Height = 0.1666667!
        Me.Label666.HyperLink = Nothing
        Me.Label666.Left = 6.375!
        Me.Label666.Name = "Label666"
        Me.Label666.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label666.Tag = "Spanish=0"
        Me.Label666.Text = "COUNSELOR"
        Me.Label666.Top = 0.375!
        Me.Label666.Width = 0.9166667!
        '
        'Box667
        '
        Me.Box667.BackColor = System.Drawing.Color.White
        Me.Box667.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box667.Height = 0.2916667!
        Me.Box667.Left = 6.375!
        Me.Box667.LineWeight = 0.0!
        Me.Box667.Name = "Box667"
        Me.Box667.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box667.Tag = ""
        Me.Box667.Top = 0.5416667!
        Me.Box667.Width = 0.9166667!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 5.541667!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 1.666667!
        Me.Text575.Width = 1.916667!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.625!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label474.Tag = "Spanish=0"
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 1.208333!
        Me.Label474.Width = 0.8333333!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 5.541667!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 1.375!
        Me.Text573.Width = 1.916667!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 5.541667!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 1.520833!
        Me.Text574.Width = 1.916667!
        '
        'Label672
        '
        Me.Label672.Height = 0.875!
        Me.Label672.HyperLink = Nothing
        Me.Label672.Left = 0.04166668!
        Me.Label672.Name = "Label672"
        Me.Label672.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label672.Tag = "Spanish=0"
        Me.Label672.Text = resources.GetString("Label672.Text")
        Me.Label672.Top = 1.25!
        Me.Label672.Width = 4.75!
        '
        'Label713
        '
        Me.Label713.Height = 0.90625!
        Me.Label713.HyperLink = Nothing
        Me.Label713.Left = 0.04166668!
        Me.Label713.Name = "Label713"
        Me.Label713.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label713.Tag = "Spanish=1"
        Me.Label713.Text = resources.GetString("Label713.Text")
        Me.Label713.Top = 1.208333!
        Me.Label713.Width = 5.416667!
        '
        'Label714
        '
        Me.Label714.Height = 0.15625!
        Me.Label714.HyperLink = Nothing
        Me.Label714.Left = 6.375!
        Me.Label714.Name = "Label714"
        Me.Label714.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label714.Tag = "Spanish=1"
        Me.Label714.Text = "CONSEJERO"
        Me.Label714.Top = 0.375!
        Me.Label714.Width = 0.9166667!
        '
        'Label715
        '
        Me.Label715.Height = 0.1666667!
        Me.Label715.HyperLink = Nothing
        Me.Label715.Left = 6.625!
        Me.Label715.Name = "Label715"
        Me.Label715.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label715.Tag = "Spanish=1"
        Me.Label715.Text = "Enviar a:"
        Me.Label715.Top = 1.208333!
        Me.Label715.Width = 0.8333333!
        '
        'Label716
        '
        Me.Label716.Height = 0.1666667!
        Me.Label716.HyperLink = Nothing
        Me.Label716.Left = 5.291667!
        Me.Label716.Name = "Label716"
        Me.Label716.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label716.Tag = "Spanish=1"
        Me.Label716.Text = "Niño/a"
        Me.Label716.Top = 2.208333!
        Me.Label716.Width = 0.5833333!
        '
        'Label718
        '
        Me.Label718.Height = 0.1666667!
        Me.Label718.HyperLink = Nothing
        Me.Label718.Left = 2.875!
        Me.Label718.Name = "Label718"
        Me.Label718.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left"
        Me.Label718.Tag = "Spanish=1"
        Me.Label718.Text = "Firma del Madre/Padre"
        Me.Label718.Top = 2.208333!
        Me.Label718.Width = 1.958333!
        '
        'Label720
        '
        Me.Label720.Height = 0.1666667!
        Me.Label720.HyperLink = Nothing
        Me.Label720.Left = 0.04166668!
        Me.Label720.Name = "Label720"
        Me.Label720.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label720.Tag = "Spanish=0"
        Me.Label720.Text = "FOR OFFICE USE ONLY"
        Me.Label720.Top = 0.125!
        Me.Label720.Width = 6.083333!
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0.0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0.0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0.0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0.0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ChildLastNameHeader
        '
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0.0!
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        '
        'ChildLastNameFooter
        '
        Me.ChildLastNameFooter.Height = 0.0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        '
        'ChildFirstNameHeader
        '
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0.0!
        Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
        '
        'ChildFirstNameFooter
        '
        Me.ChildFirstNameFooter.Height = 0.0!
        Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.0!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0.0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'ProgramDisplayHeader
        '
        Me.ProgramDisplayHeader.DataField = "ProgramDisplay"
        Me.ProgramDisplayHeader.Height = 0.0!
        Me.ProgramDisplayHeader.Name = "ProgramDisplayHeader"
        '
        'ProgramDisplayFooter
        '
        Me.ProgramDisplayFooter.Height = 0.0!
        Me.ProgramDisplayFooter.Name = "ProgramDisplayFooter"
        '
        'ScheduleYearHeader
        '
        Me.ScheduleYearHeader.DataField = "ScheduleYear"
        Me.ScheduleYearHeader.Height = 0.0!
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        '
        'AttendanceSheetReport_Evvavik
        '
        Me.MasterReport = False
        DataSource.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" &
    "2000.mdb"
        DataSource.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = DataSource
        '
        '
        '
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.521167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic" &
            "", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label704, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label707, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label706, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label679, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label688, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label674, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label675, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label681, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label683, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label686, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label687, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label705, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanishSpeaking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label717, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
