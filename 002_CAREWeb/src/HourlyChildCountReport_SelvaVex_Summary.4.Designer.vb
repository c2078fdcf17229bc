Partial Public Class HourlyChildCountReport_SelvaVex_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HourlyChildCountReport_SelvaVex_Summary))
        '
        'tot2
        '
        Me.tot2.Height = 0.1666667!
        Me.tot2.Left = 2.76!
        Me.tot2.Name = "tot2"
        Me.tot2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot2.SummaryGroup = "TypeIDHeader"
        Me.tot2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot2.Tag = "Position=2"
        Me.tot2.Text = "_800"
        Me.tot2.Top = 0.333!
        Me.tot2.Width = 0.375!
        '
        'tot3
        '
        Me.tot3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.DataField = "_830"
        Me.tot3.Height = 0.1666667!
        Me.tot3.Left = 3.135!
        Me.tot3.Name = "tot3"
        Me.tot3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot3.SummaryGroup = "TypeIDHeader"
        Me.tot3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot3.Tag = "Position=3"
        Me.tot3.Text = "_830"
        Me.tot3.Top = 0.333!
        Me.tot3.Width = 0.375!
        '
        'tot4
        '
        Me.tot4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.DataField = "_900"
        Me.tot4.Height = 0.1666667!
        Me.tot4.Left = 3.51!
        Me.tot4.Name = "tot4"
        Me.tot4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot4.SummaryGroup = "TypeIDHeader"
        Me.tot4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot4.Tag = "Position=4"
        Me.tot4.Text = "_900"
        Me.tot4.Top = 0.333!
        Me.tot4.Width = 0.375!
        '
        'tot5
        '
        Me.tot5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.DataField = "_930"
        Me.tot5.Height = 0.1666667!
        Me.tot5.Left = 3.885!
        Me.tot5.Name = "tot5"
        Me.tot5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot5.SummaryGroup = "TypeIDHeader"
        Me.tot5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot5.Tag = "Position=5"
        Me.tot5.Text = "_930"
        Me.tot5.Top = 0.333!
        Me.tot5.Width = 0.375!
        '
        'tot6
        '
        Me.tot6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.DataField = "_1000"
        Me.tot6.Height = 0.1666667!
        Me.tot6.Left = 4.26!
        Me.tot6.Name = "tot6"
        Me.tot6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot6.SummaryGroup = "TypeIDHeader"
        Me.tot6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot6.Tag = "Position=6"
        Me.tot6.Text = "_1000"
        Me.tot6.Top = 0.333!
        Me.tot6.Width = 0.375!
        '
        'tot7
        '
        Me.tot7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.DataField = "_1030"
        Me.tot7.Height = 0.1666667!
        Me.tot7.Left = 4.635!
        Me.tot7.Name = "tot7"
        Me.tot7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot7.SummaryGroup = "TypeIDHeader"
        Me.tot7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot7.Tag = "Position=7"
        Me.tot7.Text = "_1030"
        Me.tot7.Top = 0.333!
        Me.tot7.Width = 0.375!
        '
        'tot8
        '
        Me.tot8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.DataField = "_1100"
        Me.tot8.Height = 0.1666667!
        Me.tot8.Left = 5.01!
        Me.tot8.Name = "tot8"
        Me.tot8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot8.SummaryGroup = "TypeIDHeader"
        Me.tot8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot8.Tag = "Position=8"
        Me.tot8.Text = "_1100"
        Me.tot8.Top = 0.333!
        Me.tot8.Width = 0.375!
        '
        'tot9
        '
        Me.tot9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.DataField = "_1130"
        Me.tot9.Height = 0.1666667!
        Me.tot9.Left = 5.385!
        Me.tot9.Name = "tot9"
        Me.tot9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot9.SummaryGroup = "TypeIDHeader"
        Me.tot9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot9.Tag = "Position=9"
        Me.tot9.Text = "_1130"
        Me.tot9.Top = 0.333!
        Me.tot9.Width = 0.375!
        '
        'tot10
        '
        Me.tot10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.DataField = "_1200"
        Me.tot10.Height = 0.1666667!
        Me.tot10.Left = 5.76!
        Me.tot10.Name = "tot10"
        Me.tot10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot10.SummaryGroup = "TypeIDHeader"
        Me.tot10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot10.Tag = "Position=10"
        Me.tot10.Text = "_1200"
        Me.tot10.Top = 0.333!
        Me.tot10.Width = 0.3854167!
        '
        'tot11
        '
        Me.tot11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.DataField = "_1230"
        Me.tot11.Height = 0.1666667!
        Me.tot11.Left = 6.145417!
        Me.tot11.Name = "tot11"
        Me.tot11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot11.SummaryGroup = "TypeIDHeader"
        Me.tot11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot11.Tag = "Position=11"
        Me.tot11.Text = "_1230"
        Me.tot11.Top = 0.333!
        Me.tot11.Width = 0.375!
        '
        'tot12
        '
        Me.tot12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.DataField = "_1300"
        Me.tot12.Height = 0.1666667!
        Me.tot12.Left = 6.51!
        Me.tot12.Name = "tot12"
        Me.tot12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot12.SummaryGroup = "TypeIDHeader"
        Me.tot12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot12.Tag = "Position=12"
        Me.tot12.Text = "_1300"
        Me.tot12.Top = 0.333!
        Me.tot12.Width = 0.375!
        '
        'tot13
        '
        Me.tot13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.DataField = "_1330"
        Me.tot13.Height = 0.1666667!
        Me.tot13.Left = 6.885!
        Me.tot13.Name = "tot13"
        Me.tot13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot13.SummaryGroup = "TypeIDHeader"
        Me.tot13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot13.Tag = "Position=13"
        Me.tot13.Text = "_1330"
        Me.tot13.Top = 0.333!
        Me.tot13.Width = 0.375!
        '
        'tot14
        '
        Me.tot14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.DataField = "_1400"
        Me.tot14.Height = 0.1666667!
        Me.tot14.Left = 7.26!
        Me.tot14.Name = "tot14"
        Me.tot14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot14.SummaryGroup = "TypeIDHeader"
        Me.tot14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot14.Tag = "Position=14"
        Me.tot14.Text = "_1400"
        Me.tot14.Top = 0.333!
        Me.tot14.Width = 0.375!
        '
        'tot15
        '
        Me.tot15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.DataField = "_1430"
        Me.tot15.Height = 0.1666667!
        Me.tot15.Left = 7.635!
        Me.tot15.Name = "tot15"
        Me.tot15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot15.SummaryGroup = "TypeIDHeader"
        Me.tot15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot15.Tag = "Position=15"
        Me.tot15.Text = "_1430"
        Me.tot15.Top = 0.333!
        Me.tot15.Width = 0.375!
        '
        'tot16
        '
        Me.tot16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.DataField = "_1500"
        Me.tot16.Height = 0.1666667!
        Me.tot16.Left = 8.01!
        Me.tot16.Name = "tot16"
        Me.tot16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot16.SummaryGroup = "TypeIDHeader"
        Me.tot16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot16.Tag = "Position=16"
        Me.tot16.Text = "_1500"
        Me.tot16.Top = 0.333!
        Me.tot16.Width = 0.375!
        '
        'tot17
        '
        Me.tot17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.DataField = "_1530"
        Me.tot17.Height = 0.1666667!
        Me.tot17.Left = 8.385!
        Me.tot17.Name = "tot17"
        Me.tot17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot17.SummaryGroup = "TypeIDHeader"
        Me.tot17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot17.Tag = "Position=17"
        Me.tot17.Text = "_1530"
        Me.tot17.Top = 0.333!
        Me.tot17.Width = 0.375!
        '
        'tot18
        '
        Me.tot18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.DataField = "_1600"
        Me.tot18.Height = 0.1666667!
        Me.tot18.Left = 8.76!
        Me.tot18.Name = "tot18"
        Me.tot18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot18.SummaryGroup = "TypeIDHeader"
        Me.tot18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot18.Tag = "Position=18"
        Me.tot18.Text = "_1600"
        Me.tot18.Top = 0.333!
        Me.tot18.Width = 0.375!
        '
        'tot19
        '
        Me.tot19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.DataField = "_1630"
        Me.tot19.Height = 0.1666667!
        Me.tot19.Left = 9.135!
        Me.tot19.Name = "tot19"
        Me.tot19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot19.SummaryGroup = "TypeIDHeader"
        Me.tot19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot19.Tag = "Position=19"
        Me.tot19.Text = "_1630"
        Me.tot19.Top = 0.333!
        Me.tot19.Width = 0.375!
        '
        'tot20
        '
        Me.tot20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.DataField = "_1700"
        Me.tot20.Height = 0.1666667!
        Me.tot20.Left = 9.51!
        Me.tot20.Name = "tot20"
        Me.tot20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot20.SummaryGroup = "TypeIDHeader"
        Me.tot20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot20.Tag = "Position=20"
        Me.tot20.Text = "_1700"
        Me.tot20.Top = 0.333!
        Me.tot20.Width = 0.375!
        '
        'tot21
        '
        Me.tot21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.DataField = "_1730"
        Me.tot21.Height = 0.1666667!
        Me.tot21.Left = 9.885!
        Me.tot21.Name = "tot21"
        Me.tot21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.tot21.SummaryGroup = "TypeIDHeader"
        Me.tot21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot21.Tag = "Position=21"
        Me.tot21.Text = "_1730"
        Me.tot21.Top = 0.333!
        Me.tot21.Width = 0.375!
        '
        'DayDateHeader
        '
        Me.DayDateHeader.DataField = "DayDate"
        Me.DayDateHeader.Height = 0!
        Me.DayDateHeader.Name = "DayDateHeader"
        '
        'DayDateFooter
        '
        Me.DayDateFooter.Height = 0!
        Me.DayDateFooter.Name = "DayDateFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'HourlyChildCountReport_SelvaVex_Summary
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport"& _ 
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptHourlyChildCount_SelvaVex_Summary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.166!
        Me.PageSettings.Margins.Right = 0.166!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.3333!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.DayDateHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.TypeIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.TypeIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.DayDateFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm"& _ 
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtClassroom,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProvider,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label231,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text463,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtClassroomID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMaximumEnrollment0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDifference21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label426,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label433,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label312,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblChildren,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblChildName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblTeacherName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblTeacher,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label313,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label314,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label353,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label354,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label355,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label356,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label357,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label358,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label359,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label360,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label361,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label362,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label363,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label364,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label365,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label366,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label367,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label368,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label369,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label370,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTypeID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1134,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblHourlyChildrenEnrolled,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblTeachersEnrolled,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.tot21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub

End Class
