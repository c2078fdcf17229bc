Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report_201507))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'Label806
        '
        Me.Label806.Left = 5.05!
        Me.Label806.Name = "Label806"
        Me.Label806.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label806.Tag = ""
        Me.Label806.Text = "83"
        Me.Label806.Top = 4.882639!
        Me.Label806.Width = 0.125!
        '
        'Text807
        '
        Me.Text807.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text807.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text807.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text807.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text807.DataField = "Stage1WaitToTxStaffingSafetyNet"
        Me.Text807.Height = 0.2916667!
        Me.Text807.Left = 5.7!
        Me.Text807.Name = "Text807"
        Me.Text807.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        Me.Text807.Tag = ""
        Me.Text807.Text = "Stage1WaitToTxStaffingSafetyNet"
        Me.Text807.Top = 4.882639!
        Me.Text807.Width = 0.6499999!
        '
        'Label808
        '
        Me.Label808.Height = 0.125!
        Me.Label808.HyperLink = Nothing
        Me.Label808.Left = 5.7!
        Me.Label808.Name = "Label808"
        Me.Label808.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label808.Tag = ""
        Me.Label808.Text = "84"
        Me.Label808.Top = 4.882639!
        Me.Label808.Width = 0.125!
        '
        'Text809
        '
        Me.Text809.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text809.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text809.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text809.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text809.DataField = "=Stage1WaitToTxStaffingWelfare+Stage1WaitToTxStaffingCalLearn+Stage1WaitToTxStaf" &
    "fingNoAid+Stage1WaitToTxStaffingSafetyNet"
        Me.Text809.Height = 0.2916667!
        Me.Text809.Left = 6.35!
        Me.Text809.Name = "Text809"
        Me.Text809.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; vertical-align: bottom"
        Me.Text809.Tag = ""
        Me.Text809.Text = "=Stage1WaitToTxStaffingWelfare+Stage1WaitToTxStaffingCalLearn+Stage1WaitToTxStaff" &
    "ingNoAid+Stage1WaitToTxStaffingSafetyNet"
        Me.Text809.Top = 4.882639!
        Me.Text809.Width = 0.6499999!
        '
        'Label810
        '
        Me.Label810.Height = 0.125!
        Me.Label810.HyperLink = Nothing
        Me.Label810.Left = 6.35!
        Me.Label810.Name = "Label810"
        Me.Label810.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label810.Tag = ""
        Me.Label810.Text = "85"
        Me.Label810.Top = 4.882639!
        Me.Label810.Width = 0.125!
        '
        'Text812
        '
        Me.Text812.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text812.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text812.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text812.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text812.DataField = "=NoFunding+NoProvider+NoTransportation+Other"
        Me.Text812.Height = 0.2916667!
        Me.Text812.Left = 6.35!
        Me.Text812.Name = "Text812"
        Me.Text812.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; vertical-align: bottom"
        Me.Text812.Tag = ""
        Me.Text812.Text = "=NoFunding+NoProvider+NoTransportation+Other"
        Me.Text812.Top = 5.458333!
        Me.Text812.Width = 0.6499999!
        '
        'Label813
        '
        Me.Label813.Height = 0.125!
        Me.Label813.HyperLink = Nothing
        Me.Label813.Left = 6.35!
        Me.Label813.Name = "Label813"
        Me.Label813.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label813.Tag = ""
        Me.Label813.Text = "86"
        Me.Label813.Top = 5.458333!
        Me.Label813.Width = 0.125!
        '
        'Text814
        '
        Me.Text814.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text814.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text814.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text814.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text814.DataField = "NoFunding"
        Me.Text814.Height = 0.1659722!
        Me.Text814.Left = 6.35!
        Me.Text814.Name = "Text814"
        Me.Text814.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        Me.Text814.Tag = ""
        Me.Text814.Text = "NoFunding"
        Me.Text814.Top = 5.75!
        Me.Text814.Width = 0.6499999!
        '
        'Label815
        '
        Me.Label815.Height = 0.125!
        Me.Label815.HyperLink = Nothing
        Me.Label815.Left = 6.35!
        Me.Label815.Name = "Label815"
        Me.Label815.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label815.Tag = ""
        Me.Label815.Text = "87"
        Me.Label815.Top = 5.75!
        Me.Label815.Width = 0.125!
        '
        'Text816
        '
        Me.Text816.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text816.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text816.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text816.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text816.DataField = "NoProvider"
        Me.Text816.Height = 0.1659722!
        Me.Text816.Left = 6.35!
        Me.Text816.Name = "Text816"
        Me.Text816.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        Me.Text816.Tag = ""
        Me.Text816.Text = "NoProvider"
        Me.Text816.Top = 5.915278!
        Me.Text816.Width = 0.6499999!
        '
        'Label817
        '
        Me.Label817.Height = 0.125!
        Me.Label817.HyperLink = Nothing
        Me.Label817.Left = 6.35!
        Me.Label817.Name = "Label817"
        Me.Label817.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label817.Tag = ""
        Me.Label817.Text = "88"
        Me.Label817.Top = 5.915278!
        Me.Label817.Width = 0.125!
        '
        'Text818
        '
        Me.Text818.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text818.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text818.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text818.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text818.DataField = "NoProviderUntraditional"
        Me.Text818.Height = 0.1659722!
        Me.Text818.Left = 6.35!
        Me.Text818.Name = "Text818"
        Me.Text818.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        Me.Text818.Tag = ""
        Me.Text818.Text = "NoProviderUntraditional"
        Me.Text818.Top = 6.082639!
        Me.Text818.Width = 0.6499999!
        '
        'Label819
        '
        Me.Label819.Height = 0.125!
        Me.Label819.HyperLink = Nothing
        Me.Label819.Left = 6.35!
        Me.Label819.Name = "Label819"
        Me.Label819.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label819.Tag = ""
        Me.Label819.Text = "89"
        Me.Label819.Top = 6.082639!
        Me.Label819.Width = 0.125!
        '
        'Text820
        '
        Me.Text820.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text820.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text820.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text820.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text820.DataField = "NoTransportation"
        Me.Text820.Height = 0.1659722!
        Me.Text820.Left = 6.35!
        Me.Text820.Name = "Text820"
        Me.Text820.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        Me.Text820.Tag = ""
        Me.Text820.Text = "NoTransportation"
        Me.Text820.Top = 6.249306!
        Me.Text820.Width = 0.6499999!
        '
        'Label821
        '
        Me.Label821.Height = 0.125!
        Me.Label821.HyperLink = Nothing
        Me.Label821.Left = 6.35!
        Me.Label821.Name = "Label821"
        Me.Label821.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label821.Tag = ""
        Me.Label821.Text = "90"
        Me.Label821.Top = 6.249306!
        Me.Label821.Width = 0.125!
        '
        'Text822
        '
        Me.Text822.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text822.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text822.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text822.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Text822.DataField = "Other"
        Me.Text822.Height = 0.1659722!
        Me.Text822.Left = 6.35!
        Me.Text822.Name = "Text822"
        Me.Text822.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; vertical-align: bottom"
        Me.Text822.Tag = ""
        Me.Text822.Text = "Other"
        Me.Text822.Top = 6.415278!
        Me.Text822.Width = 0.6499999!
        '
        'Label823
        '
        Me.Label823.Height = 0.125!
        Me.Label823.HyperLink = Nothing
        Me.Label823.Left = 6.35!
        Me.Label823.Name = "Label823"
        Me.Label823.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label823.Tag = ""
        Me.Label823.Text = "91"
        Me.Label823.Top = 6.415278!
        Me.Label823.Width = 0.125!
        '
        'Line824
        '
        Me.Line824.Height = 4.38125!
        Me.Line824.Left = 0!
        Me.Line824.LineWeight = 1.0!
        Me.Line824.Name = "Line824"
        Me.Line824.Tag = ""
        Me.Line824.Top = 0.7916667!
        Me.Line824.Width = 0!
        Me.Line824.X1 = 0!
        Me.Line824.X2 = 0!
        Me.Line824.Y1 = 0.7916667!
        Me.Line824.Y2 = 5.172917!
        '
        'Line825
        '
        Me.Line825.Height = 1.124305!
        Me.Line825.Left = 0!
        Me.Line825.LineWeight = 1.0!
        Me.Line825.Name = "Line825"
        Me.Line825.Tag = ""
        Me.Line825.Top = 5.457639!
        Me.Line825.Width = 0!
        Me.Line825.X1 = 0!
        Me.Line825.X2 = 0!
        Me.Line825.Y1 = 5.457639!
        Me.Line825.Y2 = 6.581944!
        '
        'Label826
        '
        Me.Label826.Height = 0.125!
        Me.Label826.HyperLink = Nothing
        Me.Label826.Left = 3.75!
        Me.Label826.Name = "Label826"
        Me.Label826.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label826.Tag = ""
        Me.Label826.Text = "$"
        Me.Label826.Top = 2.925694!
        Me.Label826.Width = 0.125!
        '
        'Label827
        '
        Me.Label827.Height = 0.125!
        Me.Label827.HyperLink = Nothing
        Me.Label827.Left = 4.4!
        Me.Label827.Name = "Label827"
        Me.Label827.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label827.Tag = ""
        Me.Label827.Text = "$"
        Me.Label827.Top = 2.925694!
        Me.Label827.Width = 0.125!
        '
        'Label828
        '
        Me.Label828.Height = 0.125!
        Me.Label828.HyperLink = Nothing
        Me.Label828.Left = 5.05!
        Me.Label828.Name = "Label828"
        Me.Label828.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label828.Tag = ""
        Me.Label828.Text = "$"
        Me.Label828.Top = 2.925694!
        Me.Label828.Width = 0.125!
        '
        'Label829
        '
        Me.Label829.Height = 0.125!
        Me.Label829.HyperLink = Nothing
        Me.Label829.Left = 5.7!
        Me.Label829.Name = "Label829"
        Me.Label829.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label829.Tag = ""
        Me.Label829.Text = "$"
        Me.Label829.Top = 2.925694!
        Me.Label829.Width = 0.125!
        '
        'Label830
        '
        Me.Label830.Height = 0.125!
        Me.Label830.HyperLink = Nothing
        Me.Label830.Left = 6.35!
        Me.Label830.Name = "Label830"
        Me.Label830.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label830.Tag = ""
        Me.Label830.Text = "$"
        Me.Label830.Top = 2.925694!
        Me.Label830.Width = 0.125!
        '
        'Label831
        '
        Me.Label831.Height = 0.125!
        Me.Label831.HyperLink = Nothing
        Me.Label831.Left = 3.75!
        Me.Label831.Name = "Label831"
        Me.Label831.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label831.Tag = ""
        Me.Label831.Text = "$"
        Me.Label831.Top = 3.175694!
        Me.Label831.Width = 0.125!
        '
        'Label832
        '
        Me.Label832.Height = 0.125!
        Me.Label832.HyperLink = Nothing
        Me.Label832.Left = 4.4!
        Me.Label832.Name = "Label832"
        Me.Label832.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label832.Tag = ""
        Me.Label832.Text = "$"
        Me.Label832.Top = 3.175694!
        Me.Label832.Width = 0.125!
        '
        'Label833
        '
        Me.Label833.Height = 0.125!
        Me.Label833.HyperLink = Nothing
        Me.Label833.Left = 5.05!
        Me.Label833.Name = "Label833"
        Me.Label833.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label833.Tag = ""
        Me.Label833.Text = "$"
        Me.Label833.Top = 3.175694!
        Me.Label833.Width = 0.125!
        '
        'Label834
        '
        Me.Label834.Height = 0.125!
        Me.Label834.HyperLink = Nothing
        Me.Label834.Left = 5.7!
        Me.Label834.Name = "Label834"
        Me.Label834.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label834.Tag = ""
        Me.Label834.Text = "$"
        Me.Label834.Top = 3.175694!
        Me.Label834.Width = 0.125!
        '
        'Label835
        '
        Me.Label835.Height = 0.125!
        Me.Label835.HyperLink = Nothing
        Me.Label835.Left = 6.35!
        Me.Label835.Name = "Label835"
        Me.Label835.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label835.Tag = ""
        Me.Label835.Text = "$"
        Me.Label835.Top = 3.175694!
        Me.Label835.Width = 0.125!
        '
        'Label836
        '
        Me.Label836.Height = 0.125!
        Me.Label836.HyperLink = Nothing
        Me.Label836.Left = 3.75!
        Me.Label836.Name = "Label836"
        Me.Label836.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label836.Tag = ""
        Me.Label836.Text = "$"
        Me.Label836.Top = 3.425694!
        Me.Label836.Width = 0.125!
        '
        'Label837
        '
        Me.Label837.Height = 0.125!
        Me.Label837.HyperLink = Nothing
        Me.Label837.Left = 4.4!
        Me.Label837.Name = "Label837"
        Me.Label837.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label837.Tag = ""
        Me.Label837.Text = "$"
        Me.Label837.Top = 3.425694!
        Me.Label837.Width = 0.125!
        '
        'Label838
        '
        Me.Label838.Height = 0.125!
        Me.Label838.HyperLink = Nothing
        Me.Label838.Left = 5.05!
        Me.Label838.Name = "Label838"
        Me.Label838.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label838.Tag = ""
        Me.Label838.Text = "$"
        Me.Label838.Top = 3.425694!
        Me.Label838.Width = 0.125!
        '
        'Label839
        '
        Me.Label839.Height = 0.125!
        Me.Label839.HyperLink = Nothing
        Me.Label839.Left = 5.7!
        Me.Label839.Name = "Label839"
        Me.Label839.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label839.Tag = ""
        Me.Label839.Text = "$"
        Me.Label839.Top = 3.425694!
        Me.Label839.Width = 0.125!
        '
        'Label840
        '
        Me.Label840.Height = 0.125!
        Me.Label840.HyperLink = Nothing
        Me.Label840.Left = 6.35!
        Me.Label840.Name = "Label840"
        Me.Label840.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label840.Tag = ""
        Me.Label840.Text = "$"
        Me.Label840.Top = 3.425694!
        Me.Label840.Width = 0.125!
        '
        'Label841
        '
        Me.Label841.Height = 0.125!
        Me.Label841.HyperLink = Nothing
        Me.Label841.Left = 3.75!
        Me.Label841.Name = "Label841"
        Me.Label841.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label841.Tag = ""
        Me.Label841.Text = "$"
        Me.Label841.Top = 3.675694!
        Me.Label841.Width = 0.125!
        '
        'Label842
        '
        Me.Label842.Height = 0.125!
        Me.Label842.HyperLink = Nothing
        Me.Label842.Left = 4.4!
        Me.Label842.Name = "Label842"
        Me.Label842.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label842.Tag = ""
        Me.Label842.Text = "$"
        Me.Label842.Top = 3.675694!
        Me.Label842.Width = 0.125!
        '
        'Label843
        '
        Me.Label843.Height = 0.125!
        Me.Label843.HyperLink = Nothing
        Me.Label843.Left = 5.05!
        Me.Label843.Name = "Label843"
        Me.Label843.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label843.Tag = ""
        Me.Label843.Text = "$"
        Me.Label843.Top = 3.675694!
        Me.Label843.Width = 0.125!
        '
        'Label844
        '
        Me.Label844.Height = 0.125!
        Me.Label844.HyperLink = Nothing
        Me.Label844.Left = 5.7!
        Me.Label844.Name = "Label844"
        Me.Label844.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label844.Tag = ""
        Me.Label844.Text = "$"
        Me.Label844.Top = 3.675694!
        Me.Label844.Width = 0.125!
        '
        'Label845
        '
        Me.Label845.Height = 0.125!
        Me.Label845.HyperLink = Nothing
        Me.Label845.Left = 6.35!
        Me.Label845.Name = "Label845"
        Me.Label845.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label845.Tag = ""
        Me.Label845.Text = "$"
        Me.Label845.Top = 3.675694!
        Me.Label845.Width = 0.125!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.CanShrink = True
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.167!
        Me.txtPageNumber.Left = 3.0!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weigh" &
    "t: normal; text-align: center; vertical-align: top; ddo-char-set: 1"
        Me.txtPageNumber.Top = 8.994!
        Me.txtPageNumber.Width = 1.0!
        '
        'Check625
        '
        Me.Check625.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Check625.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Check625.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Check625.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Check625.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check625.DataField = "Initial"
        Me.Check625.Height = 0.1255!
        Me.Check625.Left = 3.8!
        Me.Check625.Name = "Check625"
        Me.Check625.Style = ""
        Me.Check625.Tag = ""
        Me.Check625.Text = ""
        Me.Check625.Top = 0.17!
        Me.Check625.Width = 0.13!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.txtReportFamilies, Me.Label622, Me.Label623, Me.Label624})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 1.166667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "STATE OF CALIFORNIA - HEALTH AND HUMAN SERVICES AGENCY"
        Me.Label0.Top = 0!
        Me.Label0.Width = 3.53125!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.708333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CALIFORNIA DEPARTMENT OF SOCIAL SERVICES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATA SYSTEMS AND SURVEY DESIGN BUREAU"
        Me.Label1.Top = 0!
        Me.Label1.Width = 3.291667!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label2.Border.LeftStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label2.Border.RightStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label2.Border.TopStyle = CType(1, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label2.Height = 0.5!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.75!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "DOWNLOAD REPORT FORM FROM:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EMAIL COMPLETED REPORT FORM TO:"
        Me.Label2.Top = 0.5!
        Me.Label2.Width = 2.25!
        '
        'Label3
        '
        Me.Label3.Height = 0.2097222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Care Monthly Report"
        Me.Label3.Top = 0.3395833!
        Me.Label3.Width = 4.25!
        '
        'txtReportFamilies
        '
        Me.txtReportFamilies.DataField = "ReportSubtitle"
        Me.txtReportFamilies.Height = 0.2076389!
        Me.txtReportFamilies.Left = 0!
        Me.txtReportFamilies.Name = "txtReportFamilies"
        Me.txtReportFamilies.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtReportFamilies.Tag = ""
        Me.txtReportFamilies.Text = "ReportSubtitle"
        Me.txtReportFamilies.Top = 0.5520833!
        Me.txtReportFamilies.Width = 4.25!
        '
        'Label622
        '
        Me.Label622.Height = 0.1458333!
        Me.Label622.HyperLink = Nothing
        Me.Label622.Left = 4.875!
        Me.Label622.Name = "Label622"
        Me.Label622.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label622.Tag = ""
        Me.Label622.Text = "http://www.zaldemex.ca.gov/dssdb"
        Me.Label622.Top = 0.6097221!
        Me.Label622.Width = 1.458333!
        '
        'Label623
        '
        Me.Label623.Height = 0.1458333!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 4.875!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label623.Tag = ""
        Me.Label623.Text = "admcw115@dss.ca.gov"
        Me.Label623.Top = 0.8333333!
        Me.Label623.Width = 1.458333!
        '
        'Label624
        '
        Me.Label624.DataField = "ReportTitleAbbreviation"
        Me.Label624.Height = 0.1895833!
        Me.Label624.Left = 0!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left"
        Me.Label624.Tag = ""
        Me.Label624.Text = "ReportTitleAbbreviation"
        Me.Label624.Top = 0.7597222!
        Me.Label624.Width = 4.25!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'CW115Report_201507
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe.EXAMPLE\Desktop\CARE R" &
    "eports v.5.27.2.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptCW115]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-cha" &
            "r-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label848, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label849, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label850, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label846, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label847, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeaderDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text473, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label571, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCountyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text630, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text637, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label642, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text643, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
