Partial Public Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_PELRELIA))
        Me.Text1726.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1726.Tag = ""
        Me.Text1726.Text = Nothing
        Me.Text1726.Top = 4.322917!
        Me.Text1726.Width = 1.0!
        Me.Text1727.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1727.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1727.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1727.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1727.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1727.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1727.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1727.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1727.Height = 0.25!
        Me.Text1727.Left = 9.416667!
        Me.Text1727.Name = "Text1727"
        Me.Text1727.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1727.Tag = ""
        Me.Text1727.Text = Nothing
        Me.Text1727.Top = 4.625!
        Me.Text1727.Width = 1.0!
        Me.Text1728.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1728.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1728.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1728.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1728.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1728.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1728.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1728.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1728.Height = 0.25!
        Me.Text1728.Left = 0.04166668!
        Me.Text1728.Name = "Text1728"
        Me.Text1728.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1728.Tag = ""
        Me.Text1728.Text = "6"
        Me.Text1728.Top = 2.541667!
        Me.Text1728.Width = 0.2604167!
        Me.Text1729.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1729.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1729.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1729.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1729.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1729.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1729.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1729.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1729.Height = 0.25!
        Me.Text1729.Left = 0.04166668!
        Me.Text1729.Name = "Text1729"
        Me.Text1729.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1729.Tag = ""
        Me.Text1729.Text = "7"
        Me.Text1729.Top = 2.822917!
        Me.Text1729.Width = 0.2604167!
        Me.Text1730.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1730.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1730.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1730.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1730.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1730.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1730.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1730.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1730.Height = 0.25!
        Me.Text1730.Left = 0.04166668!
        Me.Text1730.Name = "Text1730"
        Me.Text1730.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1730.Tag = ""
        Me.Text1730.Text = "8"
        Me.Text1730.Top = 3.125!
        Me.Text1730.Width = 0.2604167!
        Me.Text1731.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1731.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1731.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1731.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1731.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1731.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1731.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1731.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1731.Height = 0.25!
        Me.Text1731.Left = 0.04166668!
        Me.Text1731.Name = "Text1731"
        Me.Text1731.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1731.Tag = ""
        Me.Text1731.Text = "9"
        Me.Text1731.Top = 3.429861!
        Me.Text1731.Width = 0.2604167!
        Me.Text1732.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1732.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1732.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1732.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1732.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1732.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1732.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1732.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1732.Height = 0.25!
        Me.Text1732.Left = 0.04166668!
        Me.Text1732.Name = "Text1732"
        Me.Text1732.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1732.Tag = ""
        Me.Text1732.Text = "10"
        Me.Text1732.Top = 3.71875!
        Me.Text1732.Width = 0.2604167!
        Me.Text1733.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1733.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1733.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1733.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1733.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1733.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1733.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1733.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1733.Height = 0.25!
        Me.Text1733.Left = 0.04166668!
        Me.Text1733.Name = "Text1733"
        Me.Text1733.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1733.Tag = ""
        Me.Text1733.Text = "11"
        Me.Text1733.Top = 4.03125!
        Me.Text1733.Width = 0.2604167!
        Me.Text1734.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1734.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1734.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1734.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1734.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1734.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1734.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1734.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1734.Height = 0.25!
        Me.Text1734.Left = 0.04166668!
        Me.Text1734.Name = "Text1734"
        Me.Text1734.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1734.Tag = ""
        Me.Text1734.Text = "12"
        Me.Text1734.Top = 4.333333!
        Me.Text1734.Width = 0.2604167!
        Me.Text1735.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1735.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1735.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1735.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1735.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1735.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1735.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1735.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1735.Height = 0.25!
        Me.Text1735.Left = 0.04166668!
        Me.Text1735.Name = "Text1735"
        Me.Text1735.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1735.Tag = ""
        Me.Text1735.Text = "13"
        Me.Text1735.Top = 4.625!
        Me.Text1735.Width = 0.2604167!
        Me.Text1736.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1736.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1736.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1736.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1736.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1736.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1736.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1736.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1736.Height = 0.25!
        Me.Text1736.Left = 0.04166668!
        Me.Text1736.Name = "Text1736"
        Me.Text1736.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1736.Tag = ""
        Me.Text1736.Text = "14"
        Me.Text1736.Top = 4.916667!
        Me.Text1736.Width = 0.2604167!
        Me.Text1737.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1737.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1737.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1737.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1737.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1737.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1737.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1737.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1737.Height = 0.2604167!
        Me.Text1737.Left = 0.04166668!
        Me.Text1737.Name = "Text1737"
        Me.Text1737.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1737.Tag = ""
        Me.Text1737.Text = "15"
        Me.Text1737.Top = 5.229167!
        Me.Text1737.Width = 0.2604167!
        Me.Text1738.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1738.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1738.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1738.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1738.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1738.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1738.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1738.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1738.Height = 0.25!
        Me.Text1738.Left = 0.04166668!
        Me.Text1738.Name = "Text1738"
        Me.Text1738.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1738.Tag = ""
        Me.Text1738.Text = "16"
        Me.Text1738.Top = 5.53125!
        Me.Text1738.Width = 0.2708333!
        Me.Text1739.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1739.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1739.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1739.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1739.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1739.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1739.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1739.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1739.Height = 0.25!
        Me.Text1739.Left = 0.04166668!
        Me.Text1739.Name = "Text1739"
        Me.Text1739.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1739.Tag = ""
        Me.Text1739.Text = "17"
        Me.Text1739.Top = 5.833333!
        Me.Text1739.Width = 0.2708333!
        Me.Text1740.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1740.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1740.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1740.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1740.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1740.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1740.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1740.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1740.Height = 0.2395833!
        Me.Text1740.Left = 0.04166668!
        Me.Text1740.Name = "Text1740"
        Me.Text1740.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1740.Tag = ""
        Me.Text1740.Text = "18"
        Me.Text1740.Top = 6.145833!
        Me.Text1740.Width = 0.2708333!
        Me.Text1741.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1741.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1741.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1741.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1741.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1741.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1741.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1741.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1741.Height = 0.2395833!
        Me.Text1741.Left = 0.04166668!
        Me.Text1741.Name = "Text1741"
        Me.Text1741.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1741.Tag = ""
        Me.Text1741.Text = "1"
        Me.Text1741.Top = 1.041667!
        Me.Text1741.Width = 0.2604167!
        Me.Text1742.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1742.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1742.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1742.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1742.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1742.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1742.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1742.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1742.Height = 0.2395833!
        Me.Text1742.Left = 0.04166668!
        Me.Text1742.Name = "Text1742"
        Me.Text1742.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1742.Tag = ""
        Me.Text1742.Text = "2"
        Me.Text1742.Top = 1.322917!
        Me.Text1742.Width = 0.2604167!
        Me.Text1743.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1743.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1743.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1743.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1743.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1743.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1743.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1743.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1743.Height = 0.2291667!
        Me.Text1743.Left = 0.04166668!
        Me.Text1743.Name = "Text1743"
        Me.Text1743.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1743.Tag = ""
        Me.Text1743.Text = "3"
        Me.Text1743.Top = 1.625!
        Me.Text1743.Width = 0.25!
        Me.Text1744.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1744.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1744.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1744.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1744.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1744.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1744.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1744.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1744.Height = 0.25!
        Me.Text1744.Left = 0.04166668!
        Me.Text1744.Name = "Text1744"
        Me.Text1744.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1744.Tag = ""
        Me.Text1744.Text = "4"
        Me.Text1744.Top = 1.927083!
        Me.Text1744.Width = 0.2604167!
        Me.Text1745.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1745.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1745.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1745.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1745.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1745.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1745.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1745.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1745.Height = 0.25!
        Me.Text1745.Left = 0.04166668!
        Me.Text1745.Name = "Text1745"
        Me.Text1745.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text1745.Tag = ""
        Me.Text1745.Text = "5"
        Me.Text1745.Top = 2.229861!
        Me.Text1745.Width = 0.2604167!
        Me.Label1747.Height = 0.15625!
        Me.Label1747.HyperLink = Nothing
        Me.Label1747.Left = 6.958333!
        Me.Label1747.Name = "Label1747"
        Me.Label1747.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1747.Tag = ""
        Me.Label1747.Text = " be Completed for Reimbursement Processing"
        Me.Label1747.Top = 5.0625!
        Me.Label1747.Width = 2.34375!
        Me.Label1748.Height = 0.15625!
        Me.Label1748.HyperLink = Nothing
        Me.Label1748.Left = 6.645833!
        Me.Label1748.Name = "Label1748"
        Me.Label1748.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; text-decorati" &
    "on: underline"
        Me.Label1748.Tag = ""
        Me.Label1748.Text = "MUST"
        Me.Label1748.Top = 5.072917!
        Me.Label1748.Width = 0.3541667!
        Me.Box1749.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1749.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1749.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1749.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1749.Height = 0.3125!
        Me.Box1749.Left = 5.229167!
        Me.Box1749.Name = "Box1749"
        Me.Box1749.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1749.Tag = ""
        Me.Box1749.Top = 4.9375!
        Me.Box1749.Width = 5.1875!
        Me.Line1753.Height = 0.6041667!
        Me.Line1753.Left = 0.0!
        Me.Line1753.LineWeight = 0.0!
        Me.Line1753.Name = "Line1753"
        Me.Line1753.Tag = ""
        Me.Line1753.Top = 0.0!
        Me.Line1753.Width = 0.0!
        Me.Line1753.X1 = 0.0!
        Me.Line1753.X2 = 0.0!
        Me.Line1753.Y1 = 0.0!
        Me.Line1753.Y2 = 0.6041667!
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 10.49!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.49!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        Me.Box1116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box1116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box1116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box1116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box1116.Height = 5.855!
        Me.Box1116.Left = 0.0!
        Me.Box1116.Name = "Box1116"
        Me.Box1116.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1116.Tag = ""
        Me.Box1116.Top = 0.6350002!
        Me.Box1116.Width = 10.46875!
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line537, Me.Label539, Me.Label1017, Me.Text1019, Me.Line1117, Me.Label1118, Me.Label1119})
        Me.GroupFooter1.Height = 0.7604!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.01!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.5935833!
        Me.Line537.Width = 3.583333!
        Me.Line537.X1 = 0.01!
        Me.Line537.X2 = 3.593333!
        Me.Line537.Y1 = 0.5935833!
        Me.Line537.Y2 = 0.5935833!
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.01!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Full Signature of Provider"
        Me.Label539.Top = 0.604!
        Me.Label539.Width = 1.958333!
        Me.Label1017.Height = 0.1666667!
        Me.Label1017.HyperLink = Nothing
        Me.Label1017.Left = 3.051666!
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label1017.Tag = ""
        Me.Label1017.Text = "Date"
        Me.Label1017.Top = 0.5935833!
        Me.Label1017.Width = 0.3854167!
        Me.Text1019.Height = 0.469!
        Me.Text1019.Left = 0.0!
        Me.Text1019.Name = "Text1019"
        Me.Text1019.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1019.Tag = ""
        Me.Text1019.Text = resources.GetString("Text1019.Text")
        Me.Text1019.Top = 0.0!
        Me.Text1019.Width = 10.42708!
        Me.Line1117.Height = 0.0!
        Me.Line1117.Left = 5.468333!
        Me.Line1117.LineWeight = 0.0!
        Me.Line1117.Name = "Line1117"
        Me.Line1117.Tag = ""
        Me.Line1117.Top = 0.5935833!
        Me.Line1117.Width = 3.583333!
        Me.Line1117.X1 = 5.468333!
        Me.Line1117.X2 = 9.051666!
        Me.Line1117.Y1 = 0.5935833!
        Me.Line1117.Y2 = 0.5935833!
        Me.Label1118.Height = 0.1666667!
        Me.Label1118.HyperLink = Nothing
        Me.Label1118.Left = 5.468333!
        Me.Label1118.Name = "Label1118"
        Me.Label1118.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label1118.Tag = ""
        Me.Label1118.Text = "Full Signature of Parent"
        Me.Label1118.Top = 0.604!
        Me.Label1118.Width = 1.958333!
        Me.Label1119.Height = 0.1666667!
        Me.Label1119.HyperLink = Nothing
        Me.Label1119.Left = 8.51!
        Me.Label1119.Name = "Label1119"
        Me.Label1119.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label1119.Tag = ""
        Me.Label1119.Text = "Date"
        Me.Label1119.Top = 0.604!
        Me.Label1119.Width = 0.3854167!
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label672, Me.Text1751, Me.LogoImage})
        Me.GroupHeader2.DataField = "TimeSheetID"
        Me.GroupHeader2.Height = 0.7708332!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.Label672.Height = 0.2083333!
        Me.Label672.HyperLink = Nothing
        Me.Label672.Left = 0.0!
        Me.Label672.Name = "Label672"
        Me.Label672.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label672.Tag = ""
        Me.Label672.Text = "Daily Sign-In/Sign-Out Record (DSSR)"
        Me.Label672.Top = 0.354!
        Me.Label672.Width = 10.46875!
        Me.Text1751.DataField = "Location"
        Me.Text1751.Height = 0.354!
        Me.Text1751.Left = 1.084!
        Me.Text1751.Name = "Text1751"
        Me.Text1751.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1751.Tag = ""
        Me.Text1751.Text = Nothing
        Me.Text1751.Top = 0.0!
        Me.Text1751.Width = 9.385!
        Me.LogoImage.Height = 0.7090001!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 1.0!
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.15!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.4896!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text1661, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text675, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label679, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text680, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label681, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text935, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text941, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text947, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text953, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text959, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text965, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text971, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text977, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text983, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text989, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text995, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1007, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1008, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1009, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1010, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1011, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
