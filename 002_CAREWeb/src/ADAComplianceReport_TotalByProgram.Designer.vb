<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ADAComplianceReport_TotalByProgram
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTotalProgramADA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalProgramEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalProgramPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtTotalProgramADA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProgramEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProgramPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalProgramADA, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.txtTotalProgramEnrolledDays, Me.txtTotalProgramPresent, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27})
        Me.Detail1.Height = 0.4!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtTotalProgramADA
        '
        Me.txtTotalProgramADA.Height = 0.1667!
        Me.txtTotalProgramADA.Left = 9.98!
        Me.txtTotalProgramADA.Name = "txtTotalProgramADA"
        Me.txtTotalProgramADA.OutputFormat = "0.00%"
        Me.txtTotalProgramADA.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-alig" &
    "n: center"
        Me.txtTotalProgramADA.Tag = ""
        Me.txtTotalProgramADA.Text = "TotalProgramADA"
        Me.txtTotalProgramADA.Top = 0.0!
        Me.txtTotalProgramADA.Width = 0.6450014!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.1667!
        Me.TextBox11.Left = 0.0!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox11.Text = "Grand Total for Program Code:"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 2.314!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.1667!
        Me.TextBox12.Left = 0.0!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox12.Text = "Total Children for Program Code:"
        Me.TextBox12.Top = 0.2083!
        Me.TextBox12.Width = 2.314!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ProgramCode"
        Me.TextBox13.Height = 0.1667!
        Me.TextBox13.Left = 2.5!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox13.Text = "ProgramCode"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.5417!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "TotalChildren"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 2.5!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; font-size: 8pt; font-weight: bold"
        Me.TextBox14.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox14.Text = "ChildCountProgram"
        Me.TextBox14.Top = 0.2083!
        Me.TextBox14.Width = 0.5417!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "FullTimePlus"
        Me.TextBox15.Height = 0.1667!
        Me.TextBox15.Left = 3.188!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = "#,##0"
        Me.TextBox15.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox15.Text = "TotalProgramFullTimePlus"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.2813!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "NonReimbursedDays"
        Me.TextBox16.Height = 0.1667!
        Me.TextBox16.Left = 8.479!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = "#,##0"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "TotalProgramNonReimbursedDays"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.416!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "TotalDays"
        Me.TextBox17.Height = 0.1667!
        Me.TextBox17.Left = 9.520597!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = "#,##0"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "TotalProgramDays"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.375!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "FullTime"
        Me.TextBox18.Height = 0.1667!
        Me.TextBox18.Left = 3.6047!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = "#,##0"
        Me.TextBox18.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox18.Text = "TotalProgramFullTime"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.2813001!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "ThreeQuarterTime"
        Me.TextBox19.Height = 0.1667!
        Me.TextBox19.Left = 3.9797!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = "#,##0"
        Me.TextBox19.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox19.Text = "TotalProgramThreeQuarterTime"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.2813001!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "HalfTime"
        Me.TextBox20.Height = 0.1667!
        Me.TextBox20.Left = 4.3547!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = "#,##0"
        Me.TextBox20.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox20.Text = "TotalProgramHalfTime"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.2813001!
        '
        'txtTotalProgramEnrolledDays
        '
        Me.txtTotalProgramEnrolledDays.DataField = "EnrolledDays"
        Me.txtTotalProgramEnrolledDays.Height = 0.1667!
        Me.txtTotalProgramEnrolledDays.Left = 4.688!
        Me.txtTotalProgramEnrolledDays.Name = "txtTotalProgramEnrolledDays"
        Me.txtTotalProgramEnrolledDays.OutputFormat = "#,##0"
        Me.txtTotalProgramEnrolledDays.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.txtTotalProgramEnrolledDays.Text = "TotalProgramEnrolledDays"
        Me.txtTotalProgramEnrolledDays.Top = 0.0!
        Me.txtTotalProgramEnrolledDays.Width = 0.5!
        '
        'txtTotalProgramPresent
        '
        Me.txtTotalProgramPresent.DataField = "Present"
        Me.txtTotalProgramPresent.Height = 0.1667!
        Me.txtTotalProgramPresent.Left = 5.2713!
        Me.txtTotalProgramPresent.Name = "txtTotalProgramPresent"
        Me.txtTotalProgramPresent.OutputFormat = "#,##0"
        Me.txtTotalProgramPresent.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.txtTotalProgramPresent.Text = "TotalProgramPresent"
        Me.txtTotalProgramPresent.Top = 0.0!
        Me.txtTotalProgramPresent.Width = 0.5!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "ExcusedAbsences"
        Me.TextBox23.Height = 0.1667!
        Me.TextBox23.Left = 5.854701!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = "#,##0"
        Me.TextBox23.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox23.Text = "TotalProgramExcusedAbsences"
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.5!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "AttendanceDays"
        Me.TextBox24.Height = 0.1667!
        Me.TextBox24.Left = 6.4588!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = "#,##0"
        Me.TextBox24.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox24.Text = "TotalProgramAttendedDays"
        Me.TextBox24.Top = 0.0!
        Me.TextBox24.Width = 0.5!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "UnexcusedAbsences"
        Me.TextBox25.Height = 0.1667!
        Me.TextBox25.Left = 7.063!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = "#,##0"
        Me.TextBox25.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox25.Text = "TotalProgramUnexcusedAbsences"
        Me.TextBox25.Top = 0.0!
        Me.TextBox25.Width = 0.625!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "UnadjustedCDEs"
        Me.TextBox26.Height = 0.1667!
        Me.TextBox26.Left = 7.771298!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = "#,##0"
        Me.TextBox26.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox26.Text = "TotalProgramUnAdjusted"
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.625!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "NonEnrollmentDays"
        Me.TextBox27.Height = 0.1667!
        Me.TextBox27.Left = 9.020597!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = "#,##0"
        Me.TextBox27.Style = "background-color: White; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox27.Text = "TotalProgramNonEnrollmentDays"
        Me.TextBox27.Top = 0.0!
        Me.TextBox27.Width = 0.375!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "ProgramCode"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.1833333!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ADAComplianceReport_TotalByProgram
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimesheetStatus_TotalByStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.625!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " &
            "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtTotalProgramADA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProgramEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProgramPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtTotalProgramADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalProgramEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalProgramPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
