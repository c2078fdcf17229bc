Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_930"
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.885417!
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt5"
        Me.txt5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=5"
        Me.txt5.Text = "_930"
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1000"
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.260417!
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt6"
        Me.txt6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=6"
        Me.txt6.Text = "_1000"
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1030"
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635417!
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt7"
        Me.txt7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=7"
        Me.txt7.Text = "_1030"
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1100"
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.010417!
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt8"
        Me.txt8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=8"
        Me.txt8.Text = "_1100"
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1130"
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.385417!
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt9"
        Me.txt9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=9"
        Me.txt9.Text = "_1130"
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1200"
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.760417!
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt10"
        Me.txt10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=10"
        Me.txt10.Text = "_1200"
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3854167!
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1230"
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.145833!
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt11"
        Me.txt11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=11"
        Me.txt11.Text = "_1230"
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1300"
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.510417!
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt12"
        Me.txt12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=12"
        Me.txt12.Text = "_1300"
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1330"
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt13"
        Me.txt13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=13"
        Me.txt13.Text = "_1330"
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1400"
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.260417!
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt14"
        Me.txt14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=14"
        Me.txt14.Text = "_1400"
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1430"
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.635417!
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt15"
        Me.txt15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=15"
        Me.txt15.Text = "_1430"
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1500"
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.010417!
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt16"
        Me.txt16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=16"
        Me.txt16.Text = "_1500"
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1530"
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.385417!
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt17"
        Me.txt17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=17"
        Me.txt17.Text = "_1530"
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1600"
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.760417!
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt18"
        Me.txt18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=18"
        Me.txt18.Text = "_1600"
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1630"
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.135417!
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt19"
        Me.txt19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=19"
        Me.txt19.Text = "_1630"
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1700"
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.510417!
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt20"
        Me.txt20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=20"
        Me.txt20.Text = "_1700"
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_1730"
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.885417!
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt21"
        Me.txt21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=21"
        Me.txt21.Text = "_1730"
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "_700"
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.0!
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt0"
        Me.txt0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=0"
        Me.txt0.Text = "_700"
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txt0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.PageFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2083!
        CType(Me.PageFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "PageFooter"
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        CType(Me.ReportInfo1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2!
        CType(Me.ReportInfo1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.ReportInfo1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
    "ont-weight: normal"
        CType(Me.ReportInfo1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.ReportInfo1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.552!
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        CType(Me.ReportInfo2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2!
        CType(Me.ReportInfo2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.135!
        CType(Me.ReportInfo2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
    "ont-weight: normal; text-align: right"
        CType(Me.ReportInfo2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.ReportInfo2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.125!
        CType(Me.ClassroomIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.Label231, Me.txtClassroom, Me.Text463, Me.txtClassroomID, Me.Text1071})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.8958333!
        CType(Me.ClassroomIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ClassroomIDHeader"
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderName"
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProvider.Text = "ProviderName"
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4791667!
        CType(Me.txtProvider, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.21875!
        CType(Me.Label231, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label231.HyperLink = Nothing
        CType(Me.Label231, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Label231, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        CType(Me.Label231, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label231.Text = "HOURLY COUNT OF CHILDREN"
        CType(Me.Label231, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2708333!
        CType(Me.Label231, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.21875!
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ClassName"
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtClassroom"
        Me.txtClassroom.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtClassroom.Text = "ClassName"
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6875!
        CType(Me.txtClassroom, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.21875!
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "DayDate"
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text463.Text = "DayDate"
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.01041667!
        CType(Me.Text463, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.21875!
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ClassRoomID"
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.3333333!
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtClassroomID"
        Me.txtClassroomID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=1"
        Me.txtClassroomID.Text = "ClassRoomID"
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtClassroomID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildTeacherName"
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.312!
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1071"
        Me.Text1071.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text1071.Text = "ChildTeacherName"
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6350001!
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Text1071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.ClassroomIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtMaximumEnrollment21, Me.txtMaximumEnrollment20, Me.txtMaximumEnrollment19, Me.txtMaximumEnrollment18, Me.txtMaximumEnrollment17, Me.txtMaximumEnrollment16, Me.txtMaximumEnrollment15, Me.txtMaximumEnrollment14, Me.txtMaximumEnrollment13, Me.txtMaximumEnrollment12, Me.txtMaximumEnrollment11, Me.txtMaximumEnrollment10, Me.txtMaximumEnrollment9, Me.txtMaximumEnrollment8, Me.txtMaximumEnrollment7, Me.txtMaximumEnrollment6, Me.txtMaximumEnrollment5, Me.txtMaximumEnrollment4, Me.txtMaximumEnrollment3, Me.txtMaximumEnrollment2, Me.txtMaximumEnrollment1, Me.txtMaximumEnrollment0, Me.txtDifference0, Me.txtDifference1, Me.txtDifference2, Me.txtDifference3, Me.txtDifference4, Me.txtDifference5, Me.txtDifference6, Me.txtDifference7, Me.txtDifference8, Me.txtDifference9, Me.txtDifference10, Me.txtDifference11, Me.txtDifference12, Me.txtDifference13, Me.txtDifference14, Me.txtDifference15, Me.txtDifference16, Me.txtDifference17, Me.txtDifference18, Me.txtDifference19, Me.txtDifference20, Me.txtDifference21, Me.Label426, Me.Label433})
        Me.ClassroomIDFooter.Height = 0.3750001!
        CType(Me.ClassroomIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.886001!
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment21"
        Me.txtMaximumEnrollment21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment21.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.511001!
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment20"
        Me.txtMaximumEnrollment20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment20.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.136001!
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment19"
        Me.txtMaximumEnrollment19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment19.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.761001!
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment18"
        Me.txtMaximumEnrollment18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment18.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.386001!
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment17"
        Me.txtMaximumEnrollment17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment17.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.011001!
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment16"
        Me.txtMaximumEnrollment16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment16.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.636001!
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment15"
        Me.txtMaximumEnrollment15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment15.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.261001!
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment14"
        Me.txtMaximumEnrollment14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment14.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.886001!
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment13"
        Me.txtMaximumEnrollment13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment13.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.511001!
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment12"
        Me.txtMaximumEnrollment12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment12.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.135306!
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment11"
        Me.txtMaximumEnrollment11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment11.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.761001!
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment10"
        Me.txtMaximumEnrollment10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment10.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.386001!
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment9"
        Me.txtMaximumEnrollment9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment9.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.011001!
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment8"
        Me.txtMaximumEnrollment8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment8.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.636001!
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment7"
        Me.txtMaximumEnrollment7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment7.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.261001!
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment6"
        Me.txtMaximumEnrollment6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtMaximumEnrollment6.Text = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.txtMaximumEnrollment6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MaximumEnrollment"
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.886!
        CType(Me.txtMaximumEnrollment5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtMaximumEnrollment5"
    End Sub


End Class
