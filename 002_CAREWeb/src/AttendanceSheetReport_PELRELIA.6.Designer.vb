Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Text1558
        '
        Me.Text1558.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1558.Height = 0.25!
        Me.Text1558.Left = 3.197917!
        Me.Text1558.Name = "Text1558"
        Me.Text1558.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1558.Tag = ""
        Me.Text1558.Text = Nothing
        Me.Text1558.Top = 4.322917!
        Me.Text1558.Width = 0.8958333!
        '
        'Text1559
        '
        Me.Text1559.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1559.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1559.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1559.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1559.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1559.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1559.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1559.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1559.Height = 0.25!
        Me.Text1559.Left = 3.197917!
        Me.Text1559.Name = "Text1559"
        Me.Text1559.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1559.Tag = ""
        Me.Text1559.Text = Nothing
        Me.Text1559.Top = 4.625!
        Me.Text1559.Width = 0.8958333!
        '
        'Text1560
        '
        Me.Text1560.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1560.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1560.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1560.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1560.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1560.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1560.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1560.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1560.Height = 0.25!
        Me.Text1560.Left = 3.197917!
        Me.Text1560.Name = "Text1560"
        Me.Text1560.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1560.Tag = ""
        Me.Text1560.Text = Nothing
        Me.Text1560.Top = 4.927083!
        Me.Text1560.Width = 0.8958333!
        '
        'Text1561
        '
        Me.Text1561.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1561.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1561.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1561.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1561.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1561.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1561.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1561.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1561.Height = 0.25!
        Me.Text1561.Left = 3.197917!
        Me.Text1561.Name = "Text1561"
        Me.Text1561.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1561.Tag = ""
        Me.Text1561.Text = Nothing
        Me.Text1561.Top = 5.229167!
        Me.Text1561.Width = 0.8958333!
        '
        'Text1562
        '
        Me.Text1562.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1562.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1562.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1562.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1562.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1562.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1562.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1562.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1562.Height = 0.25!
        Me.Text1562.Left = 3.197917!
        Me.Text1562.Name = "Text1562"
        Me.Text1562.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1562.Tag = ""
        Me.Text1562.Text = Nothing
        Me.Text1562.Top = 5.53125!
        Me.Text1562.Width = 0.8958333!
        '
        'Text1563
        '
        Me.Text1563.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1563.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1563.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1563.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1563.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1563.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1563.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1563.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1563.Height = 0.25!
        Me.Text1563.Left = 3.197917!
        Me.Text1563.Name = "Text1563"
        Me.Text1563.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1563.Tag = ""
        Me.Text1563.Text = Nothing
        Me.Text1563.Top = 5.833333!
        Me.Text1563.Width = 0.8958333!
        '
        'Text1564
        '
        Me.Text1564.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1564.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1564.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1564.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1564.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1564.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1564.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1564.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1564.Height = 0.25!
        Me.Text1564.Left = 3.197917!
        Me.Text1564.Name = "Text1564"
        Me.Text1564.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1564.Tag = ""
        Me.Text1564.Text = Nothing
        Me.Text1564.Top = 6.135417!
        Me.Text1564.Width = 0.8958333!
        '
        'Text1565
        '
        Me.Text1565.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1565.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1565.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1565.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1565.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1565.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1565.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1565.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1565.Height = 0.25!
        Me.Text1565.Left = 4.15!
        Me.Text1565.Name = "Text1565"
        Me.Text1565.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1565.Tag = ""
        Me.Text1565.Text = Nothing
        Me.Text1565.Top = 1.041667!
        Me.Text1565.Width = 1.020833!
        '
        'Text1566
        '
        Me.Text1566.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1566.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1566.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1566.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1566.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1566.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1566.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1566.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1566.Height = 0.25!
        Me.Text1566.Left = 4.15!
        Me.Text1566.Name = "Text1566"
        Me.Text1566.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1566.Tag = ""
        Me.Text1566.Text = Nothing
        Me.Text1566.Top = 1.333333!
        Me.Text1566.Width = 1.020833!
        '
        'Text1567
        '
        Me.Text1567.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1567.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1567.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1567.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1567.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1567.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1567.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1567.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1567.Height = 0.25!
        Me.Text1567.Left = 4.15!
        Me.Text1567.Name = "Text1567"
        Me.Text1567.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1567.Tag = ""
        Me.Text1567.Text = Nothing
        Me.Text1567.Top = 1.625!
        Me.Text1567.Width = 1.020833!
        '
        'Text15
        '
        Me.Text15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Height = 0.25!
        Me.Text15.Left = 4.15!
        Me.Text15.Name = "Text15"
        Me.Text15.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text15.Tag = ""
        Me.Text15.Text = Nothing
        Me.Text15.Top = 1.927083!
        Me.Text15.Width = 1.020833!
        '
        'Text1569
        '
        Me.Text1569.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1569.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1569.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1569.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1569.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1569.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1569.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1569.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1569.Height = 0.25!
        Me.Text1569.Left = 4.15!
        Me.Text1569.Name = "Text1569"
        Me.Text1569.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1569.Tag = ""
        Me.Text1569.Text = Nothing
        Me.Text1569.Top = 2.229861!
        Me.Text1569.Width = 1.020833!
        '
        'Text1570
        '
        Me.Text1570.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1570.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1570.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1570.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1570.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1570.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1570.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1570.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1570.Height = 0.25!
        Me.Text1570.Left = 4.15!
        Me.Text1570.Name = "Text1570"
        Me.Text1570.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1570.Tag = ""
        Me.Text1570.Text = Nothing
        Me.Text1570.Top = 2.541667!
        Me.Text1570.Width = 1.020833!
        '
        'Text1571
        '
        Me.Text1571.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1571.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1571.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1571.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1571.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1571.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1571.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1571.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1571.Height = 0.25!
        Me.Text1571.Left = 4.15!
        Me.Text1571.Name = "Text1571"
        Me.Text1571.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1571.Tag = ""
        Me.Text1571.Text = Nothing
        Me.Text1571.Top = 2.833333!
        Me.Text1571.Width = 1.020833!
        '
        'Text1572
        '
        Me.Text1572.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1572.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1572.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1572.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1572.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1572.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1572.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1572.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1572.Height = 0.25!
        Me.Text1572.Left = 4.15!
        Me.Text1572.Name = "Text1572"
        Me.Text1572.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1572.Tag = ""
        Me.Text1572.Text = Nothing
        Me.Text1572.Top = 3.135417!
        Me.Text1572.Width = 1.020833!
        '
        'Text1573
        '
        Me.Text1573.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1573.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1573.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1573.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1573.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1573.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1573.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1573.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1573.Height = 0.25!
        Me.Text1573.Left = 4.15!
        Me.Text1573.Name = "Text1573"
        Me.Text1573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1573.Tag = ""
        Me.Text1573.Text = Nothing
        Me.Text1573.Top = 3.429861!
        Me.Text1573.Width = 1.020833!
        '
        'Text1574
        '
        Me.Text1574.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1574.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1574.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1574.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1574.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1574.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1574.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1574.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1574.Height = 0.25!
        Me.Text1574.Left = 4.15!
        Me.Text1574.Name = "Text1574"
        Me.Text1574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1574.Tag = ""
        Me.Text1574.Text = Nothing
        Me.Text1574.Top = 3.71875!
        Me.Text1574.Width = 1.020833!
        '
        'Text1575
        '
        Me.Text1575.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1575.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1575.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1575.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1575.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1575.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1575.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1575.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1575.Height = 0.25!
        Me.Text1575.Left = 4.15!
        Me.Text1575.Name = "Text1575"
        Me.Text1575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1575.Tag = ""
        Me.Text1575.Text = Nothing
        Me.Text1575.Top = 4.020833!
        Me.Text1575.Width = 1.020833!
        '
        'Text1576
        '
        Me.Text1576.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1576.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1576.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1576.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1576.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1576.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1576.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1576.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1576.Height = 0.25!
        Me.Text1576.Left = 4.15!
        Me.Text1576.Name = "Text1576"
        Me.Text1576.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1576.Tag = ""
        Me.Text1576.Text = Nothing
        Me.Text1576.Top = 4.322917!
        Me.Text1576.Width = 1.020833!
        '
        'Text1577
        '
        Me.Text1577.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1577.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1577.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1577.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1577.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1577.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1577.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1577.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1577.Height = 0.25!
        Me.Text1577.Left = 4.15!
        Me.Text1577.Name = "Text1577"
        Me.Text1577.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1577.Tag = ""
        Me.Text1577.Text = Nothing
        Me.Text1577.Top = 4.625!
        Me.Text1577.Width = 1.020833!
        '
        'Text1578
        '
        Me.Text1578.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1578.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1578.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1578.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1578.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1578.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1578.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1578.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1578.Height = 0.25!
        Me.Text1578.Left = 4.15!
        Me.Text1578.Name = "Text1578"
        Me.Text1578.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1578.Tag = ""
        Me.Text1578.Text = Nothing
        Me.Text1578.Top = 4.927083!
        Me.Text1578.Width = 1.020833!
        '
        'Text1579
        '
        Me.Text1579.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1579.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1579.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1579.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1579.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1579.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1579.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1579.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1579.Height = 0.25!
        Me.Text1579.Left = 4.15!
        Me.Text1579.Name = "Text1579"
        Me.Text1579.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1579.Tag = ""
        Me.Text1579.Text = Nothing
        Me.Text1579.Top = 5.229167!
        Me.Text1579.Width = 1.020833!
        '
        'Text1580
        '
        Me.Text1580.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1580.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1580.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1580.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1580.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1580.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1580.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1580.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1580.Height = 0.25!
        Me.Text1580.Left = 4.15!
        Me.Text1580.Name = "Text1580"
        Me.Text1580.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1580.Tag = ""
        Me.Text1580.Text = Nothing
        Me.Text1580.Top = 5.53125!
        Me.Text1580.Width = 1.020833!
        '
        'Text1581
        '
        Me.Text1581.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1581.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1581.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1581.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1581.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1581.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1581.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1581.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1581.Height = 0.25!
        Me.Text1581.Left = 4.15!
        Me.Text1581.Name = "Text1581"
        Me.Text1581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1581.Tag = ""
        Me.Text1581.Text = Nothing
        Me.Text1581.Top = 5.833333!
        Me.Text1581.Width = 1.020833!
        '
        'Text1582
        '
        Me.Text1582.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1582.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1582.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1582.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1582.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1582.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1582.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1582.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1582.Height = 0.25!
        Me.Text1582.Left = 4.15!
        Me.Text1582.Name = "Text1582"
        Me.Text1582.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1582.Tag = ""
        Me.Text1582.Text = Nothing
        Me.Text1582.Top = 6.135417!
        Me.Text1582.Width = 1.020833!
        '
        'Label1657
        '
        Me.Label1657.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1657.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1657.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1657.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1657.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1657.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1657.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1657.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1657.Height = 0.2708333!
        Me.Label1657.HyperLink = Nothing
        Me.Label1657.Left = 5.583333!
        Me.Label1657.Name = "Label1657"
        Me.Label1657.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: center"
        Me.Label1657.Tag = ""
        Me.Label1657.Text = "Time In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM or PM"
        Me.Label1657.Top = 0.7083333!
        Me.Label1657.Width = 0.8958333!
        '
        'Label1658
        '
        Me.Label1658.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1658.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1658.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1658.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1658.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1658.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1658.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1658.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1658.Height = 0.2708333!
        Me.Label1658.HyperLink = Nothing
        Me.Label1658.Left = 6.53125!
        Me.Label1658.Name = "Label1658"
        Me.Label1658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: center"
        Me.Label1658.Tag = ""
        Me.Label1658.Text = "Time Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM or PM"
        Me.Label1658.Top = 0.7083333!
        Me.Label1658.Width = 0.8958333!
        '
        'Label1659
        '
        Me.Label1659.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1659.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1659.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1659.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1659.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1659.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1659.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1659.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1659.Height = 0.2708333!
        Me.Label1659.HyperLink = Nothing
        Me.Label1659.Left = 5.239583!
        Me.Label1659.Name = "Label1659"
        Me.Label1659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: center"
        Me.Label1659.Tag = ""
        Me.Label1659.Text = "Date"
        Me.Label1659.Top = 0.7083333!
        Me.Label1659.Width = 0.2916667!
        '
        'Label1660
        '
        Me.Label1660.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1660.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1660.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1660.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1660.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1660.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1660.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1660.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1660.Height = 0.2708333!
        Me.Label1660.HyperLink = Nothing
        Me.Label1660.Left = 9.416667!
        Me.Label1660.Name = "Label1660"
        Me.Label1660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: center"
        Me.Label1660.Tag = ""
        Me.Label1660.Text = "Absence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reason"
        Me.Label1660.Top = 0.7083333!
        Me.Label1660.Width = 1.0!
        '
        'Label1662
        '
        Me.Label1662.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1662.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1662.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1662.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1662.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1662.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1662.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1662.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1662.Height = 0.2708333!
        Me.Label1662.HyperLink = Nothing
        Me.Label1662.Left = 7.489583!
        Me.Label1662.Name = "Label1662"
        Me.Label1662.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: center"
        Me.Label1662.Tag = ""
        Me.Label1662.Text = "Time In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM or PM"
        Me.Label1662.Top = 0.7083333!
        Me.Label1662.Width = 0.8958333!
        '
        'Label1663
        '
        Me.Label1663.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1663.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1663.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1663.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1663.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1663.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1663.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label1663.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1663.Height = 0.2708333!
        Me.Label1663.HyperLink = Nothing
        Me.Label1663.Left = 8.4375!
        Me.Label1663.Name = "Label1663"
        Me.Label1663.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
    "t-align: center"
        Me.Label1663.Tag = ""
        Me.Label1663.Text = "Time Out" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM or PM"
        Me.Label1663.Top = 0.7083333!
        Me.Label1663.Width = 0.90625!
        '
        'Text1664
        '
        Me.Text1664.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1664.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1664.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1664.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1664.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text1664.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1664.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
    End Sub

End Class
