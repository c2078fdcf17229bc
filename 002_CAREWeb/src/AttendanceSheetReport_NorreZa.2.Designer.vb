Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetReport_NorreZa))
        '
        'Text671
        '
        Me.Text671.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 0.627!
        Me.Text671.Width = 0.6020002!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 4.483335!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID:"
        Me.Label670.Top = 0.627!
        Me.Label670.Width = 0.625!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 2.301666!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.627!
        Me.Text471.Width = 0.594334!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 2.01!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.627!
        Me.Label484.Width = 0.2916667!
        '
        'Label486
        '
        Me.Label486.Height = 0.1666667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.687!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Phone:"
        Me.Label486.Top = 0.627!
        Me.Label486.Width = 0.4166667!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 2.937!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID:"
        Me.Label487.Top = 0.637!
        Me.Label487.Width = 0.5625!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 3.520334!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 0.637!
        Me.Text488.Width = 0.5206664!
        '
        'Text489
        '
        Me.Text489.DataField = "FamilyPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 6.087!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Text489.Tag = ""
        Me.Text489.Text = "=FormatField([ProviderPhone],""PhoneNumber"")"
        Me.Text489.Top = 0.637!
        Me.Text489.Width = 1.815!
        '
        'Label494
        '
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 0.042!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 0.637!
        Me.Label494.Width = 0.5416667!
        '
        'Line65
        '
        Me.Line65.Height = 0.1979167!
        Me.Line65.Left = 4.459334!
        Me.Line65.LineWeight = 0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.606!
        Me.Line65.Width = 0!
        Me.Line65.X1 = 4.459334!
        Me.Line65.X2 = 4.459334!
        Me.Line65.Y1 = 0.606!
        Me.Line65.Y2 = 0.8039167!
        '
        'Line529
        '
        Me.Line529.Height = 0.2199165!
        Me.Line529.Left = 2.917!
        Me.Line529.LineWeight = 0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.5840001!
        Me.Line529.Width = 0!
        Me.Line529.X1 = 2.917!
        Me.Line529.X2 = 2.917!
        Me.Line529.Y1 = 0.5840001!
        Me.Line529.Y2 = 0.8039166!
        '
        'Line66
        '
        Me.Line66.Height = 0.1979165!
        Me.Line66.Left = 5.667!
        Me.Line66.LineWeight = 0!
        Me.Line66.Name = "Line66"
        Me.Line66.Tag = ""
        Me.Line66.Top = 0.606!
        Me.Line66.Width = 0!
        Me.Line66.X1 = 5.667!
        Me.Line66.X2 = 5.667!
        Me.Line66.Y1 = 0.606!
        Me.Line66.Y2 = 0.8039165!
        '
        'Line67
        '
        Me.Line67.Height = 0.231!
        Me.Line67.Left = 2.0!
        Me.Line67.LineWeight = 0!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 0.596!
        Me.Line67.Width = 0!
        Me.Line67.X1 = 2.0!
        Me.Line67.X2 = 2.0!
        Me.Line67.Y1 = 0.596!
        Me.Line67.Y2 = 0.827!
        '
        'Text495
        '
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 0.6253333!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 0.637!
        Me.Text495.Width = 1.336667!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.2!
        Me.Box530.Left = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.606!
        Me.Box530.Width = 7.982!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.367!
        Me.Text448.Left = 3.036!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildLastName, ChildFirstName"
        Me.Text448.Top = 0.217!
        Me.Text448.Width = 2.61!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 3.036!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child's Name/ Nombre del Niño/a:"
        Me.Label481.Top = 0.01900001!
        Me.Label481.Width = 2.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "MonthName"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 5.687!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "1.25pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: " &
    "0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Month Year"
        Me.TextBox1.Top = 0.217!
        Me.TextBox1.Width = 2.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.687!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Month/Year  Mes/Año:"
        Me.Label1.Top = 0.019!
        Me.Label1.Width = 2.0!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.367!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "1.25pt; font-weight: bold; text-align: center; white-space: nowrap; ddo-char-set" &
    ": 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Provider Name"
        Me.TextBox2.Top = 0.198!
        Me.TextBox2.Width = 2.896!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Site/ Lugar"
        Me.Label2.Top = 5.960464E-08!
        Me.Label2.Width = 2.0!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Height = 0.0!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line485
        '
        Me.Line485.Height = 0.596!
        Me.Line485.Left = 5.667!
        Me.Line485.LineWeight = 0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.01!
        Me.Line485.Width = 0!
        Me.Line485.X1 = 5.667!
        Me.Line485.X2 = 5.667!
        Me.Line485.Y1 = 0.01!
        Me.Line485.Y2 = 0.606!
        '
        'Line1
        '
        Me.Line1.Height = 0.5960001!
        Me.Line1.Left = 2.917!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = -1.776357E-15!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 2.917!
        Me.Line1.X2 = 2.917!
        Me.Line1.Y1 = -1.776357E-15!
        Me.Line1.Y2 = 0.5960001!
        '
        'Line2
        '
        Me.Line2.Height = 0.9770001!
        Me.Line2.Left = 7.982!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.285!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 7.982!
        Me.Line2.X2 = 7.982!
        Me.Line2.Y1 = 1.285!
        Me.Line2.Y2 = 2.262!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 2.384186E-07!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.294584!
        Me.Line4.Width = 7.5!
        Me.Line4.X1 = 2.384186E-07!
        Me.Line4.X2 = 7.5!
        Me.Line4.Y1 = 1.294584!
        Me.Line4.Y2 = 1.294584!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.687!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "# of Days Open/ # De Días Abierto:"
        Me.Label3.Top = 0.4170001!
        Me.Label3.Width = 2.282!
        '
        'Line5
        '
        Me.Line5.Height = 0.0004160404!
        Me.Line5.Left = 2.384186E-07!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.968584!
        Me.Line5.Width = 7.981999!
        Me.Line5.X1 = 2.384186E-07!
        Me.Line5.X2 = 7.982!
        Me.Line5.Y1 = 1.968584!
        Me.Line5.Y2 = 1.969!
        '
        'Line6
        '
        Me.Line6.Height = 0.0004160404!
        Me.Line6.Left = 2.384186E-07!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.698584!
        Me.Line6.Width = 7.981999!
        Me.Line6.X1 = 2.384186E-07!
        Me.Line6.X2 = 7.982!
        Me.Line6.Y1 = 1.698584!
        Me.Line6.Y2 = 1.699!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.384186E-07!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Notes/ Notas:"
        Me.Label4.Top = 1.294584!
        Me.Label4.Width = 2.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.384186E-07!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "First Day/Primer Día:"
        Me.Label5.Top = 1.770583!
        Me.Label5.Width = 1.5!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Last Day/ Ultimo Día:"
        Me.Label6.Top = 1.770583!
        Me.Label6.Width = 1.25!
        '
        'Line422
        '
        Me.Line422.Height = 0.5629989!
        Me.Line422.Left = 6.234!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 1.699!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 6.234!
        Me.Line422.X2 = 6.234!
        Me.Line422.Y1 = 1.699!
        Me.Line422.Y2 = 2.261999!
        '
        'Line7
        '
        Me.Line7.Height = 0.573999!
        Me.Line7.Left = 6.482!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.699!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 6.482!
        Me.Line7.X2 = 6.482!
        Me.Line7.Y1 = 1.699!
        Me.Line7.Y2 = 2.272999!
        '
        'Line8
        '
        Me.Line8.Height = 0.573999!
        Me.Line8.Left = 6.732!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.699!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 6.732!
        Me.Line8.X2 = 6.732!
        Me.Line8.Y1 = 1.699!
        Me.Line8.Y2 = 2.272999!
        '
        'Line9
        '
        Me.Line9.Height = 0.5629989!
        Me.Line9.Left = 6.982!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.699!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 6.982!
        Me.Line9.X2 = 6.982!
        Me.Line9.Y1 = 1.699!
        Me.Line9.Y2 = 2.261999!
        '
        'Line10
        '
        Me.Line10.Height = 0.5629989!
        Me.Line10.Left = 7.232!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.699!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 7.232!
        Me.Line10.X2 = 7.232!
        Me.Line10.Y1 = 1.699!
        Me.Line10.Y2 = 2.261999!
        '
        'Line11
        '
        Me.Line11.Height = 0.5629989!
        Me.Line11.Left = 7.482!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.699!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 7.482!
        Me.Line11.X2 = 7.482!
        Me.Line11.Y1 = 1.699!
        Me.Line11.Y2 = 2.261999!
        '
        'Line12
        '
        Me.Line12.Height = 0.5629989!
        Me.Line12.Left = 7.732!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.699!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 7.732!
        Me.Line12.X2 = 7.732!
        Me.Line12.Y1 = 1.699!
        Me.Line12.Y2 = 2.261999!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.218!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "PT Days"
        Me.Label7.Top = 1.770583!
        Me.Label7.Width = 0.5259995!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 0.0!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 2.273!
        Me.Line13.Width = 7.982!
        Me.Line13.X1 = 0.0!
        Me.Line13.X2 = 7.982!
        Me.Line13.Y1 = 2.273!
        Me.Line13.Y2 = 2.273!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "ScheduleStartDate"
        Me.txtCalendarDate.Height = 0.1669999!
        Me.txtCalendarDate.Left = 1.5!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "Start Date"
        Me.txtCalendarDate.Top = 1.770583!
        Me.txtCalendarDate.Width = 0.9999998!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ScheduleStopDate"
        Me.TextBox3.Height = 0.1669999!
        Me.TextBox3.Left = 4.25!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Stop Date"
        Me.TextBox3.Top = 1.770583!
        Me.TextBox3.Width = 0.9680004!
        '
        'Line420
        '
        Me.Line420.Height = 0.302999!
        Me.Line420.Left = 4.255!
        Me.Line420.LineWeight = 0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 1.97!
        Me.Line420.Width = 0!
        Me.Line420.X1 = 4.255!
        Me.Line420.X2 = 4.255!
        Me.Line420.Y1 = 1.97!
        Me.Line420.Y2 = 2.272999!
        '
        'Line14
        '
        Me.Line14.Height = 0.3029989!
        Me.Line14.Left = 2.496!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 1.969!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 2.496!
        Me.Line14.X2 = 2.496!
        Me.Line14.Y1 = 1.969!
        Me.Line14.Y2 = 2.271999!
        '
        'Line15
        '
        Me.Line15.Height = 0.3029989!
        Me.Line15.Left = 0.612!
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.969!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 0.612!
        Me.Line15.X2 = 0.612!
        Me.Line15.Y1 = 1.969!
        Me.Line15.Y2 = 2.271999!
        '
        'Line16
        '
        Me.Line16.Height = 0.3030001!
        Me.Line16.Left = 0.266!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 1.969!
        Me.Line16.Width = 0!
        Me.Line16.X1 = 0.266!
        Me.Line16.X2 = 0.266!
        Me.Line16.Y1 = 1.969!
        Me.Line16.Y2 = 2.272!
        '
        'Line17
        '
        Me.Line17.Height = 0.3029989!
        Me.Line17.Left = 3.947!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.969!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 3.947!
        Me.Line17.X2 = 3.947!
        Me.Line17.Y1 = 1.969!
        Me.Line17.Y2 = 2.271999!
        '
        'Line18
        '
        Me.Line18.Height = 0.302999!
        Me.Line18.Left = 2.842!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.97!
        Me.Line18.Width = 0!
        Me.Line18.X1 = 2.842!
        Me.Line18.X2 = 2.842!
        Me.Line18.Y1 = 1.97!
        Me.Line18.Y2 = 2.272999!
        '
        'Line19
        '
        Me.Line19.Height = 0.3029989!
        Me.Line19.Left = 3.227!
        Me.Line19.LineWeight = 0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 1.969!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 3.227!
        Me.Line19.X2 = 3.227!
        Me.Line19.Y1 = 1.969!
        Me.Line19.Y2 = 2.271999!
        '
        'Line20
        '
        Me.Line20.Height = 0.302999!
        Me.Line20.Left = 3.573!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 1.97!
        Me.Line20.Width = 0!
        Me.Line20.X1 = 3.573!
        Me.Line20.X2 = 3.573!
        Me.Line20.Y1 = 1.97!
        Me.Line20.Y2 = 2.272999!
        '
        'Label626
        '
        Me.Label626.Height = 0.293!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 4.314!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label626.Tag = ""
        Me.Label626.Text = "Full Legal Signature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Firma Legal Completa"
        Me.Label626.Top = 1.969!
        Me.Label626.Width = 1.884!
        '
        'Label8
        '
        Me.Label8.Height = 0.2930001!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.612!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Full Legal Signature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Firma Legal Completa"
        Me.Label8.Top = 1.969!
        Me.Label8.Width = 1.884!
        '
        'Label10
        '
        Me.Label10.Height = 0.167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.482!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "DE"
        Me.Label10.Top = 2.063!
        Me.Label10.Width = 0.25!
        '
        'Label11
        '
        Me.Label11.Height = 0.167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.732!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "DA"
        Me.Label11.Top = 2.063!
        Me.Label11.Width = 0.25!
        '
        'Label12
        '
        Me.Label12.Height = 0.167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.982!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "FD"
        Me.Label12.Top = 2.063!
        Me.Label12.Width = 0.25!
        '
        'Label13
        '
        Me.Label13.Height = 0.167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.232!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label13.Tag = ""
        Me.Label13.Text = "EX"
        Me.Label13.Top = 2.063!
        Me.Label13.Width = 0.25!
        '
        'Label14
        '
        Me.Label14.Height = 0.167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.482!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label14.Tag = ""
        Me.Label14.Text = "UX"
        Me.Label14.Top = 2.063!
        Me.Label14.Width = 0.25!
        '
        'Label15
        '
        Me.Label15.Height = 0.167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.732!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "BI"
        Me.Label15.Top = 2.063!
        Me.Label15.Width = 0.25!
        '
        'Label16
        '
        Me.Label16.Height = 0.261!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.947!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salida"
        Me.Label16.Top = 1.97!
        Me.Label16.Width = 0.318!
        '
        'Label17
        '
        Me.Label17.Height = 0.2610002!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.523!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salida"
        Me.Label17.Top = 1.969!
        Me.Label17.Width = 0.323!
        '
        'Label18
        '
        Me.Label18.Height = 0.27!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.237!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Llegada"
        Me.Label18.Top = 1.992!
        Me.Label18.Width = 0.336!
        '
        'Label19
        '
        Me.Label19.Height = 0.2610002!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.592!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Initials" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Iniciales"
        Me.Label19.Top = 1.97!
        Me.Label19.Width = 0.3230002!
        '
        'Label20
        '
        Me.Label20.Height = 0.2610002!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.88!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Initials" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Iniciales"
        Me.Label20.Top = 1.969!
        Me.Label20.Width = 0.3230002!
        '
        'Label21
        '
        Me.Label21.Height = 0.27!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.276!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Llegada"
        Me.Label21.Top = 1.992!
        Me.Label21.Width = 0.336!
        '
        'Label22
        '
        Me.Label22.Height = 0.2500003!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 2.384186E-07!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fecha"
        Me.Label22.Top = 1.968584!
        Me.Label22.Width = 0.266!
        '
        'Label23
        '
        Me.Label23.DataField = "DaysOfService"
        Me.Label23.Height = 0.1690001!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.522!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: center; ddo-char-set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Day Of Enrollment"
        Me.Label23.Top = 0.415!
        Me.Label23.Width = 0.38!
        '
        'ProgramHeader_1
        '
        Me.ProgramHeader_1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox22, Me.Box530, Me.Label13, Me.Label9, Me.Label8, Me.Label18, Me.Label14, Me.Label3, Me.Label23, Me.Text495, Me.Text489, Me.Label484, Me.Text456, Me.Text461, Me.Text454, Me.Text459, Me.Text452, Me.Text457, Me.Text450, Me.Label626, Me.Label17, Me.Label22, Me.Label21, Me.Label20, Me.Label19, Me.Label16, Me.Label15, Me.Label10, Me.Label7, Me.Label4, Me.Label481, Me.Text448, Me.TextBox1, Me.Label1, Me.TextBox2, Me.Label2, Me.Line1, Me.Line4, Me.Line485, Me.Line2, Me.Line5, Me.Line6, Me.Label5, Me.Label6, Me.Line422, Me.Line7, Me.Line11, Me.Line12, Me.Line13, Me.txtCalendarDate, Me.TextBox3, Me.Line420, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Label11, Me.Line8, Me.Label12, Me.Line9, Me.Line10, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label496, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Text671, Me.Label670, Me.Text471, Me.Label486, Me.Label487, Me.Text488, Me.Label494, Me.Line65, Me.Line529, Me.Line66, Me.Line67, Me.Line3, Me.Box478, Me.Shape3})
        Me.ProgramHeader_1.DataField = ""
        Me.ProgramHeader_1.Height = 2.285!
        Me.ProgramHeader_1.KeepTogether = True
        Me.ProgramHeader_1.Name = "ProgramHeader_1"
        '
        'Label9
        '
        Me.Label9.Height = 0.167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.234!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "X"
        Me.Label9.Top = 2.063!
        Me.Label9.Width = 0.248!
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = False
        Me.TextBox22.DataField = "Memo"
        Me.TextBox22.Height = 0.23!
        Me.TextBox22.Left = 0.0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "Memo"
        Me.TextBox22.Top = 1.461!
        Me.TextBox22.Width = 7.89!
        '
        'Text456
        '
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.2916667!
        Me.Text456.Left = 7.0!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 1.0!
        Me.Text456.Width = 0.875!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 6.0!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 1.0!
        Me.Text461.Width = 0.875!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 4.936!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 1.023!
        Me.Text454.Width = 0.875!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.896!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 1.003!
        Me.Text459.Width = 0.875!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 2.9375!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 1.0025!
        Me.Text452.Width = 0.875!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 2.020833!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 1.0025!
        Me.Text457.Width = 0.875!
        '
        'Text450
        '
        Me.Text450.DataField = "RegSun"
        Me.Text450.Height = 0.2916667!
        Me.Text450.Left = 1.104167!
        Me.Text450.Name = "Text450"
        Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text450.Tag = ""
        Me.Text450.Text = "RegSun"
        Me.Text450.Top = 1.0025!
        Me.Text450.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2.0!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label464.Tag = ""
    End Sub

End Class
