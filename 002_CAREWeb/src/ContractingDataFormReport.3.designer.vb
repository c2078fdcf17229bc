Partial Public Class ContractingDataFormReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label367.Width = 0.6666667!
        Me.Box371.BackColor = System.Drawing.Color.White
        Me.Box371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Height = 0.875!
        Me.Box371.Left = 6.875!
        Me.Box371.Name = "Box371"
        Me.Box371.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box371.Tag = ""
        Me.Box371.Top = 0.4583333!
        Me.Box371.Width = 0.5!
        '
        'Box372
        '
        Me.Box372.BackColor = System.Drawing.Color.White
        Me.Box372.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box372.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box372.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box372.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box372.Height = 0.875!
        Me.Box372.Left = 7.375!
        Me.Box372.Name = "Box372"
        Me.Box372.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box372.Tag = ""
        Me.Box372.Top = 0.4583333!
        Me.Box372.Width = 0.5!
        '
        'Label374
        '
        Me.Label374.Height = 0.1145833!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 6.875!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label374.Tag = ""
        Me.Label374.Text = "Co-pay:"
        Me.Label374.Top = 0.5!
        Me.Label374.Width = 0.5!
        '
        'Label376
        '
        Me.Label376.Height = 0.15625!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 7.083333!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label376.Tag = ""
        Me.Label376.Text = "Reg."
        Me.Label376.Top = 0.6770833!
        Me.Label376.Width = 0.2916667!
        '
        'Label378
        '
        Me.Label378.Height = 0.15625!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 7.083333!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label378.Tag = ""
        Me.Label378.Text = "Vac."
        Me.Label378.Top = 0.875!
        Me.Label378.Width = 0.28125!
        '
        'Label379
        '
        Me.Label379.Height = 0.1145833!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 7.364583!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label379.Tag = ""
        Me.Label379.Text = "Reg. Fee"
        Me.Label379.Top = 0.5!
        Me.Label379.Width = 0.5104167!
        '
        'Label380
        '
        Me.Label380.Height = 0.15625!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 7.379861!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label380.Tag = ""
        Me.Label380.Text = "$"
        Me.Label380.Top = 0.6354167!
        Me.Label380.Width = 0.5!
        '
        'Box387
        '
        Me.Box387.BackColor = System.Drawing.Color.White
        Me.Box387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box387.Height = 0.3326389!
        Me.Box387.Left = 2.625!
        Me.Box387.Name = "Box387"
        Me.Box387.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box387.Tag = ""
        Me.Box387.Top = 2.208333!
        Me.Box387.Width = 2.25!
        '
        'Box388
        '
        Me.Box388.BackColor = System.Drawing.Color.White
        Me.Box388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box388.Height = 0.3326389!
        Me.Box388.Left = 4.875!
        Me.Box388.Name = "Box388"
        Me.Box388.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box388.Tag = ""
        Me.Box388.Top = 2.208333!
        Me.Box388.Width = 2.166667!
        '
        'Label392
        '
        Me.Label392.Height = 0.15625!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 2.666667!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label392.Tag = ""
        Me.Label392.Text = "Requested Start Date"
        Me.Label392.Top = 2.208333!
        Me.Label392.Width = 1.135417!
        '
        'Label393
        '
        Me.Label393.Height = 0.15625!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 4.916667!
        Me.Label393.Name = "Label393"
        Me.Label393.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label393.Tag = ""
        Me.Label393.Text = "Effective Date"
        Me.Label393.Top = 2.208333!
        Me.Label393.Width = 1.635417!
        '
        'Label394
        '
        Me.Label394.Height = 0.15625!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 7.083333!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label394.Tag = ""
        Me.Label394.Text = "Program Number"
        Me.Label394.Top = 2.208333!
        Me.Label394.Width = 0.75!
        '
        'Text410
        '
        Me.Text410.DataField = "ProgramID"
        Me.Text410.Height = 0.1666667!
        Me.Text410.Left = 7.083333!
        Me.Text410.Name = "Text410"
        Me.Text410.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text410.Tag = ""
        Me.Text410.Text = "ProgramID"
        Me.Text410.Top = 2.375!
        Me.Text410.Width = 0.6666673!
        '
        'Box411
        '
        Me.Box411.BackColor = System.Drawing.Color.White
        Me.Box411.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box411.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box411.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box411.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box411.Height = 0.3326389!
        Me.Box411.Left = 2.625!
        Me.Box411.Name = "Box411"
        Me.Box411.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box411.Tag = ""
        Me.Box411.Top = 1.0!
        Me.Box411.Width = 0.75!
        '
        'Text145
        '
        Me.Text145.DataField = "SchoolTrack"
        Me.Text145.Height = 0.1666667!
        Me.Text145.Left = 6.458333!
        Me.Text145.Name = "Text145"
        Me.Text145.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap; ddo-wrap-mode: nowrap"
        Me.Text145.Tag = ""
        Me.Text145.Text = "SchoolTrack"
        Me.Text145.Top = 0.2916667!
        Me.Text145.Width = 1.416667!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildAge"
        Me.Text142.Height = 0.1666667!
        Me.Text142.Left = 3.5!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text142.Tag = ""
        Me.Text142.Text = "ChildAge"
        Me.Text142.Top = 0.2916667!
        Me.Text142.Width = 0.375!
        '
        'Text464
        '
        Me.Text464.Height = 0.1354167!
        Me.Text464.Left = 4.916667!
        Me.Text464.Name = "Text464"
        Me.Text464.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text464.Tag = ""
        Me.Text464.Text = Nothing
        Me.Text464.Top = 2.375!
        Me.Text464.Width = 1.666667!
        '
        'Box465
        '
        Me.Box465.BackColor = System.Drawing.Color.White
        Me.Box465.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Height = 0.875!
        Me.Box465.Left = 6.375!
        Me.Box465.Name = "Box465"
        Me.Box465.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box465.Tag = ""
        Me.Box465.Top = 1.333333!
        Me.Box465.Width = 0.5!
        '
        'Label467
        '
        Me.Label467.Height = 0.15625!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 6.375!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label467.Tag = ""
        Me.Label467.Text = "Chart"
        Me.Label467.Top = 1.572917!
        Me.Label467.Width = 0.3326389!
        '
        'Label469
        '
        Me.Label469.Height = 0.15625!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.375!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label469.Tag = ""
        Me.Label469.Text = "RMR"
        Me.Label469.Top = 2.0!
        Me.Label469.Width = 0.3326389!
        '
        'Label381
        '
        Me.Label381.Height = 0.125!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 6.375!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label381.Tag = ""
        Me.Label381.Text = "Rate"
        Me.Label381.Top = 0.5!
        Me.Label381.Width = 0.375!
        '
        'Label383
        '
        Me.Label383.Height = 0.15625!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 6.375!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label383.Tag = ""
        Me.Label383.Text = "Chart"
        Me.Label383.Top = 0.6979167!
        Me.Label383.Width = 0.3333333!
        '
        'Label385
        '
        Me.Label385.Height = 0.15625!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 6.375!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label385.Tag = ""
        Me.Label385.Text = "RMR"
        Me.Label385.Top = 1.052083!
        Me.Label385.Width = 0.3326389!
        '
        'Label470
        '
        Me.Label470.Height = 0.125!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 6.375!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label470.Tag = ""
        Me.Label470.Text = "Rate"
        Me.Label470.Top = 1.375!
        Me.Label470.Width = 0.375!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "UserName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.323!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Tan; color: Black; font-size: 8pt; font-weight: bold; text-alig" &
    "n: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "UserName"
        Me.TextBox1.Top = 0.947!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 1.541667!
        '
        'CheckBox17
        '
        Me.CheckBox17.Height = 0.2!
        Me.CheckBox17.Left = 6.708!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 1.549!
        Me.CheckBox17.Width = 0.187!
        '
        'CheckBox18
        '
        Me.CheckBox18.Height = 0.2!
        Me.CheckBox18.Left = 6.688!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 1.956!
        Me.CheckBox18.Width = 0.187!
        '
        'CheckBox19
        '
        Me.CheckBox19.Height = 0.2!
        Me.CheckBox19.Left = 6.688!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 1.031!
        Me.CheckBox19.Width = 0.187!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.2!
        Me.CheckBox20.Left = 6.688!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 0.675!
        Me.CheckBox20.Width = 0.187!
        '
        'CheckBox22
        '
        Me.CheckBox22.Height = 0.2!
        Me.CheckBox22.Left = 6.896!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = ""
        Me.CheckBox22.Top = 0.841!
        Me.CheckBox22.Width = 0.187!
        '
        'CheckBox21
        '
        Me.CheckBox21.Height = 0.2!
        Me.CheckBox21.Left = 6.896!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = ""
        Me.CheckBox21.Top = 0.666!
        Me.CheckBox21.Width = 0.187!
        '
        'CheckBox23
        '
        Me.CheckBox23.Height = 0.2!
        Me.CheckBox23.Left = 4.365!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = ""
        Me.CheckBox23.Top = 0.258!
        Me.CheckBox23.Width = 0.187!
        '
        'CheckBox24
        '
        Me.CheckBox24.Height = 0.2!
        Me.CheckBox24.Left = 3.938!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = ""
        Me.CheckBox24.Top = 0.258!
        Me.CheckBox24.Width = 0.187!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box471, Me.Box197, Me.Box198, Me.Box199, Me.Label206, Me.Label207, Me.Label397, Me.Box398, Me.Box399, Me.Box400, Me.Label401, Me.Label402, Me.Label403, Me.Label404, Me.Label405, Me.Label209, Me.Label212, Me.Label406, Me.Line407, Me.Line408, Me.Label395, Me.Text457, Me.Box472, Me.Label473, Me.CheckBox15, Me.CheckBox16})
        Me.ReportFooter1.Height = 1.135417!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Box471
        '
        Me.Box471.BackColor = System.Drawing.Color.White
        Me.Box471.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box471.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box471.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box471.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box471.Height = 0.2909722!
        Me.Box471.Left = 0.0!
        Me.Box471.Name = "Box471"
        Me.Box471.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box471.Tag = ""
        Me.Box471.Top = 0.4583333!
        Me.Box471.Width = 2.291667!
        '
        'Box197
        '
        Me.Box197.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box197.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box197.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box197.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box197.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box197.Height = 0.1659722!
        Me.Box197.Left = 0.0!
        Me.Box197.Name = "Box197"
        Me.Box197.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box197.Tag = ""
        Me.Box197.Top = 0.0!
        Me.Box197.Width = 7.875!
        '
        'Box198
        '
        Me.Box198.BackColor = System.Drawing.Color.White
        Me.Box198.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box198.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box198.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box198.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box198.Height = 0.2909722!
        Me.Box198.Left = 0.0!
        Me.Box198.Name = "Box198"
        Me.Box198.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box198.Tag = ""
        Me.Box198.Top = 0.1666667!
        Me.Box198.Width = 2.291667!
        '
        'Box199
        '
        Me.Box199.BackColor = System.Drawing.Color.White
        Me.Box199.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box199.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box199.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box199.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box199.Height = 0.2909722!
        Me.Box199.Left = 2.291667!
        Me.Box199.Name = "Box199"
        Me.Box199.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box199.Tag = ""
        Me.Box199.Top = 0.1666667!
        Me.Box199.Width = 1.041667!
        '
        'Label206
        '
        Me.Label206.Height = 0.1666667!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.02083333!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "SUBMITTED BY:"
        Me.Label206.Top = 0.1666667!
        Me.Label206.Width = 1.5!
        '
        'Label207
        '
        Me.Label207.Height = 0.1666667!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 2.3125!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Date"
        Me.Label207.Top = 0.1666667!
        Me.Label207.Width = 0.9166667!
        '
        'Label397
        '
        Me.Label397.Height = 0.1666667!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 0.0!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label397.Tag = ""
        Me.Label397.Text = "Other Information:"
        Me.Label397.Top = 0.0!
        Me.Label397.Width = 1.458333!
        '
        'Box398
        '
        Me.Box398.BackColor = System.Drawing.Color.White
        Me.Box398.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box398.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box398.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box398.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box398.Height = 0.2909722!
        Me.Box398.Left = 3.333333!
        Me.Box398.Name = "Box398"
        Me.Box398.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box398.Tag = ""
        Me.Box398.Top = 0.1666667!
        Me.Box398.Width = 2.833333!
        '
        'Box399
        '
        Me.Box399.BackColor = System.Drawing.Color.White
        Me.Box399.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Height = 0.2909722!
        Me.Box399.Left = 3.333333!
        Me.Box399.Name = "Box399"
        Me.Box399.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box399.Tag = ""
        Me.Box399.Top = 0.4583333!
        Me.Box399.Width = 2.833333!
        '
        'Box400
        '
        Me.Box400.BackColor = System.Drawing.Color.White
        Me.Box400.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box400.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box400.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box400.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box400.Height = 0.582639!
        Me.Box400.Left = 6.166667!
        Me.Box400.Name = "Box400"
        Me.Box400.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box400.Tag = ""
        Me.Box400.Top = 0.1666667!
        Me.Box400.Width = 1.708333!
        '
        'Label401
        '
        Me.Label401.Height = 0.15625!
        Me.Label401.HyperLink = Nothing
        Me.Label401.Left = 3.375!
        Me.Label401.Name = "Label401"
        Me.Label401.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label401.Tag = ""
        Me.Label401.Text = "Authorized Signature"
        Me.Label401.Top = 0.1659722!
        Me.Label401.Width = 1.09375!
        '
        'Label402
        '
        Me.Label402.Height = 0.1666667!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 5.208333!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label402.Tag = ""
        Me.Label402.Text = "Date"
        Me.Label402.Top = 0.1659722!
        Me.Label402.Width = 0.9166667!
        '
        'Label403
        '
        Me.Label403.Height = 0.15625!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 3.375!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label403.Tag = ""
        Me.Label403.Text = "Network Signature"
        Me.Label403.Top = 0.4576389!
        Me.Label403.Width = 1.09375!
        '
        'Label404
        '
        Me.Label404.Height = 0.1666667!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 5.208333!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label404.Tag = ""
        Me.Label404.Text = "Date"
        Me.Label404.Top = 0.4576389!
        Me.Label404.Width = 0.9166667!
        '
        'Label405
        '
        Me.Label405.Height = 0.2396667!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 6.208333!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label405.Tag = ""
        Me.Label405.Text = "INSTRUCTIONS (MUST BE APPROVED):"
        Me.Label405.Top = 0.2083333!
        Me.Label405.Width = 1.625!
        '
        'Label209
        '
        Me.Label209.Height = 0.104!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 6.448!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label209.Tag = ""
        Me.Label209.Text = "60+"
        Me.Label209.Top = 0.398!
        Me.Label209.Width = 0.71875!
        '
        'Label212
        '
        Me.Label212.Height = 0.15625!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 6.447917!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label212.Tag = ""
        Me.Label212.Text = "CHANGE OVER 30 DAYS"
        Me.Label212.Top = 0.5520833!
        Me.Label212.Width = 1.375!
        '
        'Label406
        '
        Me.Label406.Height = 0.1666667!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.04166668!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label406.Tag = ""
        Me.Label406.Text = "NOTES:"
        Me.Label406.Top = 0.7916667!
        Me.Label406.Width = 0.4583333!
        '
        'Line407
        '
        Me.Line407.Height = 0.0!
        Me.Line407.Left = 0.5833333!
        Me.Line407.LineWeight = 0.0!
        Me.Line407.Name = "Line407"
        Me.Line407.Tag = ""
        Me.Line407.Top = 0.9583333!
        Me.Line407.Width = 7.208333!
        Me.Line407.X1 = 0.5833333!
        Me.Line407.X2 = 7.791667!
        Me.Line407.Y1 = 0.9583333!
        Me.Line407.Y2 = 0.9583333!
        '
        'Line408
        '
        Me.Line408.Height = 0.0!
        Me.Line408.Left = 0.08333334!
        Me.Line408.LineWeight = 0.0!
        Me.Line408.Name = "Line408"
        Me.Line408.Tag = ""
        Me.Line408.Top = 1.135417!
        Me.Line408.Width = 7.708333!
        Me.Line408.X1 = 0.08333334!
        Me.Line408.X2 = 7.791667!
        Me.Line408.Y1 = 1.135417!
        Me.Line408.Y2 = 1.135417!
        '
        'Label395
        '
        Me.Label395.Height = 0.15625!
        Me.Label395.HyperLink = Nothing
        Me.Label395.Left = 0.02083333!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label395.Tag = ""
        Me.Label395.Text = "CONTRACTED BY (full name)"
        Me.Label395.Top = 0.4791667!
        Me.Label395.Width = 1.333333!
        '
        'Text457
        '
        Me.Text457.DataField = "UserName"
        Me.Text457.Height = 0.1666667!
        Me.Text457.Left = 0.08333334!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "UserName"
        Me.Text457.Top = 0.2916667!
        Me.Text457.Width = 1.541667!
        '
        'Box472
        '
        Me.Box472.BackColor = System.Drawing.Color.White
        Me.Box472.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Height = 0.2909722!
        Me.Box472.Left = 2.291667!
        Me.Box472.Name = "Box472"
        Me.Box472.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box472.Tag = ""
        Me.Box472.Top = 0.4583333!
        Me.Box472.Width = 1.041667!
        '
        'Label473
        '
        Me.Label473.Height = 0.1666667!
        Me.Label473.HyperLink = Nothing
        Me.Label473.Left = 2.3125!
        Me.Label473.Name = "Label473"
        Me.Label473.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label473.Tag = ""
        Me.Label473.Text = "Date"
        Me.Label473.Top = 0.4583333!
        Me.Label473.Width = 0.9166667!
        '
        'CheckBox15
        '
        Me.CheckBox15.Height = 0.2!
        Me.CheckBox15.Left = 6.25!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 0.549!
        Me.CheckBox15.Width = 0.187!
        '
        'CheckBox16
        '
        Me.CheckBox16.Height = 0.2!
        Me.CheckBox16.Left = 6.25!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 0.364!
        Me.CheckBox16.Width = 0.187!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box422, Me.Text251, Me.Box443, Me.Label76, Me.Box442, Me.Box441, Me.Box440, Me.Box438, Me.Box435, Me.Box436, Me.Box437, Me.Box433, Me.Box430, Me.Box428, Me.Box429, Me.Box427, Me.Box426, Me.Box423, Me.Box424, Me.Box425, Me.Box318, Me.Box258, Me.Label259, Me.Label264, Me.Box265, Me.Label267, Me.Label270, Me.Label272, Me.Box252, Me.Label68, Me.Label65, Me.txtFamilyID, Me.Label69, Me.txtPrimaryFirstName, Me.Label70, Me.Label73, Me.Label74, Me.Label75, Me.Text77, Me.Text78, Me.Text80, Me.Text81, Me.Label83, Me.Label96, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Label108, Me.Label109, Me.Text111, Me.Text112, Me.Text113, Me.txtFamilyAddress, Me.txtProvider, Me.Label238, Me.Label241, Me.Label243, Me.Label245, Me.Label248, Me.Text249, Me.Text250, Me.Text280, Me.Line281, Me.Line282, Me.Line283, Me.Box284, Me.Box285, Me.Label288, Me.Label292, Me.Label295, Me.Label300, Me.Label303, Me.Label305, Me.Label307, Me.Label310, Me.Label311, Me.Label313, Me.Label315, Me.Label317, Me.Label257, Me.Text279, Me.Label319, Me.Label110, Me.Box439, Me.Label71, Me.Text79, Me.Line446, Me.Text454, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.Label261, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox10, Me.CheckBox14, Me.CheckBox25, Me.CheckBox26, Me.CheckBox27, Me.CheckBox28, Me.CheckBox29, Me.CheckBox30, Me.CheckBox9, Me.CheckBox31})
        Me.GroupHeader.DataField = "FamilyID"
        Me.GroupHeader.Height = 3.416667!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'Box422
        '
        Me.Box422.BackColor = System.Drawing.Color.White
        Me.Box422.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box422.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box422.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box422.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box422.Height = 0.2916667!
        Me.Box422.Left = 0.7083333!
        Me.Box422.Name = "Box422"
        Me.Box422.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box422.Tag = ""
        Me.Box422.Top = 2.791667!
        Me.Box422.Width = 3.5!
        '
        'Text251
        '
        Me.Text251.DataField = "ProviderName"
        Me.Text251.Height = 0.1666667!
        Me.Text251.Left = 0.7083333!
        Me.Text251.Name = "Text251"
        Me.Text251.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text251.Tag = ""
        Me.Text251.Text = "ProviderName"
        Me.Text251.Top = 2.916667!
        Me.Text251.Width = 3.458333!
        '
        'Box443
        '
        Me.Box443.BackColor = System.Drawing.Color.White
        Me.Box443.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box443.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box443.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box443.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box443.Height = 0.2916667!
        Me.Box443.Left = 6.916667!
        Me.Box443.Name = "Box443"
        Me.Box443.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box443.Tag = ""
        Me.Box443.Top = 2.0!
        Me.Box443.Width = 0.9583333!
        '
        'Label76
        '
        Me.Label76.Height = 0.125!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 6.90625!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label76.Tag = ""
        Me.Label76.Text = " Zip"
        Me.Label76.Top = 2.0!
        Me.Label76.Width = 0.4576389!
        '
        'Box442
        '
        Me.Box442.BackColor = System.Drawing.Color.White
        Me.Box442.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Height = 0.2916667!
        Me.Box442.Left = 6.458333!
        Me.Box442.Name = "Box442"
        Me.Box442.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box442.Tag = ""
    End Sub

End Class
