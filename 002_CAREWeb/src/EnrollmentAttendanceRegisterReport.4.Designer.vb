Partial Public Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(EnrollmentAttendanceRegisterReport))
        '
        'txtDay24
        '
        Me.txtDay24.Tag = ""
        Me.txtDay24.Text = "Day24"
        Me.txtDay24.Top = 1.771!
        Me.txtDay24.Width = 0.125!
        '
        'txtDay25
        '
        Me.txtDay25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay25.DataField = "Day25"
        Me.txtDay25.Height = 0.4576389!
        Me.txtDay25.Left = 4.53125!
        Me.txtDay25.Name = "txtDay25"
        Me.txtDay25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay25.Tag = ""
        Me.txtDay25.Text = "Day25"
        Me.txtDay25.Top = 1.771!
        Me.txtDay25.Width = 0.125!
        '
        'txtDay26
        '
        Me.txtDay26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay26.DataField = "Day26"
        Me.txtDay26.Height = 0.4576389!
        Me.txtDay26.Left = 4.65625!
        Me.txtDay26.Name = "txtDay26"
        Me.txtDay26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay26.Tag = ""
        Me.txtDay26.Text = "Day26"
        Me.txtDay26.Top = 1.771!
        Me.txtDay26.Width = 0.125!
        '
        'txtDay31
        '
        Me.txtDay31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay31.DataField = "Day31"
        Me.txtDay31.Height = 0.4576389!
        Me.txtDay31.Left = 5.03125!
        Me.txtDay31.Name = "txtDay31"
        Me.txtDay31.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay31.Tag = ""
        Me.txtDay31.Text = "Day31"
        Me.txtDay31.Top = 1.771!
        Me.txtDay31.Width = 0.125!
        '
        'txtDay32
        '
        Me.txtDay32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay32.DataField = "Day32"
        Me.txtDay32.Height = 0.4576389!
        Me.txtDay32.Left = 5.15625!
        Me.txtDay32.Name = "txtDay32"
        Me.txtDay32.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay32.Tag = ""
        Me.txtDay32.Text = "Day32"
        Me.txtDay32.Top = 1.771!
        Me.txtDay32.Width = 0.125!
        '
        'txtDay33
        '
        Me.txtDay33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay33.DataField = "Day33"
        Me.txtDay33.Height = 0.4576389!
        Me.txtDay33.Left = 5.28125!
        Me.txtDay33.Name = "txtDay33"
        Me.txtDay33.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay33.Tag = ""
        Me.txtDay33.Text = "Day33"
        Me.txtDay33.Top = 1.771!
        Me.txtDay33.Width = 0.125!
        '
        'txtDay2
        '
        Me.txtDay2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay2.DataField = "Day2"
        Me.txtDay2.Height = 0.4576389!
        Me.txtDay2.Left = 2.40625!
        Me.txtDay2.Name = "txtDay2"
        Me.txtDay2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay2.Tag = ""
        Me.txtDay2.Text = "Day2"
        Me.txtDay2.Top = 1.771!
        Me.txtDay2.Width = 0.125!
        '
        'txtDay41
        '
        Me.txtDay41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay41.DataField = "Day41"
        Me.txtDay41.Height = 0.4576389!
        Me.txtDay41.Left = 6.041667!
        Me.txtDay41.Name = "txtDay41"
        Me.txtDay41.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay41.Tag = ""
        Me.txtDay41.Text = "Day41"
        Me.txtDay41.Top = 1.771!
        Me.txtDay41.Width = 0.125!
        '
        'Label168
        '
        Me.Label168.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.6034721!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 5.65625!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label168.Tag = ""
        Me.Label168.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "T"
        Me.Label168.Top = 2.229333!
        Me.Label168.Width = 0.125!
        '
        'Label169
        '
        Me.Label169.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Height = 0.6034721!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 5.78125!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label169.Tag = ""
        Me.Label169.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "W"
        Me.Label169.Top = 2.229333!
        Me.Label169.Width = 0.125!
        '
        'Label170
        '
        Me.Label170.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label170.Height = 0.6034721!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 5.90625!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label170.Tag = ""
        Me.Label170.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "R"
        Me.Label170.Top = 2.229333!
        Me.Label170.Width = 0.125!
        '
        'Label171
        '
        Me.Label171.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label171.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label171.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label171.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label171.Height = 0.6034721!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 6.041667!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label171.Tag = ""
        Me.Label171.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "F"
        Me.Label171.Top = 2.229333!
        Me.Label171.Width = 0.125!
        '
        'Line172
        '
        Me.Line172.Height = 1.0625!
        Me.Line172.Left = 6.15625!
        Me.Line172.LineWeight = 2.0!
        Me.Line172.Name = "Line172"
        Me.Line172.Tag = ""
        Me.Line172.Top = 1.771!
        Me.Line172.Width = 0.0!
        Me.Line172.X1 = 6.15625!
        Me.Line172.X2 = 6.15625!
        Me.Line172.Y1 = 1.771!
        Me.Line172.Y2 = 2.8335!
        '
        'txtDay38
        '
        Me.txtDay38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay38.DataField = "Day38"
        Me.txtDay38.Height = 0.4576389!
        Me.txtDay38.Left = 5.65625!
        Me.txtDay38.Name = "txtDay38"
        Me.txtDay38.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay38.Tag = ""
        Me.txtDay38.Text = "Day38"
        Me.txtDay38.Top = 1.771!
        Me.txtDay38.Width = 0.125!
        '
        'txtDay39
        '
        Me.txtDay39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay39.DataField = "Day39"
        Me.txtDay39.Height = 0.4576389!
        Me.txtDay39.Left = 5.78125!
        Me.txtDay39.Name = "txtDay39"
        Me.txtDay39.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay39.Tag = ""
        Me.txtDay39.Text = "Day39"
        Me.txtDay39.Top = 1.771!
        Me.txtDay39.Width = 0.125!
        '
        'txtDay40
        '
        Me.txtDay40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDay40.DataField = "Day40"
        Me.txtDay40.Height = 0.4576389!
        Me.txtDay40.Left = 5.90625!
        Me.txtDay40.Name = "txtDay40"
        Me.txtDay40.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtDay40.Tag = ""
        Me.txtDay40.Text = "Day40"
        Me.txtDay40.Top = 1.771!
        Me.txtDay40.Width = 0.125!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.CanGrow = False
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.TextBox1, Me.TextBox2, Me.Shape1, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.ProgramIDFooter.Height = 0.8958!
        Me.ProgramIDFooter.KeepTogether = True
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        Me.ProgramIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label1
        '
        Me.Label1.Height = 0.1563!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0833!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label1.Tag = ""
        Me.Label1.Text = "DAILY RATE: "
        Me.Label1.Top = 0.0625!
        Me.Label1.Width = 1.375!
        '
        'Label2
        '
        Me.Label2.Height = 0.1563!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0833!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CLAIM AMOUNT: "
        Me.Label2.Top = 0.2708!
        Me.Label2.Width = 1.375!
        '
        'Label3
        '
        Me.Label3.Height = 0.1563!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0833!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label3.Tag = ""
        Me.Label3.Text = "TOTAL DAYS: "
        Me.Label3.Top = 0.4792!
        Me.Label3.Width = 1.375!
        '
        'Label4
        '
        Me.Label4.Height = 0.1563!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0833!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label4.Tag = ""
        Me.Label4.Text = "TOTAL CLAIM AMOUNT: "
        Me.Label4.Top = 0.6875!
        Me.Label4.Width = 1.4167!
        '
        'Label5
        '
        Me.Label5.Height = 0.1563!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.3333!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total days "
        Me.Label5.Top = 0.0625!
        Me.Label5.Width = 1.7292!
        '
        'Label6
        '
        Me.Label6.Height = 0.1563!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 9.563001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total days of reported attendance"
        Me.Label6.Top = 0.062!
        Me.Label6.Visible = False
        Me.Label6.Width = 0.2607003!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "DaysOfAttendance"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 6.667!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox1.SummaryGroup = "ProgramIDHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "DaysOfAttendance"
        Me.TextBox1.Top = 0.06!
        Me.TextBox1.Width = 0.5!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "DaysOfEnrollment"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 6.1667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox2.SummaryGroup = "ProgramIDHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "DaysOfEnrollment"
        Me.TextBox2.Top = 0.0625!
        Me.TextBox2.Width = 0.5!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.396!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.479!
        Me.Shape1.Width = 10.4479!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "DaysOfAbsence"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 7.167!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox3.SummaryGroup = "ProgramIDHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "DaysOfAbsence"
        Me.TextBox3.Top = 0.06299999!
        Me.TextBox3.Width = 0.5!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "PreviousBestInterestDays"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 7.667!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox4.SummaryGroup = "ProgramIDHeader"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "PreviousBestInterestDays"
        Me.TextBox4.Top = 0.06200001!
        Me.TextBox4.Width = 0.5410004!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "DaysOfBestInterest"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 8.208!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox5.SummaryGroup = "ProgramIDHeader"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "DaysOfBestInterest"
        Me.TextBox5.Top = 0.063!
        Me.TextBox5.Width = 0.5!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "TotalDaysOfBestInterest"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 8.708!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox6.SummaryGroup = "ProgramIDHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "TotalDaysOfBestInterest"
        Me.TextBox6.Top = 0.063!
        Me.TextBox6.Width = 0.5419998!
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0.0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'ClassroomTeacherNameHeader
        '
        Me.ClassroomTeacherNameHeader.DataField = "ClassroomTeacherName"
        Me.ClassroomTeacherNameHeader.Height = 0.0!
        Me.ClassroomTeacherNameHeader.Name = "ClassroomTeacherNameHeader"
        '
        'ClassroomTeacherNameFooter
        '
        Me.ClassroomTeacherNameFooter.Height = 0.0!
        Me.ClassroomTeacherNameFooter.Name = "ClassroomTeacherNameFooter"
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.EnrollmentAttendanceRegisterTotalsReport})
        Me.ReportFooter1.Height = 1.15625!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'EnrollmentAttendanceRegisterTotalsReport
        '
        Me.EnrollmentAttendanceRegisterTotalsReport.CloseBorder = False
        Me.EnrollmentAttendanceRegisterTotalsReport.Height = 0.4892499!
        Me.EnrollmentAttendanceRegisterTotalsReport.Left = 0.0!
        Me.EnrollmentAttendanceRegisterTotalsReport.Name = "EnrollmentAttendanceRegisterTotalsReport"
        Me.EnrollmentAttendanceRegisterTotalsReport.Report = Nothing
        Me.EnrollmentAttendanceRegisterTotalsReport.ReportName = "EnrollmentAttendanceRegisterTotalsReport"
        Me.EnrollmentAttendanceRegisterTotalsReport.Top = 0.177!
        Me.EnrollmentAttendanceRegisterTotalsReport.Width = 10.448!
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherDateStart, Me.Label74, Me.txtProgramID, Me.Label76, Me.txtProviderID, Me.Label89, Me.txtServStartDate, Me.Label91, Me.Label93, Me.Text16, Me.Label104, Me.TextBox8, Me.Label75, Me.TextBox9, Me.Label77, Me.TextBox10})
        Me.CriteriaHeader.Height = 0.7308334!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        '
        'txtVoucherDateStart
        '
        Me.txtVoucherDateStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.DataField = "Cri_StartDate"
        Me.txtVoucherDateStart.Height = 0.1666667!
        Me.txtVoucherDateStart.Left = 1.06275!
        Me.txtVoucherDateStart.Name = "txtVoucherDateStart"
        Me.txtVoucherDateStart.OutputFormat = resources.GetString("txtVoucherDateStart.OutputFormat")
        Me.txtVoucherDateStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherDateStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
        Me.txtVoucherDateStart.Text = "Cri_StartDate"
        Me.txtVoucherDateStart.Top = 0.262!
        Me.txtVoucherDateStart.Width = 2.44825!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.136!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Start Date:"
        Me.Label74.Top = 0.262!
        Me.Label74.Width = 0.865!
        '
        'txtProgramID
        '
        Me.txtProgramID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.DataField = "Cri_Program"
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 4.89625!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtProgramID.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.txtProgramID.Text = "Cri_ProgramID"
        Me.txtProgramID.Top = 0.262!
        Me.txtProgramID.Width = 2.458333!
        '
        'Label76
        '
        Me.Label76.Height = 0.1666667!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.99!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label76.Tag = ""
        Me.Label76.Text = "Program:"
        Me.Label76.Top = 0.262!
        Me.Label76.Width = 0.8645833!
        '
        'txtProviderID
        '
        Me.txtProviderID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.DataField = "Cri_Provider"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 4.89625!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderID.Tag = "SourceCriteria=ProviderID;DataType=19"
        Me.txtProviderID.Text = "Cri_ProviderID"
        Me.txtProviderID.Top = 0.47!
        Me.txtProviderID.Width = 2.458333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 3.99!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Provider:"
        Me.Label89.Top = 0.47!
        Me.Label89.Width = 0.8645833!
        '
        'txtServStartDate
        '
        Me.txtServStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.DataField = "Cri_StopDate"
        Me.txtServStartDate.Height = 0.1666667!
        Me.txtServStartDate.Left = 1.06275!
        Me.txtServStartDate.Name = "txtServStartDate"
        Me.txtServStartDate.OutputFormat = resources.GetString("txtServStartDate.OutputFormat")
        Me.txtServStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtServStartDate.Tag = "SourceCriteria=ServDateStart;DataType=8"
        Me.txtServStartDate.Text = "Cri_StopDate"
        Me.txtServStartDate.Top = 0.4703334!
        Me.txtServStartDate.Width = 2.44825!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.136!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Stop Date:"
        Me.Label91.Top = 0.47!
        Me.Label91.Width = 0.865!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.136!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = "Division:"
        Me.Label93.Top = 0.001!
        Me.Label93.Width = 0.8645833!
        '
        'Text16
        '
        Me.Text16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.DataField = "Cri_ProgramGroup"
        Me.Text16.Height = 0.1666667!
        Me.Text16.Left = 4.906667!
        Me.Text16.Name = "Text16"
        Me.Text16.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Text16.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.Text16.Text = "Cri_ProgramGroup"
        Me.Text16.Top = 0.0009999871!
        Me.Text16.Width = 2.458333!
        '
        'Label104
        '
        Me.Label104.Height = 0.1666667!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 3.99!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "Program Group:"
        Me.Label104.Top = 0.0009999871!
        Me.Label104.Width = 0.8645833!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "Cri_Classroom"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 8.484251!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.TextBox8.Text = "Cri_Classroom"
        Me.TextBox8.Top = 0.001000002!
        Me.TextBox8.Width = 1.73475!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 7.578001!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label75.Tag = ""
        Me.Label75.Text = "Classroom:"
        Me.Label75.Top = 0.001000002!
        Me.Label75.Width = 0.8645833!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "Cri_DataSource"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 8.484251!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.TextBox9.Text = "Cri_DataSource"
        Me.TextBox9.Top = 0.262!
        Me.TextBox9.Width = 1.73475!
        '
        'Label77
        '
        Me.Label77.Height = 0.1666667!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 7.578001!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Data Source:"
        Me.Label77.Top = 0.262!
        Me.Label77.Width = 0.8645833!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "Cri_DivisionName"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 1.063!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
        Me.TextBox10.Text = "Cri_DivisionName"
        Me.TextBox10.Top = 0.0009999871!
        Me.TextBox10.Width = 2.44825!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'EnrollmentAttendanceRegisterReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptEnrollmentAttendanceRegister]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.46342!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.ProviderNameHeader)

    End Sub

End Class
