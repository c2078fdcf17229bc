Partial Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Text1527.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1527.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1527.Height = 0.25!
        Me.Text1527.Left = 1.28125!
        Me.Text1527.Name = "Text1527"
        Me.Text1527.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1527.Tag = ""
        Me.Text1527.Text = Nothing
        Me.Text1527.Top = 5.833333!
        Me.Text1527.Width = 0.8958333!
        '
        'Text1528
        '
        Me.Text1528.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1528.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1528.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1528.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1528.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Height = 0.25!
        Me.Text1528.Left = 1.28125!
        Me.Text1528.Name = "Text1528"
        Me.Text1528.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1528.Tag = ""
        Me.Text1528.Text = Nothing
        Me.Text1528.Top = 6.135417!
        Me.Text1528.Width = 0.8958333!
        '
        'Text1529
        '
        Me.Text1529.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1529.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1529.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1529.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1529.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Height = 0.25!
        Me.Text1529.Left = 2.25!
        Me.Text1529.Name = "Text1529"
        Me.Text1529.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1529.Tag = ""
        Me.Text1529.Text = Nothing
        Me.Text1529.Top = 1.041667!
        Me.Text1529.Width = 0.8958333!
        '
        'Text1530
        '
        Me.Text1530.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Height = 0.25!
        Me.Text1530.Left = 2.25!
        Me.Text1530.Name = "Text1530"
        Me.Text1530.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1530.Tag = ""
        Me.Text1530.Text = Nothing
        Me.Text1530.Top = 1.333333!
        Me.Text1530.Width = 0.8958333!
        '
        'Text1531
        '
        Me.Text1531.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1531.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1531.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1531.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1531.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Height = 0.25!
        Me.Text1531.Left = 2.25!
        Me.Text1531.Name = "Text1531"
        Me.Text1531.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1531.Tag = ""
        Me.Text1531.Text = Nothing
        Me.Text1531.Top = 1.625!
        Me.Text1531.Width = 0.8958333!
        '
        'Text1532
        '
        Me.Text1532.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1532.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1532.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1532.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1532.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Height = 0.25!
        Me.Text1532.Left = 2.25!
        Me.Text1532.Name = "Text1532"
        Me.Text1532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1532.Tag = ""
        Me.Text1532.Text = Nothing
        Me.Text1532.Top = 1.927083!
        Me.Text1532.Width = 0.8958333!
        '
        'Text1533
        '
        Me.Text1533.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1533.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1533.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1533.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1533.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1533.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1533.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1533.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1533.Height = 0.25!
        Me.Text1533.Left = 2.25!
        Me.Text1533.Name = "Text1533"
        Me.Text1533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1533.Tag = ""
        Me.Text1533.Text = Nothing
        Me.Text1533.Top = 2.229861!
        Me.Text1533.Width = 0.8958333!
        '
        'Text1534
        '
        Me.Text1534.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1534.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1534.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1534.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1534.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1534.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1534.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1534.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1534.Height = 0.25!
        Me.Text1534.Left = 2.25!
        Me.Text1534.Name = "Text1534"
        Me.Text1534.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1534.Tag = ""
        Me.Text1534.Text = Nothing
        Me.Text1534.Top = 2.541667!
        Me.Text1534.Width = 0.8958333!
        '
        'Text1535
        '
        Me.Text1535.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1535.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1535.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1535.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1535.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1535.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1535.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1535.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1535.Height = 0.25!
        Me.Text1535.Left = 2.25!
        Me.Text1535.Name = "Text1535"
        Me.Text1535.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1535.Tag = ""
        Me.Text1535.Text = Nothing
        Me.Text1535.Top = 2.833333!
        Me.Text1535.Width = 0.8958333!
        '
        'Text1536
        '
        Me.Text1536.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1536.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1536.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1536.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1536.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1536.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1536.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1536.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1536.Height = 0.25!
        Me.Text1536.Left = 2.25!
        Me.Text1536.Name = "Text1536"
        Me.Text1536.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1536.Tag = ""
        Me.Text1536.Text = Nothing
        Me.Text1536.Top = 3.135417!
        Me.Text1536.Width = 0.8958333!
        '
        'Text1537
        '
        Me.Text1537.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1537.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1537.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1537.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1537.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1537.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1537.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1537.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1537.Height = 0.25!
        Me.Text1537.Left = 2.25!
        Me.Text1537.Name = "Text1537"
        Me.Text1537.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1537.Tag = ""
        Me.Text1537.Text = Nothing
        Me.Text1537.Top = 3.429861!
        Me.Text1537.Width = 0.8958333!
        '
        'Text1538
        '
        Me.Text1538.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1538.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1538.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1538.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1538.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1538.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1538.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1538.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1538.Height = 0.25!
        Me.Text1538.Left = 2.25!
        Me.Text1538.Name = "Text1538"
        Me.Text1538.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1538.Tag = ""
        Me.Text1538.Text = Nothing
        Me.Text1538.Top = 3.71875!
        Me.Text1538.Width = 0.8958333!
        '
        'Text1539
        '
        Me.Text1539.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1539.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1539.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1539.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1539.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1539.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1539.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1539.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1539.Height = 0.25!
        Me.Text1539.Left = 2.25!
        Me.Text1539.Name = "Text1539"
        Me.Text1539.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1539.Tag = ""
        Me.Text1539.Text = Nothing
        Me.Text1539.Top = 4.020833!
        Me.Text1539.Width = 0.8958333!
        '
        'Text1540
        '
        Me.Text1540.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1540.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1540.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1540.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1540.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1540.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1540.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1540.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1540.Height = 0.25!
        Me.Text1540.Left = 2.25!
        Me.Text1540.Name = "Text1540"
        Me.Text1540.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1540.Tag = ""
        Me.Text1540.Text = Nothing
        Me.Text1540.Top = 4.322917!
        Me.Text1540.Width = 0.8958333!
        '
        'Text1541
        '
        Me.Text1541.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1541.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1541.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1541.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1541.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1541.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1541.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1541.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1541.Height = 0.25!
        Me.Text1541.Left = 2.25!
        Me.Text1541.Name = "Text1541"
        Me.Text1541.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1541.Tag = ""
        Me.Text1541.Text = Nothing
        Me.Text1541.Top = 4.625!
        Me.Text1541.Width = 0.8958333!
        '
        'Text1542
        '
        Me.Text1542.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1542.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1542.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1542.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1542.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1542.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1542.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1542.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1542.Height = 0.25!
        Me.Text1542.Left = 2.25!
        Me.Text1542.Name = "Text1542"
        Me.Text1542.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1542.Tag = ""
        Me.Text1542.Text = Nothing
        Me.Text1542.Top = 4.927083!
        Me.Text1542.Width = 0.8958333!
        '
        'Text1543
        '
        Me.Text1543.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1543.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1543.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1543.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1543.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1543.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1543.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1543.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1543.Height = 0.25!
        Me.Text1543.Left = 2.25!
        Me.Text1543.Name = "Text1543"
        Me.Text1543.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1543.Tag = ""
        Me.Text1543.Text = Nothing
        Me.Text1543.Top = 5.229167!
        Me.Text1543.Width = 0.8958333!
        '
        'Text1544
        '
        Me.Text1544.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Height = 0.25!
        Me.Text1544.Left = 2.25!
        Me.Text1544.Name = "Text1544"
        Me.Text1544.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1544.Tag = ""
        Me.Text1544.Text = Nothing
        Me.Text1544.Top = 5.53125!
        Me.Text1544.Width = 0.8958333!
        '
        'Text1545
        '
        Me.Text1545.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1545.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1545.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1545.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1545.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1545.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1545.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1545.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1545.Height = 0.25!
        Me.Text1545.Left = 2.25!
        Me.Text1545.Name = "Text1545"
        Me.Text1545.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1545.Tag = ""
        Me.Text1545.Text = Nothing
        Me.Text1545.Top = 5.833333!
        Me.Text1545.Width = 0.8958333!
        '
        'Text1546
        '
        Me.Text1546.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1546.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1546.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1546.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1546.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Height = 0.25!
        Me.Text1546.Left = 2.25!
        Me.Text1546.Name = "Text1546"
        Me.Text1546.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1546.Tag = ""
        Me.Text1546.Text = Nothing
        Me.Text1546.Top = 6.135417!
        Me.Text1546.Width = 0.8958333!
        '
        'Text1547
        '
        Me.Text1547.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1547.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1547.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1547.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1547.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1547.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1547.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1547.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1547.Height = 0.25!
        Me.Text1547.Left = 3.197917!
        Me.Text1547.Name = "Text1547"
        Me.Text1547.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1547.Tag = ""
        Me.Text1547.Text = Nothing
        Me.Text1547.Top = 1.041667!
        Me.Text1547.Width = 0.8958333!
        '
        'Text1548
        '
        Me.Text1548.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1548.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1548.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1548.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1548.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1548.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1548.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1548.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1548.Height = 0.25!
        Me.Text1548.Left = 3.197917!
        Me.Text1548.Name = "Text1548"
        Me.Text1548.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1548.Tag = ""
        Me.Text1548.Text = Nothing
        Me.Text1548.Top = 1.333333!
        Me.Text1548.Width = 0.8958333!
        '
        'Text1549
        '
        Me.Text1549.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1549.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1549.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1549.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1549.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1549.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1549.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1549.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1549.Height = 0.25!
        Me.Text1549.Left = 3.197917!
        Me.Text1549.Name = "Text1549"
        Me.Text1549.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1549.Tag = ""
        Me.Text1549.Text = Nothing
        Me.Text1549.Top = 1.625!
        Me.Text1549.Width = 0.8958333!
        '
        'Text1550
        '
        Me.Text1550.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1550.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1550.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1550.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1550.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1550.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1550.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1550.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1550.Height = 0.25!
        Me.Text1550.Left = 3.197917!
        Me.Text1550.Name = "Text1550"
        Me.Text1550.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1550.Tag = ""
        Me.Text1550.Text = Nothing
        Me.Text1550.Top = 1.927083!
        Me.Text1550.Width = 0.8958333!
        '
        'Text1551
        '
        Me.Text1551.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1551.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1551.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1551.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1551.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1551.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1551.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1551.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1551.Height = 0.25!
        Me.Text1551.Left = 3.197917!
        Me.Text1551.Name = "Text1551"
        Me.Text1551.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1551.Tag = ""
        Me.Text1551.Text = Nothing
        Me.Text1551.Top = 2.229861!
        Me.Text1551.Width = 0.8958333!
        '
        'Text1552
        '
        Me.Text1552.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1552.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1552.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1552.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1552.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1552.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1552.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1552.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1552.Height = 0.25!
        Me.Text1552.Left = 3.197917!
        Me.Text1552.Name = "Text1552"
        Me.Text1552.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1552.Tag = ""
        Me.Text1552.Text = Nothing
        Me.Text1552.Top = 2.541667!
        Me.Text1552.Width = 0.8958333!
        '
        'Text1553
        '
        Me.Text1553.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1553.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1553.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1553.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1553.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1553.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1553.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1553.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1553.Height = 0.25!
        Me.Text1553.Left = 3.197917!
        Me.Text1553.Name = "Text1553"
        Me.Text1553.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1553.Tag = ""
        Me.Text1553.Text = Nothing
        Me.Text1553.Top = 2.833333!
        Me.Text1553.Width = 0.8958333!
        '
        'Text1554
        '
        Me.Text1554.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1554.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1554.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1554.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1554.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1554.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1554.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1554.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1554.Height = 0.25!
        Me.Text1554.Left = 3.197917!
        Me.Text1554.Name = "Text1554"
        Me.Text1554.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1554.Tag = ""
        Me.Text1554.Text = Nothing
        Me.Text1554.Top = 3.135417!
        Me.Text1554.Width = 0.8958333!
        '
        'Text1555
        '
        Me.Text1555.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1555.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1555.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1555.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1555.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1555.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1555.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1555.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1555.Height = 0.25!
        Me.Text1555.Left = 3.197917!
        Me.Text1555.Name = "Text1555"
        Me.Text1555.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1555.Tag = ""
        Me.Text1555.Text = Nothing
        Me.Text1555.Top = 3.429861!
        Me.Text1555.Width = 0.8958333!
        '
        'Text1556
        '
        Me.Text1556.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1556.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1556.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1556.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1556.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1556.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1556.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1556.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1556.Height = 0.25!
        Me.Text1556.Left = 3.197917!
        Me.Text1556.Name = "Text1556"
        Me.Text1556.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1556.Tag = ""
        Me.Text1556.Text = Nothing
        Me.Text1556.Top = 3.71875!
        Me.Text1556.Width = 0.8958333!
        '
        'Text1557
        '
        Me.Text1557.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1557.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1557.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1557.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1557.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1557.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1557.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1557.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1557.Height = 0.25!
        Me.Text1557.Left = 3.197917!
        Me.Text1557.Name = "Text1557"
        Me.Text1557.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1557.Tag = ""
        Me.Text1557.Text = Nothing
        Me.Text1557.Top = 4.020833!
        Me.Text1557.Width = 0.8958333!
        '
        'Text1558
        '
        Me.Text1558.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1558.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1558.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1558.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1558.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1558.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1558.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))

    End Sub

End Class
