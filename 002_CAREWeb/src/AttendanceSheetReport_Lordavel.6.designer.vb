Partial Public Class AttendanceSheetReport_Lordavel
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text449, Me.txtReceivedBy, Me.Text579, Me.Text575, Me.Text442, Me.Text446, Me.Text447, Me.Text448, Me.Text450, Me.Text451, Me.Text452, Me.Text453, Me.Text454, Me.Text455, Me.Text456, Me.Text457, Me.Text458, Me.Text459, Me.Text460, Me.Text461, Me.Text462, Me.Text463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Text471, Me.Label472, Me.Label474, Me.Line476, Me.Line477, Me.Box478, Me.Box479, Me.Label480, Me.Label481, Me.Line482, Me.Label483, Me.Label484, Me.Line485, Me.Label486, Me.Label487, Me.Text488, Me.Text489, Me.Text492, Me.Label493, Me.Label494, Me.Text495, Me.Label496, Me.Label497, Me.Line498, Me.Line499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Line529, Me.Text573, Me.Text574, Me.Text581, Me.Label582, Me.Line583, Me.Text584, Me.Label585, Me.Label670, Me.Text671, Me.Text672, Me.Label674, Me.Label675, Me.Line689, Me.Text690, Me.Text692, Me.Box530})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 2.374666!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Text449
        '
        Me.Text449.DataField = "FamilyName"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 0.5!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.Text449.Tag = ""
        Me.Text449.Text = "FamilyName"
        Me.Text449.Top = 0.6979167!
        Me.Text449.Width = 1.792!
        '
        'txtReceivedBy
        '
        Me.txtReceivedBy.DataField = "DueDate"
        Me.txtReceivedBy.Height = 0.2083333!
        Me.txtReceivedBy.Left = 0!
        Me.txtReceivedBy.Name = "txtReceivedBy"
        Me.txtReceivedBy.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtReceivedBy.Tag = ""
        Me.txtReceivedBy.Text = "DueDate"
        Me.txtReceivedBy.Top = 0.4166667!
        Me.txtReceivedBy.Width = 7.5!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0!
        Me.Text579.Width = 7.5!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 5.875!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.4583333!
        Me.Text575.Width = 1.625!
        '
        'Text442
        '
        Me.Text442.DataField = "MonthName"
        Me.Text442.Height = 0.2708333!
        Me.Text442.Left = 0!
        Me.Text442.Name = "Text442"
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "MonthName"
        Me.Text442.Top = 0.1979167!
        Me.Text442.Width = 7.5!
        '
        'Text446
        '
        Me.Text446.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2] + "" "" + [ProviderCity] + "" "" + [Pro" &
    "viderZipCode]"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 2.885!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [Provider" &
    "ZipCode]"
        Me.Text446.Top = 0.9063333!
        Me.Text446.Width = 2.427083!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.6041667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.90625!
        Me.Text447.Width = 1.687833!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 2.801667!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 0.698!
        Me.Text448.Width = 1.458333!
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
        Me.Text450.Top = 1.677083!
        Me.Text450.Width = 0.875!
        '
        'Text451
        '
        Me.Text451.DataField = "VacSun"
        Me.Text451.Height = 0.2916667!
        Me.Text451.Left = 1.104167!
        Me.Text451.Name = "Text451"
        Me.Text451.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text451.Tag = ""
        Me.Text451.Text = "VacSun"
        Me.Text451.Top = 2.010417!
        Me.Text451.Width = 0.875!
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
        Me.Text452.Top = 1.677083!
        Me.Text452.Width = 0.875!
        '
        'Text453
        '
        Me.Text453.DataField = "VacTue"
        Me.Text453.Height = 0.2916667!
        Me.Text453.Left = 2.9375!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text453.Tag = ""
        Me.Text453.Text = "VacTue"
        Me.Text453.Top = 2.010417!
        Me.Text453.Width = 0.875!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 4.770833!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 1.677083!
        Me.Text454.Width = 0.875!
        '
        'Text455
        '
        Me.Text455.DataField = "VacThu"
        Me.Text455.Height = 0.2916667!
        Me.Text455.Left = 4.770833!
        Me.Text455.Name = "Text455"
        Me.Text455.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text455.Tag = ""
        Me.Text455.Text = "VacThu"
        Me.Text455.Top = 2.010417!
        Me.Text455.Width = 0.875!
        '
        'Text456
        '
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.2916667!
        Me.Text456.Left = 6.604167!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 1.677083!
        Me.Text456.Width = 0.875!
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
        Me.Text457.Top = 1.677083!
        Me.Text457.Width = 0.875!
        '
        'Text458
        '
        Me.Text458.DataField = "VacMon"
        Me.Text458.Height = 0.2916667!
        Me.Text458.Left = 2.020833!
        Me.Text458.Name = "Text458"
        Me.Text458.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text458.Tag = ""
        Me.Text458.Text = "VacMon"
        Me.Text458.Top = 2.010417!
        Me.Text458.Width = 0.875!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.854167!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 1.677083!
        Me.Text459.Width = 0.875!
        '
        'Text460
        '
        Me.Text460.DataField = "VacWed"
        Me.Text460.Height = 0.2916667!
        Me.Text460.Left = 3.854167!
        Me.Text460.Name = "Text460"
        Me.Text460.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text460.Tag = ""
        Me.Text460.Text = "VacWed"
        Me.Text460.Top = 2.010417!
        Me.Text460.Width = 0.875!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 5.6875!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 1.677083!
        Me.Text461.Width = 0.875!
        '
        'Text462
        '
        Me.Text462.DataField = "VacFri"
        Me.Text462.Height = 0.2916667!
        Me.Text462.Left = 5.6875!
        Me.Text462.Name = "Text462"
        Me.Text462.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text462.Tag = ""
        Me.Text462.Text = "VacFri"
        Me.Text462.Top = 2.010417!
        Me.Text462.Width = 0.875!
        '
        'Text463
        '
        Me.Text463.DataField = "VacSat"
        Me.Text463.Height = 0.2916667!
        Me.Text463.Left = 6.604167!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text463.Tag = ""
        Me.Text463.Text = "VacSat"
        Me.Text463.Top = 2.010417!
        Me.Text463.Width = 0.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1145833!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 2!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 1.541667!
        Me.Label464.Width = 0.9166667!
        '
        'Label465
        '
        Me.Label465.Height = 0.1145833!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.916667!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 1.541667!
        Me.Label465.Width = 0.9166667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1145833!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.833333!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 1.541667!
        Me.Label466.Width = 0.9166667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1145833!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.75!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 1.541667!
        Me.Label467.Width = 0.9166667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1145833!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.666667!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 1.541667!
        Me.Label468.Width = 0.9166667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1145833!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.583333!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label469.Tag = ""
        Me.Label469.Text = "SAT"
        Me.Label469.Top = 1.541667!
        Me.Label469.Width = 0.9166667!
        '
        'Label470
        '
        Me.Label470.Height = 0.1145833!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 1.083333!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label470.Tag = ""
        Me.Label470.Text = "SUN"
        Me.Label470.Top = 1.541667!
        Me.Label470.Width = 0.9166667!
        '
        'Text471
        '
        Me.Text471.DataField = "ChildAge"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 4.635!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text471.Tag = ""
        Me.Text471.Text = "ChildAge"
        Me.Text471.Top = 0.698!
        Me.Text471.Width = 0.7104167!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04166668!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.90625!
        Me.Label472.Width = 0.5520833!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.666667!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0!
        Me.Label474.Width = 0.8333333!
        '
        'Line476
        '
        Me.Line476.Height = 0!
        Me.Line476.Left = 0!
        Me.Line476.LineWeight = 0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.875!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.875!
        Me.Line476.Y2 = 0.875!
        '
        'Line477
        '
        Me.Line477.Height = 0!
        Me.Line477.Left = 0!
        Me.Line477.LineWeight = 0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 1.083333!
        Me.Line477.Width = 7.5!
        Me.Line477.X1 = 0!
        Me.Line477.X2 = 7.5!
        Me.Line477.Y1 = 1.083333!
        Me.Line477.Y2 = 1.083333!
        '
        'Box478
        '
        Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Height = 0.1458333!
        Me.Box478.Left = 0!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 1.541667!
        Me.Box478.Width = 7.5!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.7708333!
        Me.Box479.Left = 0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.541667!
        Me.Box479.Width = 7.5!
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.04166668!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "Parent:"
        Me.Label480.Top = 0.6979167!
        Me.Label480.Width = 0.4166667!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.385!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.698!
        Me.Label481.Width = 0.5!
        '
        'Line482
        '
        Me.Line482.Height = 0.833333!
        Me.Line482.Left = 2.344!
        Me.Line482.LineWeight = 0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.698!
        Me.Line482.Width = 0!
        Me.Line482.X1 = 2.344!
        Me.Line482.X2 = 2.344!
        Me.Line482.Y1 = 0.698!
        Me.Line482.Y2 = 1.531333!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 2.385!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.9063333!
        Me.Label483.Width = 0.5520833!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.343333!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.698!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.8333328!
        Me.Line485.Left = 5.345!
        Me.Line485.LineWeight = 0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.6670001!
        Me.Line485.Width = 0!
        Me.Line485.X1 = 5.345!
        Me.Line485.X2 = 5.345!
        Me.Line485.Y1 = 0.6670001!
        Me.Line485.Y2 = 1.500333!
        '
        'Label486
        '
        Me.Label486.Height = 0.1666667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.375!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Phone:"
        Me.Label486.Top = 0.90625!
        Me.Label486.Width = 0.4166667!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.375!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Fee:"
        Me.Label487.Top = 0.708!
        Me.Label487.Width = 0.3!
        '
        'Text488
        '
        Me.Text488.CanGrow = False
        Me.Text488.DataField = "FamilyFeeString"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 5.7!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Text488.Tag = ""
        Me.Text488.Text = "FamilyFeeString"
        Me.Text488.Top = 0.6979167!
        Me.Text488.Width = 1.717!
        '
        'Text489
        '
        Me.Text489.DataField = "ProviderPhone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 5.792!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text489.Tag = ""
        Me.Text489.Text = "ProviderPhone"
        Me.Text489.Top = 0.896!
        Me.Text489.Width = 1.46875!
        '
        'Text492
        '
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1597222!
        Me.Text492.Left = 3.51!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "SpecialistName"
        Me.Text492.Top = 1.125083!
        Me.Text492.Width = 1.8125!
        '
        'Label493
        '
        Me.Label493.Height = 0.15625!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 2.385!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Program Specialist:"
        Me.Label493.Top = 1.125083!
        Me.Label493.Width = 1.125!
        '
        'Label494
        '
        Me.Label494.Height = 0.1597222!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 5.375!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.125!
        Me.Label494.Width = 0.5416667!
        '
        'Text495
        '
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1597222!
        Me.Text495.Left = 5.9375!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 1.125!
        Me.Text495.Width = 1.354167!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166668!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.739583!
        Me.Label496.Width = 0.9583333!
        '
        'Label497
        '
        Me.Label497.Height = 0.1666667!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 0!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label497.Tag = ""
        Me.Label497.Text = "Vacation Schedule"
        Me.Label497.Top = 2.135!
        Me.Label497.Width = 0.9583333!
        '
        'Line498
        '
        Me.Line498.Height = 0!
        Me.Line498.Left = 0!
        Me.Line498.LineWeight = 0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 1.989583!
        Me.Line498.Width = 7.5!
        Me.Line498.X1 = 0!
        Me.Line498.X2 = 7.5!
        Me.Line498.Y1 = 1.989583!
        Me.Line498.Y2 = 1.989583!
        '
        'Line499
        '
        Me.Line499.Height = 0!
        Me.Line499.Left = 0!
        Me.Line499.LineWeight = 0!
        Me.Line499.Name = "Line499"
        Me.Line499.Tag = ""
        Me.Line499.Top = 1.677083!
        Me.Line499.Width = 7.5!
        Me.Line499.X1 = 0!
        Me.Line499.X2 = 7.5!
        Me.Line499.Y1 = 1.677083!
        Me.Line499.Y2 = 1.677083!
        '
        'Line500
        '
        Me.Line500.Height = 0.770833!
        Me.Line500.Left = 1.083333!
        Me.Line500.LineWeight = 0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.541667!
        Me.Line500.Width = 0!
        Me.Line500.X1 = 1.083333!
        Me.Line500.X2 = 1.083333!
        Me.Line500.Y1 = 1.541667!
        Me.Line500.Y2 = 2.3125!
        '
        'Line501
        '
        Me.Line501.Height = 0.770833!
        Me.Line501.Left = 2!
        Me.Line501.LineWeight = 0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.541667!
        Me.Line501.Width = 0!
        Me.Line501.X1 = 2!
        Me.Line501.X2 = 2!
        Me.Line501.Y1 = 1.541667!
        Me.Line501.Y2 = 2.3125!
        '
        'Line502
        '
        Me.Line502.Height = 0.770833!
        Me.Line502.Left = 2.916667!
        Me.Line502.LineWeight = 0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.541667!
        Me.Line502.Width = 0!
        Me.Line502.X1 = 2.916667!
        Me.Line502.X2 = 2.916667!
        Me.Line502.Y1 = 1.541667!
        Me.Line502.Y2 = 2.3125!
        '
        'Line503
        '
        Me.Line503.Height = 0.770833!
        Me.Line503.Left = 3.833333!
        Me.Line503.LineWeight = 0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.541667!
        Me.Line503.Width = 0!
        Me.Line503.X1 = 3.833333!
        Me.Line503.X2 = 3.833333!
        Me.Line503.Y1 = 1.541667!
        Me.Line503.Y2 = 2.3125!
        '
        'Line504
        '
        Me.Line504.Height = 0.770833!
        Me.Line504.Left = 4.75!
        Me.Line504.LineWeight = 0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.541667!
        Me.Line504.Width = 0!
        Me.Line504.X1 = 4.75!
        Me.Line504.X2 = 4.75!
        Me.Line504.Y1 = 1.541667!
        Me.Line504.Y2 = 2.3125!
        '
        'Line505
        '
        Me.Line505.Height = 0.770833!
        Me.Line505.Left = 5.666667!
        Me.Line505.LineWeight = 0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.541667!
        Me.Line505.Width = 0!
        Me.Line505.X1 = 5.666667!
        Me.Line505.X2 = 5.666667!
        Me.Line505.Y1 = 1.541667!
        Me.Line505.Y2 = 2.3125!
        '
        'Line506
        '
        Me.Line506.Height = 0.770833!
        Me.Line506.Left = 6.583333!
        Me.Line506.LineWeight = 0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.541667!
        Me.Line506.Width = 0!
        Me.Line506.X1 = 6.583333!
        Me.Line506.X2 = 6.583333!
        Me.Line506.Y1 = 1.541667!
        Me.Line506.Y2 = 2.3125!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979166!
        Me.Line529.Left = 4.292!
        Me.Line529.LineWeight = 0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.6670001!
        Me.Line529.Width = 0!
        Me.Line529.X1 = 4.292!
        Me.Line529.X2 = 4.292!
        Me.Line529.Y1 = 0.6670001!
        Me.Line529.Y2 = 0.8649167!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 5.875!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 1.625!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 5.875!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: right"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.312!
        Me.Text574.Width = 1.593!
        '
        'Text581
        '
        Me.Text581.DataField = "ProviderAPID"
        Me.Text581.Height = 0.1666667!
        Me.Text581.Left = 4.375!
        Me.Text581.Name = "Text581"
        Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text581.Tag = ""
        Me.Text581.Text = "ProviderAPID"
        Me.Text581.Top = 0.469!
        Me.Text581.Visible = False
        Me.Text581.Width = 1.541667!
        '
        'Label582
        '
        Me.Label582.Height = 0.1666667!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 0.04166668!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Stop Date:"
        Me.Label582.Top = 1.125!
        Me.Label582.Width = 0.5833333!
        '
        'Line583
        '
        Me.Line583.Height = 0!
        Me.Line583.Left = 0!
        Me.Line583.LineWeight = 0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 1.291667!
        Me.Line583.Width = 7.5!
        Me.Line583.X1 = 0!
        Me.Line583.X2 = 7.5!
        Me.Line583.Y1 = 1.291667!
        Me.Line583.Y2 = 1.291667!
        '
        'Text584
        '
        Me.Text584.CanGrow = False
        Me.Text584.DataField = "ProviderType"
        Me.Text584.Height = 0.1652778!
        Me.Text584.Left = 3.01!
        Me.Text584.Name = "Text584"
        Me.Text584.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text584.Tag = ""
        Me.Text584.Text = "ProviderType"
        Me.Text584.Top = 1.323!
        Me.Text584.Width = 1.166667!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 2.385!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Prov. Type:"
        Me.Label585.Top = 1.323!
        Me.Label585.Width = 0.625!
        '
        'Label670
        '
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 4.208!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label670.Tag = ""
        Me.Label670.Text = "Family ID:"
        Me.Label670.Top = 1.333!
        Me.Label670.Width = 0.5833333!
        '
        'Text671
        '
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 4.791333!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.333!
        Me.Text671.Width = 0.5206669!
        '
        'Text672
        '
        Me.Text672.DataField = "ScheduleStopDate"
        Me.Text672.Height = 0.1597222!
        Me.Text672.Left = 0.625!
    End Sub

End Class
