Partial Public Class AttendanceSheetReport_BrileBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.Label361.Width = 1.208333!
        '
        'Label363
        '
        Me.Label363.Height = 0.15625!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 7.84375!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "Reg FT: $"
        Me.Label363.Top = 3.8125!
        Me.Label363.Width = 0.5520833!
        '
        'Label364
        '
        Me.Label364.Height = 0.15625!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 7.84375!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Vac FT: $"
        Me.Label364.Top = 4.0625!
        Me.Label364.Width = 0.5520833!
        '
        'Label365
        '
        Me.Label365.Height = 0.15625!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 8.916667!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "PT: $"
        Me.Label365.Top = 3.8125!
        Me.Label365.Width = 0.3229167!
        '
        'Label366
        '
        Me.Label366.Height = 0.15625!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 8.916667!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label366.Tag = ""
        Me.Label366.Text = "PT: $"
        Me.Label366.Top = 4.0625!
        Me.Label366.Width = 0.3229167!
        '
        'Label373
        '
        Me.Label373.Height = 0.15625!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 7.84375!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label373.Tag = ""
        Me.Label373.Text = "Family Fee Paid by Parent"
        Me.Label373.Top = 5.822917!
        Me.Label373.Width = 1.5!
        '
        'Label371
        '
        Me.Label371.Height = 0.1666667!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 8.104167!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label371.Tag = ""
        Me.Label371.Text = "PROVIDER COMMENTS"
        Me.Label371.Top = 5.979167!
        Me.Label371.Width = 1.9375!
        '
        'txtNotes
        '
        Me.txtNotes.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNotes.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNotes.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNotes.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNotes.Height = 1.09375!
        Me.txtNotes.Left = 7.791667!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = Nothing
        Me.txtNotes.Top = 6.145833!
        Me.txtNotes.Width = 2.583333!
        '
        'Label126
        '
        Me.Label126.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.5208333!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 7.791667!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Total Actual Hours:"
        Me.Label126.Top = 4.71875!
        Me.Label126.Width = 2.583333!
        '
        'Box378
        '
        Me.Box378.BackColor = System.Drawing.Color.White
        Me.Box378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Height = 0.6770833!
        Me.Box378.Left = 7.791667!
        Me.Box378.Name = "Box378"
        Me.Box378.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box378.Tag = ""
        Me.Box378.Top = 7.239583!
        Me.Box378.Width = 2.583333!
        '
        'Box379
        '
        Me.Box379.BackColor = System.Drawing.Color.White
        Me.Box379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Height = 0.1666667!
        Me.Box379.Left = 7.791667!
        Me.Box379.Name = "Box379"
        Me.Box379.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box379.Tag = ""
        Me.Box379.Top = 7.239583!
        Me.Box379.Width = 2.583333!
        '
        'Label380
        '
        Me.Label380.Height = 0.1666667!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 7.885417!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label380.Tag = ""
        Me.Label380.Text = "AGENCY ACCEPTANCE"
        Me.Label380.Top = 7.239583!
        Me.Label380.Width = 2.385417!
        '
        'Label381
        '
        Me.Label381.Height = 0.15625!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 7.822917!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label381.Tag = ""
        Me.Label381.Text = "Date:"
        Me.Label381.Top = 7.739583!
        Me.Label381.Width = 0.3229167!
        '
        'Label382
        '
        Me.Label382.Height = 0.15625!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 8.9375!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "Wrk #:"
        Me.Label382.Top = 7.739583!
        Me.Label382.Width = 0.3854167!
        '
        'txtAcceptanceDate
        '
        Me.txtAcceptanceDate.Height = 0.1666667!
        Me.txtAcceptanceDate.Left = 8.166667!
        Me.txtAcceptanceDate.Name = "txtAcceptanceDate"
        Me.txtAcceptanceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtAcceptanceDate.Tag = ""
        Me.txtAcceptanceDate.Text = Nothing
        Me.txtAcceptanceDate.Top = 7.729167!
        Me.txtAcceptanceDate.Width = 0.75!
        '
        'Text385
        '
        Me.Text385.Height = 0.1666667!
        Me.Text385.Left = 9.34375!
        Me.Text385.Name = "Text385"
        Me.Text385.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.Text385.Tag = ""
        Me.Text385.Text = Nothing
        Me.Text385.Top = 7.729167!
        Me.Text385.Width = 1.010417!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 0!
        Me.Line386.LineWeight = 0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 6.9375!
        Me.Line386.Width = 7.708333!
        Me.Line386.X1 = 0!
        Me.Line386.X2 = 7.708333!
        Me.Line386.Y1 = 6.9375!
        Me.Line386.Y2 = 6.9375!
        '
        'Label387
        '
        Me.Label387.Height = 0.1770833!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 0.04166667!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "Address:"
        Me.Label387.Top = 7.177083!
        Me.Label387.Width = 0.5416667!
        '
        'Label390
        '
        Me.Label390.Height = 0.2083333!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 0.04166667!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "Phone:"
        Me.Label390.Top = 7.552083!
        Me.Label390.Width = 0.4166667!
        '
        'Line391
        '
        Me.Line391.Height = 0.979167!
        Me.Line391.Left = 3.833333!
        Me.Line391.LineWeight = 0!
        Me.Line391.Name = "Line391"
        Me.Line391.Tag = ""
        Me.Line391.Top = 6.9375!
        Me.Line391.Width = 0!
        Me.Line391.X1 = 3.833333!
        Me.Line391.X2 = 3.833333!
        Me.Line391.Y1 = 6.9375!
        Me.Line391.Y2 = 7.916667!
        '
        'Line392
        '
        Me.Line392.Height = 0!
        Me.Line392.Left = 1.166667!
        Me.Line392.LineWeight = 0!
        Me.Line392.Name = "Line392"
        Me.Line392.Tag = ""
        Me.Line392.Top = 7.135417!
        Me.Line392.Width = 2.583333!
        Me.Line392.X1 = 1.166667!
        Me.Line392.X2 = 3.75!
        Me.Line392.Y1 = 7.135417!
        Me.Line392.Y2 = 7.135417!
        '
        'Line393
        '
        Me.Line393.Height = 0!
        Me.Line393.Left = 0.625!
        Me.Line393.LineWeight = 0!
        Me.Line393.Name = "Line393"
        Me.Line393.Tag = ""
        Me.Line393.Top = 7.322917!
        Me.Line393.Width = 3.125!
        Me.Line393.X1 = 0.625!
        Me.Line393.X2 = 3.75!
        Me.Line393.Y1 = 7.322917!
        Me.Line393.Y2 = 7.322917!
        '
        'Line394
        '
        Me.Line394.Height = 0!
        Me.Line394.Left = 0.5!
        Me.Line394.LineWeight = 0!
        Me.Line394.Name = "Line394"
        Me.Line394.Tag = ""
        Me.Line394.Top = 7.697917!
        Me.Line394.Width = 1.90625!
        Me.Line394.X1 = 0.5!
        Me.Line394.X2 = 2.40625!
        Me.Line394.Y1 = 7.697917!
        Me.Line394.Y2 = 7.697917!
        '
        'Line395
        '
        Me.Line395.Height = 0!
        Me.Line395.Left = 0.05208333!
        Me.Line395.LineWeight = 0!
        Me.Line395.Name = "Line395"
        Me.Line395.Tag = ""
        Me.Line395.Top = 7.510417!
        Me.Line395.Width = 3.697917!
        Me.Line395.X1 = 0.05208333!
        Me.Line395.X2 = 3.75!
        Me.Line395.Y1 = 7.510417!
        Me.Line395.Y2 = 7.510417!
        '
        'Line396
        '
        Me.Line396.Height = 0!
        Me.Line396.Left = 2.875!
        Me.Line396.LineWeight = 0!
        Me.Line396.Name = "Line396"
        Me.Line396.Tag = ""
        Me.Line396.Top = 7.697917!
        Me.Line396.Width = 0.875!
        Me.Line396.X1 = 2.875!
        Me.Line396.X2 = 3.75!
        Me.Line396.Y1 = 7.697917!
        Me.Line396.Y2 = 7.697917!
        '
        'Label397
        '
        Me.Label397.Height = 0.1770833!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 3.916667!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label397.Tag = ""
        Me.Label397.Text = "Provider Signature:"
        Me.Label397.Top = 6.989583!
        Me.Label397.Width = 1.239583!
        '
        'Label398
        '
        Me.Label398.Height = 0.1666667!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 6.333333!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label398.Tag = ""
        Me.Label398.Text = "Date:"
        Me.Label398.Top = 7.729167!
        Me.Label398.Width = 0.375!
        '
        'Label399
        '
        Me.Label399.Height = 0.1770833!
        Me.Label399.HyperLink = Nothing
        Me.Label399.Left = 3.916667!
        Me.Label399.Name = "Label399"
        Me.Label399.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label399.Tag = ""
        Me.Label399.Text = "Facility Name:"
        Me.Label399.Top = 7.177083!
        Me.Label399.Width = 0.9270833!
        '
        'Label400
        '
        Me.Label400.Height = 0.1875!
        Me.Label400.HyperLink = Nothing
        Me.Label400.Left = 3.916667!
        Me.Label400.Name = "Label400"
        Me.Label400.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label400.Tag = ""
        Me.Label400.Text = "Phone:"
        Me.Label400.Top = 7.729167!
        Me.Label400.Width = 0.4166667!
        '
        'Line401
        '
        Me.Line401.Height = 0!
        Me.Line401.Left = 5.197917!
        Me.Line401.LineWeight = 0!
        Me.Line401.Name = "Line401"
        Me.Line401.Tag = ""
        Me.Line401.Top = 7.135417!
        Me.Line401.Width = 2.4375!
        Me.Line401.X1 = 5.197917!
        Me.Line401.X2 = 7.635417!
        Me.Line401.Y1 = 7.135417!
        Me.Line401.Y2 = 7.135417!
        '
        'Line402
        '
        Me.Line402.Height = 0!
        Me.Line402.Left = 4.84375!
        Me.Line402.LineWeight = 0!
        Me.Line402.Name = "Line402"
        Me.Line402.Tag = ""
        Me.Line402.Top = 7.322917!
        Me.Line402.Width = 2.791667!
        Me.Line402.X1 = 4.84375!
        Me.Line402.X2 = 7.635417!
        Me.Line402.Y1 = 7.322917!
        Me.Line402.Y2 = 7.322917!
        '
        'Line403
        '
        Me.Line403.Height = 0!
        Me.Line403.Left = 4.375!
        Me.Line403.LineWeight = 0!
        Me.Line403.Name = "Line403"
        Me.Line403.Tag = ""
        Me.Line403.Top = 7.875!
        Me.Line403.Width = 1.90625!
        Me.Line403.X1 = 4.375!
        Me.Line403.X2 = 6.28125!
        Me.Line403.Y1 = 7.875!
        Me.Line403.Y2 = 7.875!
        '
        'Line404
        '
        Me.Line404.Height = 0!
        Me.Line404.Left = 3.927083!
        Me.Line404.LineWeight = 0!
        Me.Line404.Name = "Line404"
        Me.Line404.Tag = ""
        Me.Line404.Top = 7.697917!
        Me.Line404.Width = 3.697917!
        Me.Line404.X1 = 3.927083!
        Me.Line404.X2 = 7.625!
        Me.Line404.Y1 = 7.697917!
        Me.Line404.Y2 = 7.697917!
        '
        'Line405
        '
        Me.Line405.Height = 0!
        Me.Line405.Left = 6.75!
        Me.Line405.LineWeight = 0!
        Me.Line405.Name = "Line405"
        Me.Line405.Tag = ""
        Me.Line405.Top = 7.864583!
        Me.Line405.Width = 0.875!
        Me.Line405.X1 = 6.75!
        Me.Line405.X2 = 7.625!
        Me.Line405.Y1 = 7.864583!
        Me.Line405.Y2 = 7.864583!
        '
        'Label406
        '
        Me.Label406.Height = 0.1770833!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 3.916667!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label406.Tag = ""
        Me.Label406.Text = "Address:"
        Me.Label406.Top = 7.364583!
        Me.Label406.Width = 0.5416667!
        '
        'Line407
        '
        Me.Line407.Height = 0!
        Me.Line407.Left = 4.5!
        Me.Line407.LineWeight = 0!
        Me.Line407.Name = "Line407"
        Me.Line407.Tag = ""
        Me.Line407.Top = 7.510417!
        Me.Line407.Width = 3.125!
        Me.Line407.X1 = 4.5!
        Me.Line407.X2 = 7.625!
        Me.Line407.Y1 = 7.510417!
        Me.Line407.Y2 = 7.510417!
        '
        'Label408
        '
        Me.Label408.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Height = 0.2083333!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 0!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label408.Tag = ""
        Me.Label408.Text = "Parent's Initials"
        Me.Label408.Top = 2.083333!
        Me.Label408.Width = 1.0!
        '
        'Label409
        '
        Me.Label409.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label409.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label409.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label409.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label409.Height = 0.2083333!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label409.Tag = ""
        Me.Label409.Text = "Actual Hours Used"
        Me.Label409.Top = 2.708333!
        Me.Label409.Width = 1.0!
        '
        'Label410
        '
        Me.Label410.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Height = 0.2083333!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 0!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label410.Tag = ""
        Me.Label410.Text = "Parent's Initials"
        Me.Label410.Top = 2.916667!
        Me.Label410.Width = 1.0!
        '
        'Label411
        '
        Me.Label411.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Height = 0.2083333!
        Me.Label411.HyperLink = Nothing
        Me.Label411.Left = 0!
        Me.Label411.Name = "Label411"
        Me.Label411.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label411.Tag = ""
        Me.Label411.Text = "Actual Hours Used"
        Me.Label411.Top = 3.541667!
        Me.Label411.Width = 1.0!
        '
        'Label412
        '
        Me.Label412.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label412.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label412.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label412.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label412.Height = 0.2083333!
        Me.Label412.HyperLink = Nothing
        Me.Label412.Left = 0!
        Me.Label412.Name = "Label412"
        Me.Label412.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label412.Tag = ""
        Me.Label412.Text = "Parent's Initials"
        Me.Label412.Top = 3.75!
        Me.Label412.Width = 1.0!
        '
        'Label413
        '
        Me.Label413.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Height = 0.2083333!
        Me.Label413.HyperLink = Nothing
        Me.Label413.Left = 0!
        Me.Label413.Name = "Label413"
        Me.Label413.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label413.Tag = ""
        Me.Label413.Text = "Actual Hours Used"
        Me.Label413.Top = 4.375!
        Me.Label413.Width = 1.0!
        '
        'Label414
        '
        Me.Label414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Height = 0.2083333!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 0!
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label414.Tag = ""
        Me.Label414.Text = "Parent's Initials"
        Me.Label414.Top = 4.583333!
        Me.Label414.Width = 1.0!
        '
        'Label415
        '
        Me.Label415.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Height = 0.2083333!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 0!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label415.Tag = ""
        Me.Label415.Text = "Actual Hours Used"
        Me.Label415.Top = 5.208333!
        Me.Label415.Width = 1.0!
        '
        'Label416
        '
        Me.Label416.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Height = 0.2083333!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 0!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label416.Tag = ""
        Me.Label416.Text = "Parent's Initials"
        Me.Label416.Top = 5.416667!
        Me.Label416.Width = 1.0!
        '
        'Label417
        '
        Me.Label417.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Height = 0.2083333!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 0!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Actual Hours Used"
        Me.Label417.Top = 6.041667!
        Me.Label417.Width = 1.0!
        '
        'Label418
        '
        Me.Label418.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Height = 0.2083333!
        Me.Label418.HyperLink = Nothing
        Me.Label418.Left = 0!
        Me.Label418.Name = "Label418"
        Me.Label418.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align:" &
    " right"
        Me.Label418.Tag = ""
        Me.Label418.Text = "Parent's Initials"
        Me.Label418.Top = 6.25!
        Me.Label418.Width = 1.0!
        '
        'Line420
        '
        Me.Line420.Height = 0!
        Me.Line420.Left = 1.583333!
        Me.Line420.LineWeight = 0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 2.25!
        Me.Line420.Width = 0.333334!
        Me.Line420.X1 = 1.583333!
        Me.Line420.X2 = 1.916667!
        Me.Line420.Y1 = 2.25!
        Me.Line420.Y2 = 2.25!
        '
        'Line421
        '
        Me.Line421.Height = 0!
        Me.Line421.Left = 1.583333!
        Me.Line421.LineWeight = 0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 3.083333!
        Me.Line421.Width = 0.333334!
        Me.Line421.X1 = 1.583333!
        Me.Line421.X2 = 1.916667!
        Me.Line421.Y1 = 3.083333!
        Me.Line421.Y2 = 3.083333!
        '
        'Line422
        '
        Me.Line422.Height = 0!
        Me.Line422.Left = 1.583333!
        Me.Line422.LineWeight = 0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 3.916667!
        Me.Line422.Width = 0.333334!
        Me.Line422.X1 = 1.583333!
        Me.Line422.X2 = 1.916667!
        Me.Line422.Y1 = 3.916667!
        Me.Line422.Y2 = 3.916667!
        '
        'Line423
        '
        Me.Line423.Height = 0!
        Me.Line423.Left = 1.583333!
        Me.Line423.LineWeight = 0!
        Me.Line423.Name = "Line423"
        Me.Line423.Tag = ""
        Me.Line423.Top = 4.75!
        Me.Line423.Width = 0.333334!
        Me.Line423.X1 = 1.583333!
        Me.Line423.X2 = 1.916667!
        Me.Line423.Y1 = 4.75!
        Me.Line423.Y2 = 4.75!
        '
        'Line424
        '
        Me.Line424.Height = 0!
        Me.Line424.Left = 1.583333!
        Me.Line424.LineWeight = 0!
        Me.Line424.Name = "Line424"
        Me.Line424.Tag = ""
        Me.Line424.Top = 5.583333!
        Me.Line424.Width = 0.333334!
        Me.Line424.X1 = 1.583333!
        Me.Line424.X2 = 1.916667!
        Me.Line424.Y1 = 5.583333!
        Me.Line424.Y2 = 5.583333!
        '
        'Line425
        '
        Me.Line425.Height = 0!
        Me.Line425.Left = 1.583333!
        Me.Line425.LineWeight = 0!
        Me.Line425.Name = "Line425"
        Me.Line425.Tag = ""
        Me.Line425.Top = 6.416667!
        Me.Line425.Width = 0.333334!
        Me.Line425.X1 = 1.583333!
        Me.Line425.X2 = 1.916667!
        Me.Line425.Y1 = 6.416667!
        Me.Line425.Y2 = 6.416667!
        '
        'Line426
        '
        Me.Line426.Height = 0!
        Me.Line426.Left = 2.541667!
        Me.Line426.LineWeight = 0!
        Me.Line426.Name = "Line426"
        Me.Line426.Tag = ""
        Me.Line426.Top = 2.25!
        Me.Line426.Width = 0.333333!
        Me.Line426.X1 = 2.541667!
        Me.Line426.X2 = 2.875!
        Me.Line426.Y1 = 2.25!
        Me.Line426.Y2 = 2.25!
        '
        'Line427
        '
        Me.Line427.Height = 0!
        Me.Line427.Left = 3.5!
        Me.Line427.LineWeight = 0!
        Me.Line427.Name = "Line427"
        Me.Line427.Tag = ""
        Me.Line427.Top = 2.25!
        Me.Line427.Width = 0.333333!
        Me.Line427.X1 = 3.5!
        Me.Line427.X2 = 3.833333!
        Me.Line427.Y1 = 2.25!
        Me.Line427.Y2 = 2.25!
        '
        'Line428
        '
        Me.Line428.Height = 0!
        Me.Line428.Left = 4.458333!
        Me.Line428.LineWeight = 0!
        Me.Line428.Name = "Line428"
        Me.Line428.Tag = ""
        Me.Line428.Top = 2.25!
        Me.Line428.Width = 0.333334!
        Me.Line428.X1 = 4.458333!
        Me.Line428.X2 = 4.791667!
        Me.Line428.Y1 = 2.25!
        Me.Line428.Y2 = 2.25!
        '
        'Line429
        '
        Me.Line429.Height = 0!
        Me.Line429.Left = 5.416667!
        Me.Line429.LineWeight = 0!
        Me.Line429.Name = "Line429"
        Me.Line429.Tag = ""
        Me.Line429.Top = 2.25!
        Me.Line429.Width = 0.333333!
        Me.Line429.X1 = 5.416667!
        Me.Line429.X2 = 5.75!
        Me.Line429.Y1 = 2.25!
        Me.Line429.Y2 = 2.25!
        '
        'Line430
        '
        Me.Line430.Height = 0!
        Me.Line430.Left = 6.375!
        Me.Line430.LineWeight = 0!
        Me.Line430.Name = "Line430"
        Me.Line430.Tag = ""
        Me.Line430.Top = 2.25!
        Me.Line430.Width = 0.333333!
        Me.Line430.X1 = 6.375!
        Me.Line430.X2 = 6.708333!
        Me.Line430.Y1 = 2.25!
        Me.Line430.Y2 = 2.25!
        '
        'Line431
        '
        Me.Line431.Height = 0!
        Me.Line431.Left = 7.333333!
        Me.Line431.LineWeight = 0!
        Me.Line431.Name = "Line431"
        Me.Line431.Tag = ""
        Me.Line431.Top = 2.25!
        Me.Line431.Width = 0.333334!
        Me.Line431.X1 = 7.333333!
        Me.Line431.X2 = 7.666667!
        Me.Line431.Y1 = 2.25!
        Me.Line431.Y2 = 2.25!
        '
        'Line432
        '
        Me.Line432.Height = 0!
        Me.Line432.Left = 2.541667!
        Me.Line432.LineWeight = 0!
        Me.Line432.Name = "Line432"
        Me.Line432.Tag = ""
        Me.Line432.Top = 3.083333!
        Me.Line432.Width = 0.333333!
        Me.Line432.X1 = 2.541667!
        Me.Line432.X2 = 2.875!
        Me.Line432.Y1 = 3.083333!
        Me.Line432.Y2 = 3.083333!
        '
        'Line433
        '
        Me.Line433.Height = 0!
        Me.Line433.Left = 3.5!
        Me.Line433.LineWeight = 0!
        Me.Line433.Name = "Line433"
        Me.Line433.Tag = ""
        Me.Line433.Top = 3.083333!
        Me.Line433.Width = 0.333333!
        Me.Line433.X1 = 3.5!
        Me.Line433.X2 = 3.833333!
        Me.Line433.Y1 = 3.083333!
        Me.Line433.Y2 = 3.083333!
        '
        'Line434
        '
        Me.Line434.Height = 0!
        Me.Line434.Left = 4.458333!
        Me.Line434.LineWeight = 0!
        Me.Line434.Name = "Line434"
        Me.Line434.Tag = ""
        Me.Line434.Top = 3.083333!
        Me.Line434.Width = 0.333334!
        Me.Line434.X1 = 4.458333!
        Me.Line434.X2 = 4.791667!
        Me.Line434.Y1 = 3.083333!
        Me.Line434.Y2 = 3.083333!
        '
        'Line435
        '
        Me.Line435.Height = 0!
        Me.Line435.Left = 5.416667!
        Me.Line435.LineWeight = 0!
        Me.Line435.Name = "Line435"
        Me.Line435.Tag = ""
        Me.Line435.Top = 3.083333!
        Me.Line435.Width = 0.333333!
        Me.Line435.X1 = 5.416667!
        Me.Line435.X2 = 5.75!
        Me.Line435.Y1 = 3.083333!
        Me.Line435.Y2 = 3.083333!
        '
        'Line436
        '
        Me.Line436.Height = 0!
        Me.Line436.Left = 6.375!
        Me.Line436.LineWeight = 0!
        Me.Line436.Name = "Line436"
        Me.Line436.Tag = ""
        Me.Line436.Top = 3.083333!
        Me.Line436.Width = 0.333333!
        Me.Line436.X1 = 6.375!
        Me.Line436.X2 = 6.708333!
        Me.Line436.Y1 = 3.083333!
        Me.Line436.Y2 = 3.083333!
        '
        'Line437
        '
        Me.Line437.Height = 0!
        Me.Line437.Left = 7.333333!
        Me.Line437.LineWeight = 0!
        Me.Line437.Name = "Line437"
        Me.Line437.Tag = ""
        Me.Line437.Top = 3.083333!
        Me.Line437.Width = 0.333334!
        Me.Line437.X1 = 7.333333!
        Me.Line437.X2 = 7.666667!
        Me.Line437.Y1 = 3.083333!
        Me.Line437.Y2 = 3.083333!
        '
        'Line438
        '
        Me.Line438.Height = 0!
        Me.Line438.Left = 2.541667!
        Me.Line438.LineWeight = 0!
        Me.Line438.Name = "Line438"
        Me.Line438.Tag = ""
        Me.Line438.Top = 3.916667!
        Me.Line438.Width = 0.333333!
        Me.Line438.X1 = 2.541667!
        Me.Line438.X2 = 2.875!
        Me.Line438.Y1 = 3.916667!
        Me.Line438.Y2 = 3.916667!
        '
        'Line439
        '
        Me.Line439.Height = 0!
        Me.Line439.Left = 3.5!
        Me.Line439.LineWeight = 0!
        Me.Line439.Name = "Line439"
        Me.Line439.Tag = ""
        Me.Line439.Top = 3.916667!
        Me.Line439.Width = 0.333333!
        Me.Line439.X1 = 3.5!
        Me.Line439.X2 = 3.833333!
        Me.Line439.Y1 = 3.916667!
        Me.Line439.Y2 = 3.916667!
        '
        'Line440
        '
        Me.Line440.Height = 0!
        Me.Line440.Left = 4.458333!
        Me.Line440.LineWeight = 0!
        Me.Line440.Name = "Line440"
        Me.Line440.Tag = ""
        Me.Line440.Top = 3.916667!

    End Sub

End Class
