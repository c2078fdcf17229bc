Partial Public Class AttendanceSheetReport_DorreRix
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_DorreRix))
        '
        'Label619
        '
        Me.Label619.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label619.Height = 0.3333333!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 3.333333!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label619.Tag = ""
        Me.Label619.Text = "PROV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INIT"
        Me.Label619.Top = 3.447166!
        Me.Label619.Width = 0.5104167!
        '
        'Label620
        '
        Me.Label620.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label620.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label620.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label620.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label620.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label620.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label620.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label620.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label620.Height = 0.3333333!
        Me.Label620.HyperLink = Nothing
        Me.Label620.Left = 3.833333!
        Me.Label620.Name = "Label620"
        Me.Label620.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label620.Tag = ""
        Me.Label620.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN"
        Me.Label620.Top = 3.447166!
        Me.Label620.Width = 0.4895833!
        '
        'Label621
        '
        Me.Label621.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label621.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label621.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label621.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label621.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label621.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label621.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label621.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label621.Height = 0.3333333!
        Me.Label621.HyperLink = Nothing
        Me.Label621.Left = 4.333333!
        Me.Label621.Name = "Label621"
        Me.Label621.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label621.Tag = ""
        Me.Label621.Text = "PROV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INIT"
        Me.Label621.Top = 3.447166!
        Me.Label621.Width = 0.5!
        '
        'Label622
        '
        Me.Label622.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label622.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label622.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label622.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label622.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label622.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label622.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label622.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label622.Height = 0.28125!
        Me.Label622.HyperLink = Nothing
        Me.Label622.Left = 4.833333!
        Me.Label622.Name = "Label622"
        Me.Label622.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label622.Tag = ""
        Me.Label622.Text = "PARENT SIGN OUT DAILY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label622.Top = 3.165916!
        Me.Label622.Width = 2.625!
        '
        'Label623
        '
        Me.Label623.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Height = 0.3333333!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 5.25!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label623.Tag = ""
        Me.Label623.Text = "PARENT'S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SIGNATURE"
        Me.Label623.Top = 3.447166!
        Me.Label623.Width = 1.5!
        '
        'Label624
        '
        Me.Label624.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Height = 0.3333333!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 4.833333!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label624.Tag = ""
        Me.Label624.Text = "TIME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUT"
        Me.Label624.Top = 3.447166!
        Me.Label624.Width = 0.4166667!
        '
        'Label625
        '
        Me.Label625.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Height = 0.3333333!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 6.75!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label625.Tag = ""
        Me.Label625.Text = "ABSENCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "REASON"
        Me.Label625.Top = 3.447166!
        Me.Label625.Width = 0.7083333!
        '
        'Text690
        '
        Me.Text690.DataField = "OtherRate2"
        Me.Text690.Height = 0.1666667!
        Me.Text690.Left = 2.25!
        Me.Text690.Name = "Text690"
        Me.Text690.OutputFormat = resources.GetString("Text690.OutputFormat")
        Me.Text690.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text690.Tag = ""
        Me.Text690.Text = "OtherRate2"
        Me.Text690.Top = 1.291666!
        Me.Text690.Width = 1.010417!
        '
        'Text691
        '
        Me.Text691.DataField = "OtherRate3"
        Me.Text691.Height = 0.1666667!
        Me.Text691.Left = 2.25!
        Me.Text691.Name = "Text691"
        Me.Text691.OutputFormat = resources.GetString("Text691.OutputFormat")
        Me.Text691.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text691.Tag = ""
        Me.Text691.Text = "OtherRate3"
        Me.Text691.Top = 1.458333!
        Me.Text691.Width = 1.010417!
        '
        'Text575
        '
        Me.Text575.CanGrow = False
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1666667!
        Me.Text575.Left = 5.541667!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; white-space: nowrap"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.5625!
        Me.Text575.Width = 2.375!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.625!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0.0625!
        Me.Label474.Width = 1.291667!
        '
        'Text573
        '
        Me.Text573.CanGrow = False
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1666667!
        Me.Text573.Left = 5.541667!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; white-space: nowrap"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.2291667!
        Me.Text573.Width = 2.375!
        '
        'Text574
        '
        Me.Text574.CanGrow = False
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = 5.541667!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; white-space: nowrap"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.3958333!
        Me.Text574.Width = 2.375!
        '
        'txtScheduleStartDate
        '
        Me.txtScheduleStartDate.CanGrow = False
        Me.txtScheduleStartDate.DataField = "DorreRixStartDate"
        Me.txtScheduleStartDate.Height = 0.1666667!
        Me.txtScheduleStartDate.Left = 1.864583!
        Me.txtScheduleStartDate.Name = "txtScheduleStartDate"
        Me.txtScheduleStartDate.OutputFormat = resources.GetString("txtScheduleStartDate.OutputFormat")
        Me.txtScheduleStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtScheduleStartDate.Tag = ""
        Me.txtScheduleStartDate.Text = "DorreRixStartDate"
        Me.txtScheduleStartDate.Top = 0.75!
        Me.txtScheduleStartDate.Width = 0.6145833!
        '
        'Text694
        '
        Me.Text694.CanGrow = False
        Me.Text694.DataField = "DorreRixStopDate"
        Me.Text694.Height = 0.1666667!
        Me.Text694.Left = 3.104167!
        Me.Text694.Name = "Text694"
        Me.Text694.OutputFormat = resources.GetString("Text694.OutputFormat")
        Me.Text694.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text694.Tag = ""
        Me.Text694.Text = "DorreRixStopDate"
        Me.Text694.Top = 0.75!
        Me.Text694.Width = 0.6145833!
        '
        'Label696
        '
        Me.Label696.Height = 0.1666667!
        Me.Label696.HyperLink = Nothing
        Me.Label696.Left = 2.510417!
        Me.Label696.Name = "Label696"
        Me.Label696.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label696.Tag = ""
        Me.Label696.Text = "Stop Date:"
        Me.Label696.Top = 0.75!
        Me.Label696.Width = 0.5833333!
        '
        'Text697
        '
        Me.Text697.CanGrow = False
        Me.Text697.DataField = "SpecialistName"
        Me.Text697.Height = 0.1666667!
        Me.Text697.Left = 4.364583!
        Me.Text697.Name = "Text697"
        Me.Text697.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text697.Tag = ""
        Me.Text697.Text = "SpecialistName"
        Me.Text697.Top = 0.75!
        Me.Text697.Width = 1.46875!
        '
        'Label698
        '
        Me.Label698.Height = 0.1666667!
        Me.Label698.HyperLink = Nothing
        Me.Label698.Left = 3.760417!
        Me.Label698.Name = "Label698"
        Me.Label698.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label698.Tag = ""
        Me.Label698.Text = "Specialist:"
        Me.Label698.Top = 0.75!
        Me.Label698.Width = 0.5625!
        '
        'Text700
        '
        Me.Text700.CanGrow = False
        Me.Text700.DataField = "FullMonthName"
        Me.Text700.Height = 0.1666667!
        Me.Text700.Left = 0.03125!
        Me.Text700.Name = "Text700"
        Me.Text700.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.Text700.Tag = ""
        Me.Text700.Text = "FullMonthName"
        Me.Text700.Top = 0.7395833!
        Me.Text700.Width = 0.625!
        '
        'Text701
        '
        Me.Text701.CanGrow = False
        Me.Text701.DataField = "ScheduleYear"
        Me.Text701.Height = 0.1666667!
        Me.Text701.Left = 0.65625!
        Me.Text701.Name = "Text701"
        Me.Text701.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: bold; text-align: left; white-space: nowrap"
        Me.Text701.Tag = ""
        Me.Text701.Text = "ScheduleYear"
        Me.Text701.Top = 0.7395833!
        Me.Text701.Width = 0.5833333!
        '
        'Label702
        '
        Me.Label702.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label702.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label702.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label702.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label702.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label702.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label702.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label702.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label702.Height = 0.28125!
        Me.Label702.HyperLink = Nothing
        Me.Label702.Left = 7.458333!
        Me.Label702.Name = "Label702"
        Me.Label702.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label702.Tag = ""
        Me.Label702.Text = "OFFICE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USE"
        Me.Label702.Top = 3.165916!
        Me.Label702.Width = 0.5!
        '
        'Label703
        '
        Me.Label703.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Height = 0.3333333!
        Me.Label703.HyperLink = Nothing
        Me.Label703.Left = 7.458333!
        Me.Label703.Name = "Label703"
        Me.Label703.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label703.Tag = ""
        Me.Label703.Text = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS"
        Me.Label703.Top = 3.447166!
        Me.Label703.Width = 0.5!
        '
        'Line706
        '
        Me.Line706.Height = 0.5833338!
        Me.Line706.Left = 5!
        Me.Line706.LineWeight = 0!
        Me.Line706.Name = "Line706"
        Me.Line706.Tag = ""
        Me.Line706.Top = 1.968!
        Me.Line706.Width = 0!
        Me.Line706.X1 = 5.0!
        Me.Line706.X2 = 5!
        Me.Line706.Y1 = 1.968!
        Me.Line706.Y2 = 2.551334!
        '
        'Line707
        '
        Me.Line707.Height = 0.5833338!
        Me.Line707.Left = 3.958333!
        Me.Line707.LineWeight = 0!
        Me.Line707.Name = "Line707"
        Me.Line707.Tag = ""
        Me.Line707.Top = 1.968!
        Me.Line707.Width = 0!
        Me.Line707.X1 = 3.958333!
        Me.Line707.X2 = 3.958333!
        Me.Line707.Y1 = 1.968!
        Me.Line707.Y2 = 2.551334!
        '
        'Line710
        '
        Me.Line710.Height = 0.5833338!
        Me.Line710.Left = 7.958333!
        Me.Line710.LineWeight = 0!
        Me.Line710.Name = "Line710"
        Me.Line710.Tag = ""
        Me.Line710.Top = 1.968!
        Me.Line710.Width = 0!
        Me.Line710.X1 = 7.958333!
        Me.Line710.X2 = 7.958333!
        Me.Line710.Y1 = 1.968!
        Me.Line710.Y2 = 2.551334!
        '
        'Text592
        '
        Me.Text592.Height = 0.3125!
        Me.Text592.HyperLink = Nothing
        Me.Text592.Left = 3.291667!
        Me.Text592.Name = "Text592"
        Me.Text592.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Text592.Tag = ""
        Me.Text592.Text = "Variable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schedule"
        Me.Text592.Top = 1.1875!
        Me.Text592.Width = 1.0!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.CanGrow = False
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1659722!
        Me.txtScheduleID.Left = 6.416667!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 1.125!
        Me.txtScheduleID.Width = 1.541667!
        '
        'Text722
        '
        Me.Text722.CanGrow = False
        Me.Text722.DataField = "SpecialistPhone"
        Me.Text722.Height = 0.1666667!
        Me.Text722.Left = 6.291667!
        Me.Text722.Name = "Text722"
        Me.Text722.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; white-space: nowrap"
        Me.Text722.Tag = ""
        Me.Text722.Text = "SpecialistPhone"
        Me.Text722.Top = 0.75!
        Me.Text722.Width = 0.96875!
        '
        'chkVariable
        '
        Me.chkVariable.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkVariable.DataField = "Variable"
        Me.chkVariable.Height = 0.1879167!
        Me.chkVariable.Left = 3.292001!
        Me.chkVariable.Name = "chkVariable"
        Me.chkVariable.Style = ""
        Me.chkVariable.Text = ""
        Me.chkVariable.Top = 1.499833!
        Me.chkVariable.Width = 1.0!
        '
        'Line2
        '
        Me.Line2.Height = 1.583!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.9170001!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 0!
        Me.Line2.Y1 = 0.9170001!
        Me.Line2.Y2 = 2.5!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Label637, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Label642, Me.Label643, Me.Label644, Me.Line645, Me.Label646, Me.Line647, Me.Label648, Me.Line649, Me.Label650, Me.Line651, Me.Label652, Me.Line653, Me.Label654, Me.Line655, Me.Label657, Me.Label658, Me.Label659, Me.Label660, Me.Label661, Me.Label662, Me.Label663, Me.Label664, Me.Label665, Me.Label666, Me.Label667, Me.Label668, Me.Line669, Me.Line670, Me.Line671, Me.Line672, Me.Line673, Me.Line674, Me.Label676, Me.Box677, Me.Box678, Me.Label679, Me.Label680, Me.Box681, Me.Label682, Me.Text86, Me.Box713, Me.Label536, Me.placeHolder, Me.Line1, Me.brbBarcode})
        Me.AttendanceSheetIDFooter.Height = 3.020834!
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        '
        'Line537
        '
        Me.Line537.Height = 0!
        Me.Line537.Left = 0.01!
        Me.Line537.LineWeight = 0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 1.051583!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0.01!
        Me.Line537.X2 = 3.635!
        Me.Line537.Y1 = 1.051583!
        Me.Line537.Y2 = 1.051583!
        '
        'Line538
        '
        Me.Line538.Height = 0!
        Me.Line538.Left = 3.885!
        Me.Line538.LineWeight = 0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 1.051583!
        Me.Line538.Width = 4.041667!
        Me.Line538.X1 = 3.885!
        Me.Line538.X2 = 7.926667!
        Me.Line538.Y1 = 1.051583!
        Me.Line538.Y2 = 1.051583!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.01!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 1.062!
        Me.Label539.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.385!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 1.062!
        Me.Label540.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.885!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 1.062!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.687083!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 1.062!
        Me.Label542.Width = 1.25!
        '
        'Label637
        '
        Me.Label637.Height = 0.2083333!
        Me.Label637.HyperLink = Nothing
        Me.Label637.Left = 3.062083!
        Me.Label637.Name = "Label637"
        Me.Label637.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center; text-decoration: underline"
        Me.Label637.Tag = ""
        Me.Label637.Text = "OFFICE USE ONLY"
        Me.Label637.Top = 1.291167!
        Me.Label637.Width = 1.458333!
        '
        'Label638
        '
        Me.Label638.Height = 0.1666667!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 0.05166668!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label638.Tag = ""
        Me.Label638.Text = "HOURLY PAY"
        Me.Label638.Top = 1.562!
        Me.Label638.Width = 1.916667!
        '
        'Label639
        '
        Me.Label639.Height = 0.1666667!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 0.05166668!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label639.Tag = ""
        Me.Label639.Text = "DAILY PAY"
        Me.Label639.Top = 1.728667!
        Me.Label639.Width = 1.916667!
        '
        'Label640
        '
        Me.Label640.Height = 0.1666667!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 0.05166668!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label640.Tag = ""
        Me.Label640.Text = "WEEKLY PAY"
        Me.Label640.Top = 1.895333!
        Me.Label640.Width = 1.916667!
        '
        'Label641
        '
        Me.Label641.Height = 0.1666667!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 0.05166668!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label641.Tag = ""
        Me.Label641.Text = "MONTHLY PAY"
        Me.Label641.Top = 2.062!
        Me.Label641.Width = 1.916667!
        '
        'Label642
        '
        Me.Label642.Height = 0.1666667!
        Me.Label642.HyperLink = Nothing
        Me.Label642.Left = 0.05166668!
        Me.Label642.Name = "Label642"
        Me.Label642.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label642.Tag = ""
        Me.Label642.Text = "OTHER"
        Me.Label642.Top = 2.228667!
        Me.Label642.Width = 1.916667!
        '
        'Label643
        '
        Me.Label643.Height = 0.1666667!
        Me.Label643.HyperLink = Nothing
        Me.Label643.Left = 0.05166668!
        Me.Label643.Name = "Label643"
        Me.Label643.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label643.Tag = ""
        Me.Label643.Text = "OTHER"
        Me.Label643.Top = 2.395333!
        Me.Label643.Width = 1.916667!
        '
        'Label644
        '
        Me.Label644.Height = 0.1666667!
        Me.Label644.HyperLink = Nothing
        Me.Label644.Left = 2.093333!
        Me.Label644.Name = "Label644"
        Me.Label644.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label644.Tag = ""
        Me.Label644.Text = "$"
        Me.Label644.Top = 1.562!
        Me.Label644.Width = 0.1666667!
        '
        'Line645
        '
        Me.Line645.Height = 0!
        Me.Line645.Left = 2.093333!
        Me.Line645.LineWeight = 0!
        Me.Line645.Name = "Line645"
        Me.Line645.Tag = ""
        Me.Line645.Top = 1.728667!
        Me.Line645.Width = 0.5625!
        Me.Line645.X1 = 2.093333!
        Me.Line645.X2 = 2.655833!
        Me.Line645.Y1 = 1.728667!
        Me.Line645.Y2 = 1.728667!
        '
        'Label646
        '
        Me.Label646.Height = 0.1666667!
        Me.Label646.HyperLink = Nothing
        Me.Label646.Left = 2.093333!
        Me.Label646.Name = "Label646"
        Me.Label646.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label646.Tag = ""
        Me.Label646.Text = "$"
        Me.Label646.Top = 1.728667!
        Me.Label646.Width = 0.1666667!
        '
        'Line647
        '
        Me.Line647.Height = 0!
        Me.Line647.Left = 2.093333!
        Me.Line647.LineWeight = 0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 1.895333!
        Me.Line647.Width = 0.5625!
        Me.Line647.X1 = 2.093333!
        Me.Line647.X2 = 2.655833!
        Me.Line647.Y1 = 1.895333!
        Me.Line647.Y2 = 1.895333!
        '
        'Label648
        '
        Me.Label648.Height = 0.1666667!
        Me.Label648.HyperLink = Nothing
        Me.Label648.Left = 2.093333!
        Me.Label648.Name = "Label648"
        Me.Label648.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label648.Tag = ""
        Me.Label648.Text = "$"
        Me.Label648.Top = 1.895333!
        Me.Label648.Width = 0.1666667!
        '
        'Line649
        '
        Me.Line649.Height = 0!
        Me.Line649.Left = 2.093333!
        Me.Line649.LineWeight = 0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 2.062!
        Me.Line649.Width = 0.5625!
        Me.Line649.X1 = 2.093333!
        Me.Line649.X2 = 2.655833!
        Me.Line649.Y1 = 2.062!
        Me.Line649.Y2 = 2.062!
        '
        'Label650
        '
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 2.093333!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 2.062!
        Me.Label650.Width = 0.1666667!
        '
        'Line651
        '
        Me.Line651.Height = 0!
        Me.Line651.Left = 2.093333!
        Me.Line651.LineWeight = 0!
        Me.Line651.Name = "Line651"
        Me.Line651.Tag = ""
        Me.Line651.Top = 2.228667!
        Me.Line651.Width = 0.5625!
        Me.Line651.X1 = 2.093333!
        Me.Line651.X2 = 2.655833!
        Me.Line651.Y1 = 2.228667!
        Me.Line651.Y2 = 2.228667!
        '
        'Label652
        '
        Me.Label652.Height = 0.1666667!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 2.093333!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label652.Tag = ""
        Me.Label652.Text = "$"
        Me.Label652.Top = 2.228667!
        Me.Label652.Width = 0.1666667!
        '
        'Line653
        '
        Me.Line653.Height = 0!
        Me.Line653.Left = 2.093333!
        Me.Line653.LineWeight = 0!
        Me.Line653.Name = "Line653"
        Me.Line653.Tag = ""
        Me.Line653.Top = 2.395333!
        Me.Line653.Width = 0.5625!
        Me.Line653.X1 = 2.093333!
        Me.Line653.X2 = 2.655833!
        Me.Line653.Y1 = 2.395333!
        Me.Line653.Y2 = 2.395333!
        '
        'Label654
        '
        Me.Label654.Height = 0.1666667!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 2.093333!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label654.Tag = ""
        Me.Label654.Text = "$"
        Me.Label654.Top = 2.395333!
        Me.Label654.Width = 0.1666667!
        '
        'Line655
        '
        Me.Line655.Height = 0!
        Me.Line655.Left = 2.093333!
        Me.Line655.LineWeight = 0!
        Me.Line655.Name = "Line655"
        Me.Line655.Tag = ""
        Me.Line655.Top = 2.562!
        Me.Line655.Width = 0.5625!
        Me.Line655.X1 = 2.093333!
        Me.Line655.X2 = 2.655833!
        Me.Line655.Y1 = 2.562!
        Me.Line655.Y2 = 2.562!
        '
        'Label657
        '
        Me.Label657.Height = 0.1666667!
        Me.Label657.HyperLink = Nothing
        Me.Label657.Left = 2.739167!
        Me.Label657.Name = "Label657"
        Me.Label657.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label657.Tag = ""
        Me.Label657.Text = "x"
        Me.Label657.Top = 1.562!
        Me.Label657.Width = 0.1666667!
        '
        'Label658
        '
        Me.Label658.Height = 0.1666667!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 2.739167!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label658.Tag = ""
        Me.Label658.Text = "x"
        Me.Label658.Top = 1.728667!
        Me.Label658.Width = 0.1666667!
        '
        'Label659
        '
        Me.Label659.Height = 0.1666667!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 2.739167!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label659.Tag = ""
        Me.Label659.Text = "x"
        Me.Label659.Top = 1.895333!
        Me.Label659.Width = 0.1666667!
        '
        'Label660
        '
        Me.Label660.Height = 0.1666667!
        Me.Label660.HyperLink = Nothing
        Me.Label660.Left = 2.739167!
        Me.Label660.Name = "Label660"
        Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label660.Tag = ""
        Me.Label660.Text = "x"
        Me.Label660.Top = 2.062!
        Me.Label660.Width = 0.1666667!
        '
        'Label661
        '
        Me.Label661.Height = 0.1666667!
        Me.Label661.HyperLink = Nothing
        Me.Label661.Left = 2.739167!
        Me.Label661.Name = "Label661"
        Me.Label661.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label661.Tag = ""
        Me.Label661.Text = "x"
        Me.Label661.Top = 2.228667!
        Me.Label661.Width = 0.1666667!
        '
        'Label662
        '
        Me.Label662.Height = 0.1666667!
        Me.Label662.HyperLink = Nothing
        Me.Label662.Left = 2.739167!
        Me.Label662.Name = "Label662"
        Me.Label662.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label662.Tag = ""
        Me.Label662.Text = "x"
        Me.Label662.Top = 2.395333!
        Me.Label662.Width = 0.1666667!
        '
        'Label663
        '
        Me.Label663.Height = 0.1666667!
        Me.Label663.HyperLink = Nothing
        Me.Label663.Left = 3.082917!
        Me.Label663.Name = "Label663"
        Me.Label663.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label663.Tag = ""
        Me.Label663.Text = "HOURS OF CARE"
        Me.Label663.Top = 1.562!
        Me.Label663.Width = 1.135417!
        '
        'Label664
        '
        Me.Label664.Height = 0.1666667!
        Me.Label664.HyperLink = Nothing
        Me.Label664.Left = 3.082917!
        Me.Label664.Name = "Label664"
        Me.Label664.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label664.Tag = ""
        Me.Label664.Text = "DAYS OF CARE"
        Me.Label664.Top = 1.728667!
    End Sub

End Class
