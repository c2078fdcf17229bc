Partial Public Class AttendanceSheetReport_ValneLix
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required designer method.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_ValneLix))
        CType((Me.ChildLastNameHeader),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ChildLastNameHeader"
        Me.ChildLastNameFooter.Height = 0!
        CType((Me.ChildLastNameFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ChildLastNameFooter"
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0!
        CType((Me.ChildFirstNameHeader),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ChildFirstNameHeader"
        Me.ChildFirstNameFooter.Height = 0!
        CType((Me.ChildFirstNameFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ChildFirstNameFooter"
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0!
        CType((Me.ScheduleIDHeader),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ScheduleIDHeader"
        Me.ScheduleIDFooter.Height = 0!
        CType((Me.ScheduleIDFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ScheduleIDFooter"
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0!
        CType((Me.ProgramNameHeader),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramNameHeader"
        Me.ProgramDisplayFooter.Height = 0!
        CType((Me.ProgramDisplayFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramDisplayFooter"
        Me.ScheduleYearHeader.DataField = "ScheduleYear"
        Me.ScheduleYearHeader.Height = 0!
        CType((Me.ScheduleYearHeader),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ScheduleYearHeader"
        Me.ScheduleYearFooter.Height = 0!
        CType((Me.ScheduleYearFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ScheduleYearFooter"
        CType((Me.ScheduleYearFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Visible = False
        Me.TimeHeaderID.DataField = "TimeSheetID"
        Me.TimeHeaderID.Height = 0!
        CType((Me.TimeHeaderID),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "TimeHeaderID"
        CType((Me.TimeSheeIDFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label52, Me.Label51, Me.Shape3, Me.Label35, Me.Label6, Me.Label20, Me.Line15, Me.Line16, Me.Label21, Me.Line17, Me.Label22, Me.CheckBox1, Me.CheckBox2, Me.Label23, Me.Line18, Me.Label24, Me.CheckBox3, Me.CheckBox4, Me.Label25, Me.Line19, Me.Label26, Me.CheckBox5, Me.Label27, Me.Label28, Me.Line20, Me.Line21, Me.Label29, Me.Text574, Me.Text573, Me.Text575, Me.Shape2})
        Me.TimeSheeIDFooter.Height = 6.748834!
        CType((Me.TimeSheeIDFooter),GrapeCity.ActiveReports.SectionReportModel.Section).Name = "TimeSheeIDFooter"
        Me.TimeSheeIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyName"
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2490003!
        Me.Label52.HyperLink = Nothing
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.369!
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label52"
        Me.Label52.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: center; text-decoration: none; ddo-char-set: 1"
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label52.Text = "Example Agency Co"
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.52!
        CType((Me.Label52),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.928!
        CType((Me.Label51),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.239!
        Me.Label51.HyperLink = Nothing
        CType((Me.Label51),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2400003!
        CType((Me.Label51),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; text-decoration: none; ddo-char-set: 1"
        CType((Me.Label51),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label51.Text = "RETURN TO:"
        CType((Me.Label51),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.468!
        CType((Me.Label51),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.006!
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 4.853!
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.615!
        CType((Me.Shape3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.885001!
        CType((Me.Label35),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.239!
        Me.Label35.HyperLink = Nothing
        CType((Me.Label35),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        CType((Me.Label35),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: center; text-decoration: underline; ddo-char-set: 1"
        CType((Me.Label35),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label35.Text = "Monthly Family Fee Receipt"
        CType((Me.Label35),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.265!
        CType((Me.Label35),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.864!
        CType((Me.Label6),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2600001!
        Me.Label6.HyperLink = Nothing
        CType((Me.Label6),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05700001!
        CType((Me.Label6),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label6),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label6.Text = "Provider Name:"
        CType((Me.Label6),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.928!
        CType((Me.Label6),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.013!
        CType((Me.Label20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2710001!
        Me.Label20.HyperLink = Nothing
        CType((Me.Label20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06399992!
        CType((Me.Label20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label20.Text = "Billing Child:"
        CType((Me.Label20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.437!
        CType((Me.Label20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.928!
        CType((Me.Line15),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType((Me.Line15),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.07!
        Me.Line15.LineWeight = 0!
        CType((Me.Line15),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line15"
        CType((Me.Line15),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line15),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.095!
        CType((Me.Line15),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.23!
        Me.Line15.X1 = 1.07!
        Me.Line15.X2 = 7.3!
        Me.Line15.Y1 = 1.095!
        Me.Line15.Y2 = 1.095!
        CType((Me.Line16),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType((Me.Line16),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9849999!
        Me.Line16.LineWeight = 0!
        CType((Me.Line16),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line16"
        CType((Me.Line16),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line16),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.604!
        CType((Me.Line16),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.315001!
        Me.Line16.X1 = 0.9849999!
        Me.Line16.X2 = 7.3!
        Me.Line16.Y1 = 1.604!
        Me.Line16.Y2 = 1.604!
        CType((Me.Label21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2600001!
        Me.Label21.HyperLink = Nothing
        CType((Me.Label21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05699995!
        CType((Me.Label21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label21.Text = "Parent Name:"
        CType((Me.Label21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.946!
        CType((Me.Label21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.013!
        CType((Me.Line17),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType((Me.Line17),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.07!
        Me.Line17.LineWeight = 0!
        CType((Me.Line17),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line17"
        CType((Me.Line17),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line17),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.113!
        CType((Me.Line17),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.23!
        Me.Line17.X1 = 1.07!
        Me.Line17.X2 = 7.3!
        Me.Line17.Y1 = 2.113!
        Me.Line17.Y2 = 2.113!
        CType((Me.Label22),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2600001!
        Me.Label22.HyperLink = Nothing
        CType((Me.Label22),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06399998!
        CType((Me.Label22),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label22),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label22.Text = "Family Fee:"
        CType((Me.Label22),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.522!
        CType((Me.Label22),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.013!
        CType((Me.CheckBox1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2940001!
        CType((Me.CheckBox1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.112!
        CType((Me.CheckBox1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox1"
        Me.CheckBox1.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.CheckBox1.Text = "   Full Time: $ _____________"
        CType((Me.CheckBox1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.471!
        CType((Me.CheckBox1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.174!
        CType((Me.CheckBox2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2940001!
        CType((Me.CheckBox2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.335!
        CType((Me.CheckBox2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox2"
        Me.CheckBox2.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.CheckBox2.Text = "  Part Time: $ _____________"
        CType((Me.CheckBox2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.505!
        CType((Me.CheckBox2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.193!
        CType((Me.Label23),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2426666!
        Me.Label23.HyperLink = Nothing
        CType((Me.Label23),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.51!
        CType((Me.Label23),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label23),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label23.Text = "Family Fee Paid:"
        CType((Me.Label23),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.522!
        CType((Me.Label23),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.008!
        CType((Me.Line18),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType((Me.Line18),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.798!
        Me.Line18.LineWeight = 0!
        CType((Me.Line18),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line18"
        CType((Me.Line18),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line18),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.673!
        CType((Me.Line18),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.791666!
        Me.Line18.X1 = 6.798!
        Me.Line18.X2 = 7.589666!
        Me.Line18.Y1 = 2.673!
        Me.Line18.Y2 = 2.673!
        CType((Me.Label24),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2426666!
        Me.Label24.HyperLink = Nothing
        CType((Me.Label24),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.556!
        CType((Me.Label24),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        CType((Me.Label24),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label24.Text = "$"
        CType((Me.Label24),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.522!
        CType((Me.Label24),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666665!
        CType((Me.CheckBox3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2940001!
        CType((Me.CheckBox3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07900003!
        CType((Me.CheckBox3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox3"
        Me.CheckBox3.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.CheckBox3.Text = "    Paid Cash"
        CType((Me.CheckBox3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.1!
        CType((Me.CheckBox3),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.999!
        CType((Me.CheckBox4),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2940001!
        CType((Me.CheckBox4),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.631!
        CType((Me.CheckBox4),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox4"
        Me.CheckBox4.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.CheckBox4.Text = "   Paid by Check"
        CType((Me.CheckBox4),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.1!
        CType((Me.CheckBox4),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.999!
        CType((Me.Label25),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2426667!
        Me.Label25.HyperLink = Nothing
        CType((Me.Label25),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.078!
        CType((Me.Label25),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label25),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label25.Text = "Family Fee  Balance Due:"
        CType((Me.Label25),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.151!
        CType((Me.Label25),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.523!
        CType((Me.Line19),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType((Me.Line19),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.798!
        Me.Line19.LineWeight = 0!
        CType((Me.Line19),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line19"
        CType((Me.Line19),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line19),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.292!
        CType((Me.Line19),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.791667!
        Me.Line19.X1 = 6.798!
        Me.Line19.X2 = 7.589667!
        Me.Line19.Y1 = 3.292!
        Me.Line19.Y2 = 3.292!
        CType((Me.Label26),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2426667!
        Me.Label26.HyperLink = Nothing
        CType((Me.Label26),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.601!
        CType((Me.Label26),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        CType((Me.Label26),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label26.Text = "$"
        CType((Me.Label26),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.151!
        CType((Me.Label26),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666665!
        CType((Me.CheckBox5),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2940001!
        CType((Me.CheckBox5),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.153!
        CType((Me.CheckBox5),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox5"
        Me.CheckBox5.Style = "font-family: Times New Roman; ddo-char-set: 1"
        Me.CheckBox5.Text = "  Other _____________"
        CType((Me.CheckBox5),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.1!
        CType((Me.CheckBox5),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.999!
        CType((Me.Label27),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2599999!
        Me.Label27.HyperLink = Nothing
        CType((Me.Label27),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.141!
        CType((Me.Label27),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label27),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label27.Text = "Provider Signature"
        CType((Me.Label27),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.302!
        CType((Me.Label27),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.385!
        CType((Me.Label28),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        CType((Me.Label28),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.476!
        CType((Me.Label28),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label28),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label28.Text = "Date"
        CType((Me.Label28),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.302!
        CType((Me.Label28),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5416667!
        CType((Me.Line20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.000333786!
        CType((Me.Line20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1363332!
        Me.Line20.LineWeight = 0!
        CType((Me.Line20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line20"
        CType((Me.Line20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.302!
        CType((Me.Line20),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.629667!
        Me.Line20.X1 = 0.1363332!
        Me.Line20.X2 = 4.766!
        Me.Line20.Y1 = 4.302334!
        Me.Line20.Y2 = 4.302!
        CType((Me.Line21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType((Me.Line21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.476!
        Me.Line21.LineWeight = 0!
        CType((Me.Line21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line21"
        CType((Me.Line21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Line21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.302!
        CType((Me.Line21),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.863!
        Me.Line21.X1 = 5.476!
        Me.Line21.X2 = 7.339!
        Me.Line21.Y1 = 4.302!
        Me.Line21.Y2 = 4.302!
        CType((Me.Label29),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2599999!
        Me.Label29.HyperLink = Nothing
        CType((Me.Label29),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07899997!
        CType((Me.Label29),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        CType((Me.Label29),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label29.Text = "I verify that the payment was received from above stated parent."
        CType((Me.Label29),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.692!
        CType((Me.Label29),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.218!
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyCityStateZip"
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.261!
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.369!
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text574"
        Me.Text574.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 1"
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.009!
        CType((Me.Text574),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.928!
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyAddress"
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2400001!
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.369!
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text573"
        Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 1"
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text573.Text = "AgencyAddress"
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.769!
        CType((Me.Text573),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.928!
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyPhoneFormatted"
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2289994!
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.369!
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text575"
        Me.Text575.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 1"
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.322001!
        CType((Me.Text575),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.928!
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.083!
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.369!
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.52!
        CType((Me.Shape2),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.969!
        CType((Me.PageBreak1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        CType((Me.PageBreak1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType((Me.PageBreak1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(8!, 0.1979167!)
        CType((Me.PageBreak1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.78125!
        CType((Me.PageBreak1),GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 8!
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.1!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.1!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.TimeHeaderID)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.TimeSheeIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
CType(Me.Box_30,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_31,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_5,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox21,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox29,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_27,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_14,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_26,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_28,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_29,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox54,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDate_31,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_10,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_9,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_13,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_11,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_7,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_21,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_20,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_19,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_18,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_17,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_16,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_15,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_6,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_12,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_8,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_4,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_3,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_22,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_23,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_24,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Box_25,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay3,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay4,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay5,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay6,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay7,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay8,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay9,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay10,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay11,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay12,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay13,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay14,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay15,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay16,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay17,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay18,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay20,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay19,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay21,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay22,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay23,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay25,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay24,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay26,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay27,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay28,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_4,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_5,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_6,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_7,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_8,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_9,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_10,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_11,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_12,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_13,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_14,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_15,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_16,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_17,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_18,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_19,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_20,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_21,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_22,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_23,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_24,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_25,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_26,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_27,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_28,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_29,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_30,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_31,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtHasService_3,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox48,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox38,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox47,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox46,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox45,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox44,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox43,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox36,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox35,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox34,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox33,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox32,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox31,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox30,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox49,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDate_29,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox39,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox55,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox53,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox52,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox51,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox41,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDate_30,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox37,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox42,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox40,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox56,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay29,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay30,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.txtDay31,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text86,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label582,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label583,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label600,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label693,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text612,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label601,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text448,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label590,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text471,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label591,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label592,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text588,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label584,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label585,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text446,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text447,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label595,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label596,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label597,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label598,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label599,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text600,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text601,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text602,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text992,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label993,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text604,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text605,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label606,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label607,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label608,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label609,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text611,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text994,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label995,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label633,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label539,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label676,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label541,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label677,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label634,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label635,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label636,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label637,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label638,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label639,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label640,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label641,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label650,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label651,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label652,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label653,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label654,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label658,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label659,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label660,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label669,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label680,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label683,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label684,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label685,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.ProviderName,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text760,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text761,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.CheckBox1,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.CheckBox3,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.CheckBox4,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.CheckBox5,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text574,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text573,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Text575,System.ComponentModel.ISupportInitialize).EndInit
CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub

End Class
