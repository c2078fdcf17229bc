Partial Public Class HourlyChildCountReport_SelvaVex_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.ReportInfo1.Top = 0.008!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.135!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.008!
        Me.ReportInfo2.Width = 3.125!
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.Label231, Me.Text463, Me.txtClassroomID})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.875!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.40625!
        Me.txtProvider.Left = 0.0!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.46875!
        Me.txtProvider.Width = 10.21875!
        '
        'Label231
        '
        Me.Label231.Height = 0.2291667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 3.140277!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "HOURLY COUNT OF CHILDREN AND TEACHERS"
        Me.Label231.Top = 0.2604167!
        Me.Label231.Width = 3.9375!
        '
        'Text463
        '
        Me.Text463.DataField = "DayDate"
        Me.Text463.Height = 0.2083333!
        Me.Text463.Left = 0.0!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
            "align: center"
        Me.Text463.Tag = ""
        Me.Text463.Text = "DayDate"
        Me.Text463.Top = 0.0!
        Me.Text463.Width = 10.21875!
        '
        'txtClassroomID
        '
        Me.txtClassroomID.DataField = "ClassRoomID"
        Me.txtClassroomID.Height = 0.1666667!
        Me.txtClassroomID.Left = 0.2916667!
        Me.txtClassroomID.Name = "txtClassroomID"
        Me.txtClassroomID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtClassroomID.Tag = "Position=1"
        Me.txtClassroomID.Text = "ClassRoomID"
        Me.txtClassroomID.Top = 0.03125001!
        Me.txtClassroomID.Visible = False
        Me.txtClassroomID.Width = 0.9166667!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtMaximumEnrollment21, Me.txtMaximumEnrollment20, Me.txtMaximumEnrollment19, Me.txtMaximumEnrollment18, Me.txtMaximumEnrollment17, Me.txtMaximumEnrollment16, Me.txtMaximumEnrollment15, Me.txtMaximumEnrollment14, Me.txtMaximumEnrollment13, Me.txtMaximumEnrollment12, Me.txtMaximumEnrollment11, Me.txtMaximumEnrollment10, Me.txtMaximumEnrollment9, Me.txtMaximumEnrollment8, Me.txtMaximumEnrollment7, Me.txtMaximumEnrollment6, Me.txtMaximumEnrollment5, Me.txtMaximumEnrollment4, Me.txtMaximumEnrollment3, Me.txtMaximumEnrollment2, Me.txtMaximumEnrollment1, Me.txtMaximumEnrollment0, Me.txtDifference0, Me.txtDifference1, Me.txtDifference2, Me.txtDifference3, Me.txtDifference4, Me.txtDifference5, Me.txtDifference6, Me.txtDifference7, Me.txtDifference8, Me.txtDifference9, Me.txtDifference10, Me.txtDifference11, Me.txtDifference12, Me.txtDifference13, Me.txtDifference14, Me.txtDifference15, Me.txtDifference16, Me.txtDifference17, Me.txtDifference18, Me.txtDifference19, Me.txtDifference20, Me.txtDifference21, Me.Label426, Me.Label433})
        Me.ProviderIDFooter.Height = 0.34375!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtMaximumEnrollment21
        '
        Me.txtMaximumEnrollment21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment21.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment21.Height = 0.1666667!
        Me.txtMaximumEnrollment21.Left = 9.886!
        Me.txtMaximumEnrollment21.Name = "txtMaximumEnrollment21"
        Me.txtMaximumEnrollment21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment21.Tag = ""
        Me.txtMaximumEnrollment21.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment21.Top = 1.862645E-09!
        Me.txtMaximumEnrollment21.Width = 0.375!
        '
        'txtMaximumEnrollment20
        '
        Me.txtMaximumEnrollment20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment20.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment20.Height = 0.1666667!
        Me.txtMaximumEnrollment20.Left = 9.511!
        Me.txtMaximumEnrollment20.Name = "txtMaximumEnrollment20"
        Me.txtMaximumEnrollment20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment20.Tag = ""
        Me.txtMaximumEnrollment20.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment20.Top = 1.862645E-09!
        Me.txtMaximumEnrollment20.Width = 0.375!
        '
        'txtMaximumEnrollment19
        '
        Me.txtMaximumEnrollment19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment19.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment19.Height = 0.1666667!
        Me.txtMaximumEnrollment19.Left = 9.136!
        Me.txtMaximumEnrollment19.Name = "txtMaximumEnrollment19"
        Me.txtMaximumEnrollment19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment19.Tag = ""
        Me.txtMaximumEnrollment19.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment19.Top = 1.862645E-09!
        Me.txtMaximumEnrollment19.Width = 0.375!
        '
        'txtMaximumEnrollment18
        '
        Me.txtMaximumEnrollment18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment18.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment18.Height = 0.1666667!
        Me.txtMaximumEnrollment18.Left = 8.761!
        Me.txtMaximumEnrollment18.Name = "txtMaximumEnrollment18"
        Me.txtMaximumEnrollment18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment18.Tag = ""
        Me.txtMaximumEnrollment18.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment18.Top = 1.862645E-09!
        Me.txtMaximumEnrollment18.Width = 0.375!
        '
        'txtMaximumEnrollment17
        '
        Me.txtMaximumEnrollment17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment17.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment17.Height = 0.1666667!
        Me.txtMaximumEnrollment17.Left = 8.386!
        Me.txtMaximumEnrollment17.Name = "txtMaximumEnrollment17"
        Me.txtMaximumEnrollment17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment17.Tag = ""
        Me.txtMaximumEnrollment17.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment17.Top = 1.862645E-09!
        Me.txtMaximumEnrollment17.Width = 0.375!
        '
        'txtMaximumEnrollment16
        '
        Me.txtMaximumEnrollment16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment16.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment16.Height = 0.1666667!
        Me.txtMaximumEnrollment16.Left = 8.011!
        Me.txtMaximumEnrollment16.Name = "txtMaximumEnrollment16"
        Me.txtMaximumEnrollment16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment16.Tag = ""
        Me.txtMaximumEnrollment16.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment16.Top = 1.862645E-09!
        Me.txtMaximumEnrollment16.Width = 0.375!
        '
        'txtMaximumEnrollment15
        '
        Me.txtMaximumEnrollment15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment15.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment15.Height = 0.1666667!
        Me.txtMaximumEnrollment15.Left = 7.636!
        Me.txtMaximumEnrollment15.Name = "txtMaximumEnrollment15"
        Me.txtMaximumEnrollment15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment15.Tag = ""
        Me.txtMaximumEnrollment15.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment15.Top = 1.862645E-09!
        Me.txtMaximumEnrollment15.Width = 0.375!
        '
        'txtMaximumEnrollment14
        '
        Me.txtMaximumEnrollment14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment14.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment14.Height = 0.1666667!
        Me.txtMaximumEnrollment14.Left = 7.261!
        Me.txtMaximumEnrollment14.Name = "txtMaximumEnrollment14"
        Me.txtMaximumEnrollment14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment14.Tag = ""
        Me.txtMaximumEnrollment14.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment14.Top = 1.862645E-09!
        Me.txtMaximumEnrollment14.Width = 0.375!
        '
        'txtMaximumEnrollment13
        '
        Me.txtMaximumEnrollment13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment13.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment13.Height = 0.1666667!
        Me.txtMaximumEnrollment13.Left = 6.886001!
        Me.txtMaximumEnrollment13.Name = "txtMaximumEnrollment13"
        Me.txtMaximumEnrollment13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment13.Tag = ""
        Me.txtMaximumEnrollment13.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment13.Top = 1.862645E-09!
        Me.txtMaximumEnrollment13.Width = 0.375!
        '
        'txtMaximumEnrollment12
        '
        Me.txtMaximumEnrollment12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment12.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment12.Height = 0.1666667!
        Me.txtMaximumEnrollment12.Left = 6.511001!
        Me.txtMaximumEnrollment12.Name = "txtMaximumEnrollment12"
        Me.txtMaximumEnrollment12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment12.Tag = ""
        Me.txtMaximumEnrollment12.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment12.Top = 1.862645E-09!
        Me.txtMaximumEnrollment12.Width = 0.375!
        '
        'txtMaximumEnrollment11
        '
        Me.txtMaximumEnrollment11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment11.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment11.Height = 0.1666667!
        Me.txtMaximumEnrollment11.Left = 6.135306!
        Me.txtMaximumEnrollment11.Name = "txtMaximumEnrollment11"
        Me.txtMaximumEnrollment11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment11.Tag = ""
        Me.txtMaximumEnrollment11.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment11.Top = 1.862645E-09!
        Me.txtMaximumEnrollment11.Width = 0.375!
        '
        'txtMaximumEnrollment10
        '
        Me.txtMaximumEnrollment10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment10.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment10.Height = 0.1666667!
        Me.txtMaximumEnrollment10.Left = 5.761001!
        Me.txtMaximumEnrollment10.Name = "txtMaximumEnrollment10"
        Me.txtMaximumEnrollment10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment10.Tag = ""
        Me.txtMaximumEnrollment10.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment10.Top = 1.862645E-09!
        Me.txtMaximumEnrollment10.Width = 0.375!
        '
        'txtMaximumEnrollment9
        '
        Me.txtMaximumEnrollment9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment9.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment9.Height = 0.1666667!
        Me.txtMaximumEnrollment9.Left = 5.386001!
        Me.txtMaximumEnrollment9.Name = "txtMaximumEnrollment9"
        Me.txtMaximumEnrollment9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment9.Tag = ""
        Me.txtMaximumEnrollment9.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment9.Top = 1.862645E-09!
        Me.txtMaximumEnrollment9.Width = 0.375!
        '
        'txtMaximumEnrollment8
        '
        Me.txtMaximumEnrollment8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment8.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment8.Height = 0.1666667!
        Me.txtMaximumEnrollment8.Left = 5.011001!
        Me.txtMaximumEnrollment8.Name = "txtMaximumEnrollment8"
        Me.txtMaximumEnrollment8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment8.Tag = ""
        Me.txtMaximumEnrollment8.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment8.Top = 1.862645E-09!
        Me.txtMaximumEnrollment8.Width = 0.375!
        '
        'txtMaximumEnrollment7
        '
        Me.txtMaximumEnrollment7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment7.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment7.Height = 0.1666667!
        Me.txtMaximumEnrollment7.Left = 4.636001!
        Me.txtMaximumEnrollment7.Name = "txtMaximumEnrollment7"
        Me.txtMaximumEnrollment7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment7.Tag = ""
        Me.txtMaximumEnrollment7.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment7.Top = 1.862645E-09!
        Me.txtMaximumEnrollment7.Width = 0.375!
        '
        'txtMaximumEnrollment6
        '
        Me.txtMaximumEnrollment6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment6.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment6.Height = 0.1666667!
        Me.txtMaximumEnrollment6.Left = 4.261001!
        Me.txtMaximumEnrollment6.Name = "txtMaximumEnrollment6"
        Me.txtMaximumEnrollment6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment6.Tag = ""
        Me.txtMaximumEnrollment6.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment6.Top = 1.862645E-09!
        Me.txtMaximumEnrollment6.Width = 0.375!
        '
        'txtMaximumEnrollment5
        '
        Me.txtMaximumEnrollment5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment5.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment5.Height = 0.1666667!
        Me.txtMaximumEnrollment5.Left = 3.886!
        Me.txtMaximumEnrollment5.Name = "txtMaximumEnrollment5"
        Me.txtMaximumEnrollment5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment5.Tag = ""
        Me.txtMaximumEnrollment5.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment5.Top = 1.862645E-09!
        Me.txtMaximumEnrollment5.Width = 0.375!
        '
        'txtMaximumEnrollment4
        '
        Me.txtMaximumEnrollment4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment4.Height = 0.1666667!
        Me.txtMaximumEnrollment4.Left = 3.511!
        Me.txtMaximumEnrollment4.Name = "txtMaximumEnrollment4"
        Me.txtMaximumEnrollment4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment4.Tag = ""
        Me.txtMaximumEnrollment4.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment4.Top = 1.862645E-09!
        Me.txtMaximumEnrollment4.Width = 0.375!
        '
        'txtMaximumEnrollment3
        '
        Me.txtMaximumEnrollment3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment3.Height = 0.1666667!
        Me.txtMaximumEnrollment3.Left = 3.136!
        Me.txtMaximumEnrollment3.Name = "txtMaximumEnrollment3"
        Me.txtMaximumEnrollment3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment3.Tag = ""
        Me.txtMaximumEnrollment3.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment3.Top = 1.862645E-09!
        Me.txtMaximumEnrollment3.Width = 0.375!
        '
        'txtMaximumEnrollment2
        '
        Me.txtMaximumEnrollment2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment2.Height = 0.1666667!
        Me.txtMaximumEnrollment2.Left = 2.761!
        Me.txtMaximumEnrollment2.Name = "txtMaximumEnrollment2"
        Me.txtMaximumEnrollment2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment2.Tag = ""
        Me.txtMaximumEnrollment2.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment2.Top = 1.862645E-09!
        Me.txtMaximumEnrollment2.Width = 0.375!
        '
        'txtMaximumEnrollment1
        '
        Me.txtMaximumEnrollment1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment1.Height = 0.1666667!
        Me.txtMaximumEnrollment1.Left = 2.374!
        Me.txtMaximumEnrollment1.Name = "txtMaximumEnrollment1"
        Me.txtMaximumEnrollment1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment1.Tag = ""
        Me.txtMaximumEnrollment1.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment1.Top = 1.862645E-09!
        Me.txtMaximumEnrollment1.Width = 0.3870003!
        '
        'txtMaximumEnrollment0
        '
        Me.txtMaximumEnrollment0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment0.Height = 0.1666667!
        Me.txtMaximumEnrollment0.Left = 2.001!
        Me.txtMaximumEnrollment0.Name = "txtMaximumEnrollment0"
        Me.txtMaximumEnrollment0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtMaximumEnrollment0.Tag = ""
        Me.txtMaximumEnrollment0.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment0.Top = 1.862645E-09!
        Me.txtMaximumEnrollment0.Width = 0.3729999!
        '
        'txtDifference0
        '
        Me.txtDifference0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Height = 0.1666667!
        Me.txtDifference0.Left = 2.0!
        Me.txtDifference0.Name = "txtDifference0"
        Me.txtDifference0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference0.Tag = ""
        Me.txtDifference0.Text = "=Abs([tot0]-[MaximumEnrollment])"
        Me.txtDifference0.Top = 0.167!
        Me.txtDifference0.Width = 0.3729999!
        '
        'txtDifference1
        '
        Me.txtDifference1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Height = 0.1666667!
        Me.txtDifference1.Left = 2.374!
        Me.txtDifference1.Name = "txtDifference1"
        Me.txtDifference1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference1.Tag = ""
        Me.txtDifference1.Text = "=Abs([tot1]-[MaximumEnrollment])"
        Me.txtDifference1.Top = 0.1666666!
        Me.txtDifference1.Width = 0.3870003!
        '
        'txtDifference2
        '
        Me.txtDifference2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Height = 0.1666667!
        Me.txtDifference2.Left = 2.761!
        Me.txtDifference2.Name = "txtDifference2"
        Me.txtDifference2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference2.Tag = ""
        Me.txtDifference2.Text = "=Abs([tot2]-[MaximumEnrollment])"
        Me.txtDifference2.Top = 0.1666666!
        Me.txtDifference2.Width = 0.375!
        '
        'txtDifference3
        '
        Me.txtDifference3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Height = 0.1666667!
        Me.txtDifference3.Left = 3.136!
        Me.txtDifference3.Name = "txtDifference3"
        Me.txtDifference3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference3.Tag = ""
        Me.txtDifference3.Text = "=Abs([tot3]-[MaximumEnrollment])"
        Me.txtDifference3.Top = 0.1666666!
        Me.txtDifference3.Width = 0.375!
        '
        'txtDifference4
        '
        Me.txtDifference4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Height = 0.1666667!
        Me.txtDifference4.Left = 3.511!
        Me.txtDifference4.Name = "txtDifference4"
        Me.txtDifference4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference4.Tag = ""
        Me.txtDifference4.Text = "=Abs([tot4]-[MaximumEnrollment])"
        Me.txtDifference4.Top = 0.1666666!
        Me.txtDifference4.Width = 0.375!
        '
        'txtDifference5
        '
        Me.txtDifference5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Height = 0.1666667!
        Me.txtDifference5.Left = 3.886!
        Me.txtDifference5.Name = "txtDifference5"
        Me.txtDifference5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference5.Tag = ""
        Me.txtDifference5.Text = "=Abs([tot5]-[MaximumEnrollment])"
        Me.txtDifference5.Top = 0.1666666!
        Me.txtDifference5.Width = 0.375!
        '
        'txtDifference6
        '
        Me.txtDifference6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Height = 0.1666667!
        Me.txtDifference6.Left = 4.261001!
        Me.txtDifference6.Name = "txtDifference6"
        Me.txtDifference6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference6.Tag = ""
        Me.txtDifference6.Text = "=Abs([tot6]-[MaximumEnrollment])"
        Me.txtDifference6.Top = 0.1666666!
        Me.txtDifference6.Width = 0.375!
        '
        'txtDifference7
        '
        Me.txtDifference7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Height = 0.1666667!
        Me.txtDifference7.Left = 4.636001!
        Me.txtDifference7.Name = "txtDifference7"
        Me.txtDifference7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference7.Tag = ""
        Me.txtDifference7.Text = "=Abs([tot7]-[MaximumEnrollment])"
        Me.txtDifference7.Top = 0.1666666!
        Me.txtDifference7.Width = 0.375!
        '
        'txtDifference8
        '
        Me.txtDifference8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Height = 0.1666667!
        Me.txtDifference8.Left = 5.011001!
        Me.txtDifference8.Name = "txtDifference8"
        Me.txtDifference8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference8.Tag = ""
        Me.txtDifference8.Text = "=Abs([tot8]-[MaximumEnrollment])"
        Me.txtDifference8.Top = 0.1666666!
        Me.txtDifference8.Width = 0.375!
        '
        'txtDifference9
        '
        Me.txtDifference9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Height = 0.1666667!
        Me.txtDifference9.Left = 5.386001!
        Me.txtDifference9.Name = "txtDifference9"
        Me.txtDifference9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference9.Tag = ""
        Me.txtDifference9.Text = "=Abs([tot9]-[MaximumEnrollment])"
        Me.txtDifference9.Top = 0.1666666!
        Me.txtDifference9.Width = 0.375!
        '
        'txtDifference10
        '
        Me.txtDifference10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Height = 0.1666667!
        Me.txtDifference10.Left = 5.761001!
        Me.txtDifference10.Name = "txtDifference10"
        Me.txtDifference10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center"
        Me.txtDifference10.Tag = ""
        Me.txtDifference10.Text = "=Abs([tot10]-[MaximumEnrollment])"
        Me.txtDifference10.Top = 0.1666666!
        Me.txtDifference10.Width = 0.375!
        '
        'txtDifference11
        '
        Me.txtDifference11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Height = 0.1666667!
        Me.txtDifference11.Left = 6.135306!
        Me.txtDifference11.Name = "txtDifference11"
    End Sub

End Class
