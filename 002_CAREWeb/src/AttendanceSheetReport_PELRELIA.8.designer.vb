Partial Public Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport


    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Text1695
        '
        Me.Text1695.Height = 0.25!
        Me.Text1695.Left = 7.489583!
        Me.Text1695.Name = "Text1695"
        Me.Text1695.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1695.Tag = ""
        Me.Text1695.Text = Nothing
        Me.Text1695.Top = 2.833333!
        Me.Text1695.Width = 0.8958333!
        '
        'Text1696
        '
        Me.Text1696.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1696.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1696.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1696.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1696.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1696.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1696.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1696.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1696.Height = 0.25!
        Me.Text1696.Left = 7.489583!
        Me.Text1696.Name = "Text1696"
        Me.Text1696.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1696.Tag = ""
        Me.Text1696.Text = Nothing
        Me.Text1696.Top = 3.135417!
        Me.Text1696.Width = 0.8958333!
        '
        'Text1697
        '
        Me.Text1697.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1697.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1697.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1697.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1697.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1697.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1697.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1697.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1697.Height = 0.25!
        Me.Text1697.Left = 7.489583!
        Me.Text1697.Name = "Text1697"
        Me.Text1697.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1697.Tag = ""
        Me.Text1697.Text = Nothing
        Me.Text1697.Top = 3.429861!
        Me.Text1697.Width = 0.8958333!
        '
        'Text1698
        '
        Me.Text1698.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1698.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1698.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1698.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1698.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1698.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1698.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1698.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1698.Height = 0.25!
        Me.Text1698.Left = 7.489583!
        Me.Text1698.Name = "Text1698"
        Me.Text1698.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1698.Tag = ""
        Me.Text1698.Text = Nothing
        Me.Text1698.Top = 3.71875!
        Me.Text1698.Width = 0.8958333!
        '
        'Text1699
        '
        Me.Text1699.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1699.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1699.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1699.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1699.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1699.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1699.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1699.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1699.Height = 0.25!
        Me.Text1699.Left = 7.489583!
        Me.Text1699.Name = "Text1699"
        Me.Text1699.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1699.Tag = ""
        Me.Text1699.Text = Nothing
        Me.Text1699.Top = 4.020833!
        Me.Text1699.Width = 0.8958333!
        '
        'Text1700
        '
        Me.Text1700.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1700.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1700.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1700.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1700.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1700.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1700.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1700.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1700.Height = 0.25!
        Me.Text1700.Left = 7.489583!
        Me.Text1700.Name = "Text1700"
        Me.Text1700.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1700.Tag = ""
        Me.Text1700.Text = Nothing
        Me.Text1700.Top = 4.322917!
        Me.Text1700.Width = 0.8958333!
        '
        'Text1701
        '
        Me.Text1701.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1701.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1701.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1701.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1701.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1701.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1701.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1701.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1701.Height = 0.25!
        Me.Text1701.Left = 7.489583!
        Me.Text1701.Name = "Text1701"
        Me.Text1701.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1701.Tag = ""
        Me.Text1701.Text = Nothing
        Me.Text1701.Top = 4.625!
        Me.Text1701.Width = 0.8958333!
        '
        'Text1702
        '
        Me.Text1702.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1702.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1702.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1702.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1702.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1702.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1702.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1702.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1702.Height = 0.25!
        Me.Text1702.Left = 8.4375!
        Me.Text1702.Name = "Text1702"
        Me.Text1702.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1702.Tag = ""
        Me.Text1702.Text = Nothing
        Me.Text1702.Top = 1.041667!
        Me.Text1702.Width = 0.8958333!
        '
        'Text1703
        '
        Me.Text1703.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1703.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1703.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1703.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1703.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1703.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1703.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1703.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1703.Height = 0.25!
        Me.Text1703.Left = 8.4375!
        Me.Text1703.Name = "Text1703"
        Me.Text1703.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1703.Tag = ""
        Me.Text1703.Text = Nothing
        Me.Text1703.Top = 1.333333!
        Me.Text1703.Width = 0.8958333!
        '
        'Text1704
        '
        Me.Text1704.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1704.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1704.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1704.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1704.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1704.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1704.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1704.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1704.Height = 0.25!
        Me.Text1704.Left = 8.4375!
        Me.Text1704.Name = "Text1704"
        Me.Text1704.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1704.Tag = ""
        Me.Text1704.Text = Nothing
        Me.Text1704.Top = 1.625!
        Me.Text1704.Width = 0.8958333!
        '
        'Text1705
        '
        Me.Text1705.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1705.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1705.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1705.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1705.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1705.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1705.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1705.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1705.Height = 0.25!
        Me.Text1705.Left = 8.4375!
        Me.Text1705.Name = "Text1705"
        Me.Text1705.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1705.Tag = ""
        Me.Text1705.Text = Nothing
        Me.Text1705.Top = 1.927083!
        Me.Text1705.Width = 0.8958333!
        '
        'Text1706
        '
        Me.Text1706.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1706.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1706.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1706.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1706.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1706.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1706.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1706.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1706.Height = 0.25!
        Me.Text1706.Left = 8.4375!
        Me.Text1706.Name = "Text1706"
        Me.Text1706.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1706.Tag = ""
        Me.Text1706.Text = Nothing
        Me.Text1706.Top = 2.229861!
        Me.Text1706.Width = 0.8958333!
        '
        'Text1707
        '
        Me.Text1707.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1707.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1707.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1707.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1707.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1707.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1707.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1707.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1707.Height = 0.25!
        Me.Text1707.Left = 8.4375!
        Me.Text1707.Name = "Text1707"
        Me.Text1707.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1707.Tag = ""
        Me.Text1707.Text = Nothing
        Me.Text1707.Top = 2.541667!
        Me.Text1707.Width = 0.8958333!
        '
        'Text1708
        '
        Me.Text1708.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1708.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1708.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1708.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1708.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1708.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1708.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1708.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1708.Height = 0.25!
        Me.Text1708.Left = 8.4375!
        Me.Text1708.Name = "Text1708"
        Me.Text1708.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1708.Tag = ""
        Me.Text1708.Text = Nothing
        Me.Text1708.Top = 2.833333!
        Me.Text1708.Width = 0.8958333!
        '
        'Text1709
        '
        Me.Text1709.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1709.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1709.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1709.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1709.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1709.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1709.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1709.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1709.Height = 0.25!
        Me.Text1709.Left = 8.4375!
        Me.Text1709.Name = "Text1709"
        Me.Text1709.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1709.Tag = ""
        Me.Text1709.Text = Nothing
        Me.Text1709.Top = 3.135417!
        Me.Text1709.Width = 0.8958333!
        '
        'Text1710
        '
        Me.Text1710.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1710.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1710.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1710.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1710.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1710.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1710.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1710.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1710.Height = 0.25!
        Me.Text1710.Left = 8.4375!
        Me.Text1710.Name = "Text1710"
        Me.Text1710.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1710.Tag = ""
        Me.Text1710.Text = Nothing
        Me.Text1710.Top = 3.429861!
        Me.Text1710.Width = 0.8958333!
        '
        'Text1711
        '
        Me.Text1711.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1711.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1711.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1711.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1711.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1711.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1711.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1711.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1711.Height = 0.25!
        Me.Text1711.Left = 8.4375!
        Me.Text1711.Name = "Text1711"
        Me.Text1711.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1711.Tag = ""
        Me.Text1711.Text = Nothing
        Me.Text1711.Top = 3.71875!
        Me.Text1711.Width = 0.8958333!
        '
        'Text1712
        '
        Me.Text1712.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1712.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1712.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1712.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1712.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1712.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1712.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1712.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1712.Height = 0.25!
        Me.Text1712.Left = 8.4375!
        Me.Text1712.Name = "Text1712"
        Me.Text1712.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1712.Tag = ""
        Me.Text1712.Text = Nothing
        Me.Text1712.Top = 4.020833!
        Me.Text1712.Width = 0.8958333!
        '
        'Text1713
        '
        Me.Text1713.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1713.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1713.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1713.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1713.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1713.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1713.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1713.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1713.Height = 0.25!
        Me.Text1713.Left = 8.4375!
        Me.Text1713.Name = "Text1713"
        Me.Text1713.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1713.Tag = ""
        Me.Text1713.Text = Nothing
        Me.Text1713.Top = 4.322917!
        Me.Text1713.Width = 0.8958333!
        '
        'Text1714
        '
        Me.Text1714.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1714.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1714.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1714.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1714.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1714.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1714.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1714.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1714.Height = 0.25!
        Me.Text1714.Left = 8.4375!
        Me.Text1714.Name = "Text1714"
        Me.Text1714.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1714.Tag = ""
        Me.Text1714.Text = Nothing
        Me.Text1714.Top = 4.625!
        Me.Text1714.Width = 0.8958333!
        '
        'Text1715
        '
        Me.Text1715.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1715.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1715.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1715.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1715.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1715.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1715.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1715.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1715.Height = 0.25!
        Me.Text1715.Left = 9.416667!
        Me.Text1715.Name = "Text1715"
        Me.Text1715.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1715.Tag = ""
        Me.Text1715.Text = Nothing
        Me.Text1715.Top = 1.041667!
        Me.Text1715.Width = 1.0!
        '
        'Text1716
        '
        Me.Text1716.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1716.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1716.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1716.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1716.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1716.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1716.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1716.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1716.Height = 0.25!
        Me.Text1716.Left = 9.416667!
        Me.Text1716.Name = "Text1716"
        Me.Text1716.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1716.Tag = ""
        Me.Text1716.Text = Nothing
        Me.Text1716.Top = 1.333333!
        Me.Text1716.Width = 1.0!
        '
        'Text1717
        '
        Me.Text1717.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1717.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1717.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1717.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1717.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1717.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1717.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1717.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1717.Height = 0.25!
        Me.Text1717.Left = 9.416667!
        Me.Text1717.Name = "Text1717"
        Me.Text1717.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1717.Tag = ""
        Me.Text1717.Text = Nothing
        Me.Text1717.Top = 1.625!
        Me.Text1717.Width = 1.0!
        '
        'Text1718
        '
        Me.Text1718.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1718.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1718.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1718.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1718.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1718.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1718.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1718.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1718.Height = 0.25!
        Me.Text1718.Left = 9.416667!
        Me.Text1718.Name = "Text1718"
        Me.Text1718.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1718.Tag = ""
        Me.Text1718.Text = Nothing
        Me.Text1718.Top = 1.927083!
        Me.Text1718.Width = 1.0!
        '
        'Text1719
        '
        Me.Text1719.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1719.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1719.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1719.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1719.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1719.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1719.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1719.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1719.Height = 0.25!
        Me.Text1719.Left = 9.416667!
        Me.Text1719.Name = "Text1719"
        Me.Text1719.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1719.Tag = ""
        Me.Text1719.Text = Nothing
        Me.Text1719.Top = 2.229861!
        Me.Text1719.Width = 1.0!
        '
        'Text1720
        '
        Me.Text1720.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1720.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1720.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1720.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1720.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1720.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1720.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1720.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1720.Height = 0.25!
        Me.Text1720.Left = 9.416667!
        Me.Text1720.Name = "Text1720"
        Me.Text1720.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1720.Tag = ""
        Me.Text1720.Text = Nothing
        Me.Text1720.Top = 2.541667!
        Me.Text1720.Width = 1.0!
        '
        'Text1721
        '
        Me.Text1721.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1721.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1721.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1721.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1721.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1721.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1721.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1721.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1721.Height = 0.25!
        Me.Text1721.Left = 9.416667!
        Me.Text1721.Name = "Text1721"
        Me.Text1721.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1721.Tag = ""
        Me.Text1721.Text = Nothing
        Me.Text1721.Top = 2.833333!
        Me.Text1721.Width = 1.0!
        '
        'Text1722
        '
        Me.Text1722.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1722.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1722.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1722.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1722.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1722.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1722.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1722.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1722.Height = 0.25!
        Me.Text1722.Left = 9.416667!
        Me.Text1722.Name = "Text1722"
        Me.Text1722.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1722.Tag = ""
        Me.Text1722.Text = Nothing
        Me.Text1722.Top = 3.135417!
        Me.Text1722.Width = 1.0!
        '
        'Text1723
        '
        Me.Text1723.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1723.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1723.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1723.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1723.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1723.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1723.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1723.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1723.Height = 0.25!
        Me.Text1723.Left = 9.416667!
        Me.Text1723.Name = "Text1723"
        Me.Text1723.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1723.Tag = ""
        Me.Text1723.Text = Nothing
        Me.Text1723.Top = 3.429861!
        Me.Text1723.Width = 1.0!
        '
        'Text1724
        '
        Me.Text1724.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1724.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1724.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1724.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1724.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1724.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1724.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1724.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1724.Height = 0.25!
        Me.Text1724.Left = 9.416667!
        Me.Text1724.Name = "Text1724"
        Me.Text1724.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1724.Tag = ""
        Me.Text1724.Text = Nothing
        Me.Text1724.Top = 3.71875!
        Me.Text1724.Width = 1.0!
        '
        'Text1725
        '
        Me.Text1725.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1725.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1725.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1725.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1725.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1725.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1725.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1725.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1725.Height = 0.25!
        Me.Text1725.Left = 9.416667!
        Me.Text1725.Name = "Text1725"
        Me.Text1725.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1725.Tag = ""
        Me.Text1725.Text = Nothing
        Me.Text1725.Top = 4.020833!
        Me.Text1725.Width = 1.0!
        '
        'Text1726
        '
        Me.Text1726.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1726.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1726.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1726.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1726.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1726.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1726.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1726.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1726.Height = 0.25!
        Me.Text1726.Left = 9.416667!
        Me.Text1726.Name = "Text1726"
    End Sub

End Class
