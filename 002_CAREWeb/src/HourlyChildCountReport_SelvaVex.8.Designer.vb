Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HourlyChildCountReport_SelvaVex))
        Me.tot14.SummaryGroup = "TypeIDHeader"
        Me.tot14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot14.Tag = "Position=14"
        Me.tot14.Text = "Count_1400"
        Me.tot14.Top = 0.8330001!
        Me.tot14.Width = 0.375!
        '
        'tot15
        '
        Me.tot15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot15.DataField = "Count_1430"
        Me.tot15.Height = 0.1666667!
        Me.tot15.Left = 7.635!
        Me.tot15.Name = "tot15"
        Me.tot15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot15.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot15.SummaryGroup = "TypeIDHeader"
        Me.tot15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot15.Tag = "Position=15"
        Me.tot15.Text = "Count_1430"
        Me.tot15.Top = 0.8330001!
        Me.tot15.Width = 0.375!
        '
        'tot16
        '
        Me.tot16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot16.DataField = "Count_1500"
        Me.tot16.Height = 0.1666667!
        Me.tot16.Left = 8.01!
        Me.tot16.Name = "tot16"
        Me.tot16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot16.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot16.SummaryGroup = "TypeIDHeader"
        Me.tot16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot16.Tag = "Position=16"
        Me.tot16.Text = "Count_1500"
        Me.tot16.Top = 0.8330001!
        Me.tot16.Width = 0.375!
        '
        'tot17
        '
        Me.tot17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot17.DataField = "Count_1530"
        Me.tot17.Height = 0.1666667!
        Me.tot17.Left = 8.385!
        Me.tot17.Name = "tot17"
        Me.tot17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot17.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot17.SummaryGroup = "TypeIDHeader"
        Me.tot17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot17.Tag = "Position=17"
        Me.tot17.Text = "Count_1530"
        Me.tot17.Top = 0.8330001!
        Me.tot17.Width = 0.375!
        '
        'tot18
        '
        Me.tot18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot18.DataField = "Count_1600"
        Me.tot18.Height = 0.1666667!
        Me.tot18.Left = 8.76!
        Me.tot18.Name = "tot18"
        Me.tot18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot18.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot18.SummaryGroup = "TypeIDHeader"
        Me.tot18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot18.Tag = "Position=18"
        Me.tot18.Text = "Count_1600"
        Me.tot18.Top = 0.8330001!
        Me.tot18.Width = 0.375!
        '
        'tot19
        '
        Me.tot19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot19.DataField = "Count_1630"
        Me.tot19.Height = 0.1666667!
        Me.tot19.Left = 9.135!
        Me.tot19.Name = "tot19"
        Me.tot19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot19.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot19.SummaryGroup = "TypeIDHeader"
        Me.tot19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot19.Tag = "Position=19"
        Me.tot19.Text = "Count_1630"
        Me.tot19.Top = 0.8330001!
        Me.tot19.Width = 0.375!
        '
        'tot20
        '
        Me.tot20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot20.DataField = "Count_1700"
        Me.tot20.Height = 0.1666667!
        Me.tot20.Left = 9.51!
        Me.tot20.Name = "tot20"
        Me.tot20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot20.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot20.SummaryGroup = "TypeIDHeader"
        Me.tot20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot20.Tag = "Position=20"
        Me.tot20.Text = "Count_1700"
        Me.tot20.Top = 0.8330001!
        Me.tot20.Width = 0.375!
        '
        'tot21
        '
        Me.tot21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot21.DataField = "Count_1730"
        Me.tot21.Height = 0.1666667!
        Me.tot21.Left = 9.885!
        Me.tot21.Name = "tot21"
        Me.tot21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot21.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot21.SummaryGroup = "TypeIDHeader"
        Me.tot21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot21.Tag = "Position=21"
        Me.tot21.Text = "Count_1730"
        Me.tot21.Top = 0.8330001!
        Me.tot21.Width = 0.375!
        '
        'CalendarDateHeader
        '
        Me.CalendarDateHeader.DataField = "CalendarDate"
        Me.CalendarDateHeader.Height = 0!
        Me.CalendarDateHeader.Name = "CalendarDateHeader"
        '
        'CalendarDateFooter
        '
        Me.CalendarDateFooter.Height = 0!
        Me.CalendarDateFooter.Name = "CalendarDateFooter"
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
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'HourlyChildCountReport_SelvaVex
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptHourlyChildCount_SelvaVex]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.166!
        Me.PageSettings.Margins.Right = 0.166!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.333!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CalendarDateHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.DayDateHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.TypeIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.TypeIDFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.DayDateFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.CalendarDateFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
                    "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildTeacherName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeacherName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1071, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDifference21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeacherName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeacher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHourlyChildrenEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeachersEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text693, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text703, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text704, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text705, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text706, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text707, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text708, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text709, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text711, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text712, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text713, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text714, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text715, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text756, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text757, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text758, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text759, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text762, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text763, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text764, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text765, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text766, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text767, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text768, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text769, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text770, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text771, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text772, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text773, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text774, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text775, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text776, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text777, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text778, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text819, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text820, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text821, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text822, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text823, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text824, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text825, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text826, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text827, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text828, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text829, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text830, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text831, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text832, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text833, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text834, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text835, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text836, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text837, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text838, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text839, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text840, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text841, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1008, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1009, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1010, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1011, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1013, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1014, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1016, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1017, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1018, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1019, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1022, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1025, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1026, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1028, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1029, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1030, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1073, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1074, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1075, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1076, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1077, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1078, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1079, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1080, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1081, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1082, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1083, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1084, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1085, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1086, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1087, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1088, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1089, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1090, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1091, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1092, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1093, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot21, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
