Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report_Large))
        '
        'gtThu5
        '
        Me.gtThu5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu5.Height = 0.356!
        Me.gtThu5.Left = 10.542!
        Me.gtThu5.Name = "gtThu5"
        Me.gtThu5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtThu5.Tag = ""
        Me.gtThu5.Text = "Thu1"
        Me.gtThu5.Top = 0.0!
        Me.gtThu5.Width = 0.125!
        '
        'gtFri5
        '
        Me.gtFri5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri5.Height = 0.356!
        Me.gtFri5.Left = 10.667!
        Me.gtFri5.Name = "gtFri5"
        Me.gtFri5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtFri5.Tag = ""
        Me.gtFri5.Text = "Fri1"
        Me.gtFri5.Top = 0.0!
        Me.gtFri5.Width = 0.125!
        '
        'gtSat5
        '
        Me.gtSat5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat5.Height = 0.356!
        Me.gtSat5.Left = 10.792!
        Me.gtSat5.Name = "gtSat5"
        Me.gtSat5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSat5.Tag = ""
        Me.gtSat5.Text = "Sat1"
        Me.gtSat5.Top = 0.0!
        Me.gtSat5.Width = 0.125!
        '
        'gtSun6
        '
        Me.gtSun6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun6.Height = 0.356!
        Me.gtSun6.Left = 12.0!
        Me.gtSun6.Name = "gtSun6"
        Me.gtSun6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSun6.Tag = ""
        Me.gtSun6.Text = "Sun1"
        Me.gtSun6.Top = 0.0!
        Me.gtSun6.Width = 0.125!
        '
        'gtMon6
        '
        Me.gtMon6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon6.Height = 0.356!
        Me.gtMon6.Left = 12.125!
        Me.gtMon6.Name = "gtMon6"
        Me.gtMon6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtMon6.Tag = ""
        Me.gtMon6.Text = "Mon1"
        Me.gtMon6.Top = 0.0!
        Me.gtMon6.Width = 0.125!
        '
        'gtTue6
        '
        Me.gtTue6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue6.Height = 0.356!
        Me.gtTue6.Left = 12.25!
        Me.gtTue6.Name = "gtTue6"
        Me.gtTue6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtTue6.Tag = ""
        Me.gtTue6.Text = "Tue1"
        Me.gtTue6.Top = 0.0!
        Me.gtTue6.Width = 0.125!
        '
        'gtWed6
        '
        Me.gtWed6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed6.Height = 0.356!
        Me.gtWed6.Left = 12.375!
        Me.gtWed6.Name = "gtWed6"
        Me.gtWed6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtWed6.Tag = ""
        Me.gtWed6.Text = "Wednesday1"
        Me.gtWed6.Top = 0.0!
        Me.gtWed6.Width = 0.125!
        '
        'gtThu6
        '
        Me.gtThu6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu6.Height = 0.356!
        Me.gtThu6.Left = 12.5!
        Me.gtThu6.Name = "gtThu6"
        Me.gtThu6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtThu6.Tag = ""
        Me.gtThu6.Text = "Thu1"
        Me.gtThu6.Top = 0.0!
        Me.gtThu6.Width = 0.125!
        '
        'gtFri6
        '
        Me.gtFri6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri6.Height = 0.356!
        Me.gtFri6.Left = 12.625!
        Me.gtFri6.Name = "gtFri6"
        Me.gtFri6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtFri6.Tag = ""
        Me.gtFri6.Text = "Fri1"
        Me.gtFri6.Top = 0.0!
        Me.gtFri6.Width = 0.125!
        '
        'gtSat6
        '
        Me.gtSat6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat6.Height = 0.356!
        Me.gtSat6.Left = 12.75!
        Me.gtSat6.Name = "gtSat6"
        Me.gtSat6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSat6.Tag = ""
        Me.gtSat6.Text = "Sat1"
        Me.gtSat6.Top = 0.0!
        Me.gtSat6.Width = 0.125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 16.417!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 16.417!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.356!
        Me.Line2.Width = 16.417!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 16.417!
        Me.Line2.Y1 = 0.356!
        Me.Line2.Y2 = 0.356!
        '
        'Line3
        '
        Me.Line3.Height = 0.356!
        Me.Line3.Left = 16.417!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 16.417!
        Me.Line3.X2 = 16.417!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.356!
        '
        'txtGrandTotalDaysOfAtt
        '
        Me.txtGrandTotalDaysOfAtt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalDaysOfAtt.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalDaysOfAtt.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalDaysOfAtt.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalDaysOfAtt.DataField = "GrandTotalDaysOfAttendance"
        Me.txtGrandTotalDaysOfAtt.Height = 0.356!
        Me.txtGrandTotalDaysOfAtt.Left = 14.25!
        Me.txtGrandTotalDaysOfAtt.Name = "txtGrandTotalDaysOfAtt"
        Me.txtGrandTotalDaysOfAtt.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtGrandTotalDaysOfAtt.Tag = ""
        Me.txtGrandTotalDaysOfAtt.Text = "DaysOfAttendance"
        Me.txtGrandTotalDaysOfAtt.Top = 0.0!
        Me.txtGrandTotalDaysOfAtt.Width = 0.2916667!
        '
        'GroupDesignationHeader
        '
        Me.GroupDesignationHeader.DataField = "GroupDesignation"
        Me.GroupDesignationHeader.Height = 0.0!
        Me.GroupDesignationHeader.Name = "GroupDesignationHeader"
        Me.GroupDesignationHeader.Visible = False
        '
        'GroupDesignationFooter
        '
        Me.GroupDesignationFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63})
        Me.GroupDesignationFooter.Height = 0.2083!
        Me.GroupDesignationFooter.Name = "GroupDesignationFooter"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 1.25!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.25!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Total"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.25!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "AmountReceived4"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 8.958333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox3.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "AmountReceived4"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.375!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 9.333333!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.7083333!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 10.04167!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.125!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.2083333!
        Me.TextBox6.Left = 10.16667!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.125!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 10.29167!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.125!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 10.41667!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = Nothing
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.125!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 10.54167!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 0.125!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Height = 0.2083333!
        Me.TextBox10.Left = 10.66667!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.125!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 10.79167!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = Nothing
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.125!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "AmountReceived5"
        Me.TextBox12.Height = 0.2083333!
        Me.TextBox12.Left = 10.91667!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox12.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "AmountReceived5"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.375!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Height = 0.2083333!
        Me.TextBox13.Left = 11.29167!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = Nothing
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.7083333!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.DataField = "DaysOfEnrollment"
        Me.TextBox14.Height = 0.2083333!
        Me.TextBox14.Left = 13.95833!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox14.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "DaysOfEnrollment"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.2916667!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.DataField = "DaysOfAttendance"
        Me.TextBox15.Height = 0.2083333!
        Me.TextBox15.Left = 14.25!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox15.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "DaysOfAttendance"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.2916667!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.DataField = "TotalFeesDue"
        Me.TextBox16.Height = 0.2083333!
        Me.TextBox16.Left = 14.54167!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox16.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "TotalFeesDue"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.4166667!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.DataField = "TotalAmountReceived"
        Me.TextBox17.Height = 0.2083333!
        Me.TextBox17.Left = 14.95833!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox17.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "TotalAmountReceived"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.4166667!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Height = 0.2083333!
        Me.TextBox18.Left = 15.375!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 1.041667!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "AmountReceived3"
        Me.TextBox19.Height = 0.2083333!
        Me.TextBox19.Left = 7.0!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox19.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "AmountReceived3"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.375!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Height = 0.2083333!
        Me.TextBox20.Left = 7.375!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = Nothing
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.7083333!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Height = 0.2083333!
        Me.TextBox21.Left = 8.083333!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = Nothing
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 0.125!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Height = 0.2083333!
        Me.TextBox22.Left = 8.208333!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = Nothing
        Me.TextBox22.Top = 0.0!
        Me.TextBox22.Width = 0.125!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Height = 0.2083333!
        Me.TextBox23.Left = 8.333333!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = Nothing
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.125!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Height = 0.2083333!
        Me.TextBox24.Left = 8.458333!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = Nothing
        Me.TextBox24.Top = 0.0!
        Me.TextBox24.Width = 0.125!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Height = 0.2083333!
        Me.TextBox25.Left = 8.583333!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = Nothing
        Me.TextBox25.Top = 0.0!
        Me.TextBox25.Width = 0.125!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Height = 0.2083333!
        Me.TextBox26.Left = 8.708333!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = Nothing
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.125!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Height = 0.2083333!
        Me.TextBox27.Left = 8.833333!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = Nothing
        Me.TextBox27.Top = 0.0!
        Me.TextBox27.Width = 0.125!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.DataField = "AmountReceived2"
        Me.TextBox28.Height = 0.2083333!
        Me.TextBox28.Left = 5.041667!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox28.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox28.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "AmountReceived2"
        Me.TextBox28.Top = 0.0!
        Me.TextBox28.Width = 0.375!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Height = 0.2083333!
        Me.TextBox29.Left = 5.416667!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = Nothing
        Me.TextBox29.Top = 0.0!
        Me.TextBox29.Width = 0.7083333!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Height = 0.2083333!
        Me.TextBox30.Left = 6.125!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox30.Tag = ""
    End Sub

#End Region

End Class
