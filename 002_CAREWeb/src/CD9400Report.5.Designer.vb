Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report))
        '
        'Label294
        '
        Me.Label294.Top = 0.25!
        Me.Label294.Width = 0.625!
        '
        'Line295
        '
        Me.Line295.Height = 0.0!
        Me.Line295.Left = 17.5!
        Me.Line295.LineWeight = 0.0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 0.4166667!
        Me.Line295.Width = 3.45833!
        Me.Line295.X1 = 17.5!
        Me.Line295.X2 = 20.95833!
        Me.Line295.Y1 = 0.4166667!
        Me.Line295.Y2 = 0.4166667!
        '
        'Line296
        '
        Me.Line296.Height = 0.0!
        Me.Line296.Left = 17.5!
        Me.Line296.LineWeight = 0.0!
        Me.Line296.Name = "Line296"
        Me.Line296.Tag = ""
        Me.Line296.Top = 0.5833333!
        Me.Line296.Width = 3.45833!
        Me.Line296.X1 = 17.5!
        Me.Line296.X2 = 20.95833!
        Me.Line296.Y1 = 0.5833333!
        Me.Line296.Y2 = 0.5833333!
        '
        'Line297
        '
        Me.Line297.Height = 0.0!
        Me.Line297.Left = 17.5!
        Me.Line297.LineWeight = 0.0!
        Me.Line297.Name = "Line297"
        Me.Line297.Tag = ""
        Me.Line297.Top = 0.75!
        Me.Line297.Width = 3.45833!
        Me.Line297.X1 = 17.5!
        Me.Line297.X2 = 20.95833!
        Me.Line297.Y1 = 0.75!
        Me.Line297.Y2 = 0.75!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 17.5!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 0.9166667!
        Me.Line298.Width = 3.45833!
        Me.Line298.X1 = 17.5!
        Me.Line298.X2 = 20.95833!
        Me.Line298.Y1 = 0.9166667!
        Me.Line298.Y2 = 0.9166667!
        '
        'Line299
        '
        Me.Line299.Height = 0.0!
        Me.Line299.Left = 17.5!
        Me.Line299.LineWeight = 0.0!
        Me.Line299.Name = "Line299"
        Me.Line299.Tag = ""
        Me.Line299.Top = 1.083333!
        Me.Line299.Width = 3.45833!
        Me.Line299.X1 = 17.5!
        Me.Line299.X2 = 20.95833!
        Me.Line299.Y1 = 1.083333!
        Me.Line299.Y2 = 1.083333!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 17.95833!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Total monthly deposit"
        Me.Label300.Top = 1.125!
        Me.Label300.Width = 1.333333!
        '
        'Line301
        '
        Me.Line301.Height = 0.6666663!
        Me.Line301.Left = 18.20833!
        Me.Line301.LineWeight = 0.0!
        Me.Line301.Name = "Line301"
        Me.Line301.Tag = ""
        Me.Line301.Top = 0.4166667!
        Me.Line301.Width = 0.0!
        Me.Line301.X1 = 18.20833!
        Me.Line301.X2 = 18.20833!
        Me.Line301.Y1 = 0.4166667!
        Me.Line301.Y2 = 1.083333!
        '
        'Line302
        '
        Me.Line302.Height = 0.6666663!
        Me.Line302.Left = 19.125!
        Me.Line302.LineWeight = 0.0!
        Me.Line302.Name = "Line302"
        Me.Line302.Tag = ""
        Me.Line302.Top = 0.4166667!
        Me.Line302.Width = 0.0!
        Me.Line302.X1 = 19.125!
        Me.Line302.X2 = 19.125!
        Me.Line302.Y1 = 0.4166667!
        Me.Line302.Y2 = 1.083333!
        '
        'Line303
        '
        Me.Line303.Height = 0.8750003!
        Me.Line303.Left = 20.04167!
        Me.Line303.LineWeight = 0.0!
        Me.Line303.Name = "Line303"
        Me.Line303.Tag = ""
        Me.Line303.Top = 0.4166667!
        Me.Line303.Width = 0.0!
        Me.Line303.X1 = 20.04167!
        Me.Line303.X2 = 20.04167!
        Me.Line303.Y1 = 0.4166667!
        Me.Line303.Y2 = 1.291667!
        '
        'Label278
        '
        Me.Label278.Height = 0.1666667!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.04166667!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label278.Tag = ""
        Me.Label278.Text = "Agency"
        Me.Label278.Top = 1.208333!
        Me.Label278.Width = 0.4583333!
        '
        'Label279
        '
        Me.Label279.Height = 0.1666667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.04166667!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Site"
        Me.Label279.Top = 1.416667!
        Me.Label279.Width = 0.4583333!
        '
        'Label280
        '
        Me.Label280.Height = 0.1666667!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.04166667!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Month"
        Me.Label280.Top = 1.625!
        Me.Label280.Width = 0.4583333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupDesignationHeader
        '
        Me.GroupDesignationHeader.DataField = "GroupDesignation"
        Me.GroupDesignationHeader.Height = 0.0!
        Me.GroupDesignationHeader.Name = "GroupDesignationHeader"
        '
        'GroupDesignationFooter
        '
        Me.GroupDesignationFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63})
        Me.GroupDesignationFooter.Height = 0.1667!
        Me.GroupDesignationFooter.Name = "GroupDesignationFooter"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "AmountReceived4"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 11.41667!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox1.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "AmountReceived4"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.4583333!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 11.875!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.125!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 13.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.125!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 13.125!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.125!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 13.25!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 13.375!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 13.5!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 13.625!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 13.75!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox10.DataField = "AmountReceived5"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 13.875!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox10.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "AmountReceived5"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.4583333!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 14.33333!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = Nothing
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 1.125!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "DaysOfEnrollment"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 17.91667!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox12.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "DaysOfEnrollment"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.375!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "DaysOfAttendance"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 18.29167!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox13.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "DaysOfAttendance"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.375!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.DataField = "TotalFeesDue"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 18.66667!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox14.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "TotalFeesDue"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.4583333!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.DataField = "TotalAmountReceived"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 19.125!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox15.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "TotalAmountReceived"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.4583333!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 19.58333!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 1.333333!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.DataField = "AmountReceived3"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 8.666667!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox17.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "AmountReceived3"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.458333!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 9.125!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 1.125!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 10.54167!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = Nothing
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.125!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 10.66667!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = Nothing
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.125!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Height = 0.1666667!
        Me.TextBox21.Left = 10.79167!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox22.Height = 0.1666667!
        Me.TextBox22.Left = 10.91667!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox23.Height = 0.1666667!
        Me.TextBox23.Left = 11.04167!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox24.Height = 0.1666667!
        Me.TextBox24.Left = 11.16667!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox25.Height = 0.1666667!
        Me.TextBox25.Left = 11.29167!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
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
        Me.TextBox26.DataField = "AmountReceived2"
        Me.TextBox26.Height = 0.1666667!
        Me.TextBox26.Left = 6.208333!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox26.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox26.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AmountReceived2"
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.4583333!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Height = 0.1666667!
        Me.TextBox27.Left = 6.666667!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = Nothing
        Me.TextBox27.Top = 0.0!
        Me.TextBox27.Width = 1.125!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Height = 0.1666667!
        Me.TextBox28.Left = 7.791667!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = Nothing
        Me.TextBox28.Top = 0.0!
        Me.TextBox28.Width = 0.125!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Height = 0.1666667!
        Me.TextBox29.Left = 7.916667!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = Nothing
        Me.TextBox29.Top = 0.0!
        Me.TextBox29.Width = 0.125!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Height = 0.1666667!
        Me.TextBox30.Left = 8.041667!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = Nothing
        Me.TextBox30.Top = 0.0!
        Me.TextBox30.Width = 0.125!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Height = 0.1666667!
        Me.TextBox31.Left = 8.166667!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = Nothing
        Me.TextBox31.Top = 0.0!
        Me.TextBox31.Width = 0.125!
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Height = 0.1666667!
        Me.TextBox32.Left = 8.291667!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = Nothing
        Me.TextBox32.Top = 0.0!
        Me.TextBox32.Width = 0.125!
        '
        'TextBox33
        '
        Me.TextBox33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Height = 0.1666667!
        Me.TextBox33.Left = 8.416667!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = Nothing
        Me.TextBox33.Top = 0.0!
        Me.TextBox33.Width = 0.125!
        '
        'TextBox34
        '
        Me.TextBox34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Height = 0.1666667!
        Me.TextBox34.Left = 8.541667!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = Nothing
        Me.TextBox34.Top = 0.0!
        Me.TextBox34.Width = 0.125!
        '
        'TextBox35
        '
        Me.TextBox35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Height = 0.1666667!
        Me.TextBox35.Left = 5.958333!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = Nothing
        Me.TextBox35.Top = 0.0!
        Me.TextBox35.Width = 0.125!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
