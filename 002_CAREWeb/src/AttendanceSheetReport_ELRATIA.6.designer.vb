Partial Public Class AttendanceSheetReport_ELRATIA
	Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_ELRATIA))
        Me.Line896.X2 = 3.458333!
        Me.Line896.Y1 = 4.666667!
        Me.Line896.Y2 = 4.666667!
        Me.Line897.Height = 0!
        Me.Line897.Left = 3.75!
        Me.Line897.LineWeight = 0!
        Me.Line897.Name = "Line897"
        Me.Line897.Tag = ""
        Me.Line897.Top = 4.666667!
        Me.Line897.Width = 1.083333!
        Me.Line897.X1 = 3.75!
        Me.Line897.X2 = 4.833333!
        Me.Line897.Y1 = 4.666667!
        Me.Line897.Y2 = 4.666667!
        Me.Line898.Height = 0!
        Me.Line898.Left = 5!
        Me.Line898.LineWeight = 0!
        Me.Line898.Name = "Line898"
        Me.Line898.Tag = ""
        Me.Line898.Top = 4.666667!
        Me.Line898.Width = 2.5!
        Me.Line898.X1 = 5!
        Me.Line898.X2 = 7.5!
        Me.Line898.Y1 = 4.666667!
        Me.Line898.Y2 = 4.666667!
        Me.Line899.Height = 0!
        Me.Line899.Left = 0.5!
        Me.Line899.LineWeight = 0!
        Me.Line899.Name = "Line899"
        Me.Line899.Tag = ""
        Me.Line899.Top = 4.833333!
        Me.Line899.Width = 0.541667!
        Me.Line899.X1 = 0.5!
        Me.Line899.X2 = 1.041667!
        Me.Line899.Y1 = 4.833333!
        Me.Line899.Y2 = 4.833333!
        Me.Line900.Height = 0!
        Me.Line900.Left = 1.25!
        Me.Line900.LineWeight = 0!
        Me.Line900.Name = "Line900"
        Me.Line900.Tag = ""
        Me.Line900.Top = 4.833333!
        Me.Line900.Width = 0.541667!
        Me.Line900.X1 = 1.25!
        Me.Line900.X2 = 1.791667!
        Me.Line900.Y1 = 4.833333!
        Me.Line900.Y2 = 4.833333!
        Me.Line901.Height = 0!
        Me.Line901.Left = 2.083333!
        Me.Line901.LineWeight = 0!
        Me.Line901.Name = "Line901"
        Me.Line901.Tag = ""
        Me.Line901.Top = 4.833333!
        Me.Line901.Width = 0.541667!
        Me.Line901.X1 = 2.083333!
        Me.Line901.X2 = 2.625!
        Me.Line901.Y1 = 4.833333!
        Me.Line901.Y2 = 4.833333!
        Me.Line902.Height = 0!
        Me.Line902.Left = 2.916667!
        Me.Line902.LineWeight = 0!
        Me.Line902.Name = "Line902"
        Me.Line902.Tag = ""
        Me.Line902.Top = 4.833333!
        Me.Line902.Width = 0.541666!
        Me.Line902.X1 = 2.916667!
        Me.Line902.X2 = 3.458333!
        Me.Line902.Y1 = 4.833333!
        Me.Line902.Y2 = 4.833333!
        Me.Line903.Height = 0!
        Me.Line903.Left = 3.75!
        Me.Line903.LineWeight = 0!
        Me.Line903.Name = "Line903"
        Me.Line903.Tag = ""
        Me.Line903.Top = 4.833333!
        Me.Line903.Width = 1.083333!
        Me.Line903.X1 = 3.75!
        Me.Line903.X2 = 4.833333!
        Me.Line903.Y1 = 4.833333!
        Me.Line903.Y2 = 4.833333!
        Me.Line904.Height = 0!
        Me.Line904.Left = 5!
        Me.Line904.LineWeight = 0!
        Me.Line904.Name = "Line904"
        Me.Line904.Tag = ""
        Me.Line904.Top = 4.833333!
        Me.Line904.Width = 2.5!
        Me.Line904.X1 = 5!
        Me.Line904.X2 = 7.5!
        Me.Line904.Y1 = 4.833333!
        Me.Line904.Y2 = 4.833333!
        Me.Line905.Height = 0!
        Me.Line905.Left = 0.5!
        Me.Line905.LineWeight = 0!
        Me.Line905.Name = "Line905"
        Me.Line905.Tag = ""
        Me.Line905.Top = 5!
        Me.Line905.Width = 0.541667!
        Me.Line905.X1 = 0.5!
        Me.Line905.X2 = 1.041667!
        Me.Line905.Y1 = 5!
        Me.Line905.Y2 = 5!
        Me.Line906.Height = 0!
        Me.Line906.Left = 1.25!
        Me.Line906.LineWeight = 0!
        Me.Line906.Name = "Line906"
        Me.Line906.Tag = ""
        Me.Line906.Top = 5!
        Me.Line906.Width = 0.541667!
        Me.Line906.X1 = 1.25!
        Me.Line906.X2 = 1.791667!
        Me.Line906.Y1 = 5!
        Me.Line906.Y2 = 5!
        Me.Line907.Height = 0!
        Me.Line907.Left = 2.083333!
        Me.Line907.LineWeight = 0!
        Me.Line907.Name = "Line907"
        Me.Line907.Tag = ""
        Me.Line907.Top = 5!
        Me.Line907.Width = 0.541667!
        Me.Line907.X1 = 2.083333!
        Me.Line907.X2 = 2.625!
        Me.Line907.Y1 = 5!
        Me.Line907.Y2 = 5!
        Me.Line908.Height = 0!
        Me.Line908.Left = 2.916667!
        Me.Line908.LineWeight = 0!
        Me.Line908.Name = "Line908"
        Me.Line908.Tag = ""
        Me.Line908.Top = 5!
        Me.Line908.Width = 0.541666!
        Me.Line908.X1 = 2.916667!
        Me.Line908.X2 = 3.458333!
        Me.Line908.Y1 = 5!
        Me.Line908.Y2 = 5!
        Me.Line909.Height = 0!
        Me.Line909.Left = 3.75!
        Me.Line909.LineWeight = 0!
        Me.Line909.Name = "Line909"
        Me.Line909.Tag = ""
        Me.Line909.Top = 5!
        Me.Line909.Width = 1.083333!
        Me.Line909.X1 = 3.75!
        Me.Line909.X2 = 4.833333!
        Me.Line909.Y1 = 5!
        Me.Line909.Y2 = 5!
        Me.Line910.Height = 0!
        Me.Line910.Left = 5!
        Me.Line910.LineWeight = 0!
        Me.Line910.Name = "Line910"
        Me.Line910.Tag = ""
        Me.Line910.Top = 5!
        Me.Line910.Width = 2.5!
        Me.Line910.X1 = 5!
        Me.Line910.X2 = 7.5!
        Me.Line910.Y1 = 5!
        Me.Line910.Y2 = 5!
        Me.Line911.Height = 0!
        Me.Line911.Left = 0.5!
        Me.Line911.LineWeight = 0!
        Me.Line911.Name = "Line911"
        Me.Line911.Tag = ""
        Me.Line911.Top = 5.166667!
        Me.Line911.Width = 0.541667!
        Me.Line911.X1 = 0.5!
        Me.Line911.X2 = 1.041667!
        Me.Line911.Y1 = 5.166667!
        Me.Line911.Y2 = 5.166667!
        Me.Line912.Height = 0!
        Me.Line912.Left = 1.25!
        Me.Line912.LineWeight = 0!
        Me.Line912.Name = "Line912"
        Me.Line912.Tag = ""
        Me.Line912.Top = 5.166667!
        Me.Line912.Width = 0.541667!
        Me.Line912.X1 = 1.25!
        Me.Line912.X2 = 1.791667!
        Me.Line912.Y1 = 5.166667!
        Me.Line912.Y2 = 5.166667!
        Me.Line913.Height = 0!
        Me.Line913.Left = 2.083333!
        Me.Line913.LineWeight = 0!
        Me.Line913.Name = "Line913"
        Me.Line913.Tag = ""
        Me.Line913.Top = 5.166667!
        Me.Line913.Width = 0.541667!
        Me.Line913.X1 = 2.083333!
        Me.Line913.X2 = 2.625!
        Me.Line913.Y1 = 5.166667!
        Me.Line913.Y2 = 5.166667!
        Me.Line914.Height = 0!
        Me.Line914.Left = 2.916667!
        Me.Line914.LineWeight = 0!
        Me.Line914.Name = "Line914"
        Me.Line914.Tag = ""
        Me.Line914.Top = 5.166667!
        Me.Line914.Width = 0.541666!
        Me.Line914.X1 = 2.916667!
        Me.Line914.X2 = 3.458333!
        Me.Line914.Y1 = 5.166667!
        Me.Line914.Y2 = 5.166667!
        Me.Line915.Height = 0!
        Me.Line915.Left = 3.75!
        Me.Line915.LineWeight = 0!
        Me.Line915.Name = "Line915"
        Me.Line915.Tag = ""
        Me.Line915.Top = 5.166667!
        Me.Line915.Width = 1.083333!
        Me.Line915.X1 = 3.75!
        Me.Line915.X2 = 4.833333!
        Me.Line915.Y1 = 5.166667!
        Me.Line915.Y2 = 5.166667!
        Me.Line916.Height = 0!
        Me.Line916.Left = 5!
        Me.Line916.LineWeight = 0!
        Me.Line916.Name = "Line916"
        Me.Line916.Tag = ""
        Me.Line916.Top = 5.166667!
        Me.Line916.Width = 2.5!
        Me.Line916.X1 = 5!
        Me.Line916.X2 = 7.5!
        Me.Line916.Y1 = 5.166667!
        Me.Line916.Y2 = 5.166667!
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.2917!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.16!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.746!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "ProviderAddress"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.16!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "ProviderAddress"
        Me.Text760.Top = 0.958!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "ProviderCityZip"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.16!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "ProviderCityZip"
        Me.Text761.Top = 1.206!
        Me.Text761.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text448, Me.Label590, Me.Text471, Me.Label591, Me.Label592, Me.Text588, Me.Label620, Me.Label619, Me.Label618, Me.Label617, Me.Label616, Me.Label615, Me.Label614, Me.Label583, Me.Box594, Me.Text575, Me.Text446, Me.Text447, Me.Text573, Me.Text574, Me.Text581, Me.Label582, Me.Label584, Me.Label585, Me.Line586, Me.Line587, Me.Line589, Me.Label595, Me.Label596, Me.Label597, Me.Label598, Me.Label599, Me.Text600, Me.Text601, Me.Text602, Me.Line603, Me.Text604, Me.Text605, Me.Label606, Me.Label607, Me.Label608, Me.Label609, Me.Label610, Me.Text611, Me.Text612, Me.Text613, Me.Text992, Me.Label993, Me.Text994, Me.Label995})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Height = 2.22!
        Me.ProgramIDHeader.KeepTogether = True
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.2083333!
        Me.Text448.Left = 2.541667!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text448.Tag = ""
        Me.Text448.Text = "ChildName"
        Me.Text448.Top = 0.6666667!
        Me.Text448.Width = 2.916667!
        '
        'Label590
        '
        Me.Label590.Height = 0.1666667!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 2.541667!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label590.Tag = ""
        Me.Label590.Text = "Child's Name"
        Me.Label590.Top = 0.875!
        Me.Label590.Width = 1.25!
        '
        'Text471
        '
        Me.Text471.DataField = "DOB"
        Me.Text471.Height = 0.2083333!
        Me.Text471.Left = 6.416667!
        Me.Text471.Name = "Text471"
        Me.Text471.OutputFormat = resources.GetString("Text471.OutputFormat")
        Me.Text471.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: normal; text-align: left"
        Me.Text471.Tag = ""
        Me.Text471.Text = "DOB"
        Me.Text471.Top = 0.6666667!
        Me.Text471.Width = 0.91875!
        '
        'Label591
        '
        Me.Label591.Height = 0.1666667!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 6.4375!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label591.Tag = ""
        Me.Label591.Text = "Date of Birth"
        Me.Label591.Top = 0.875!
        Me.Label591.Width = 0.8333333!
        '
        'Label592
        '
        Me.Label592.Height = 0.1666667!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 5.5!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label592.Tag = ""
        Me.Label592.Text = "Child ID#"
        Me.Label592.Top = 0.875!
        Me.Label592.Width = 0.9166667!
        '
        'Text588
        '
        Me.Text588.DataField = "ChildID"
        Me.Text588.Height = 0.2083333!
        Me.Text588.Left = 5.5!
        Me.Text588.Name = "Text588"
        Me.Text588.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: normal; text-align: left"
        Me.Text588.Tag = ""
        Me.Text588.Text = "ChildID"
        Me.Text588.Top = 0.6666667!
        Me.Text588.Width = 0.91875!
        '
        'Label620
        '
        Me.Label620.Height = 0.1666667!
        Me.Label620.HyperLink = Nothing
        Me.Label620.Left = 5!
        Me.Label620.Name = "Label620"
        Me.Label620.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label620.Tag = ""
        Me.Label620.Text = "Reason For Absence/Variance"
        Me.Label620.Top = 2!
        Me.Label620.Width = 2.458333!
        '
        'Label619
        '
        Me.Label619.Height = 0.1666667!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 3.75!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label619.Tag = ""
        Me.Label619.Text = "Office Use Only"
        Me.Label619.Top = 2!
        Me.Label619.Width = 1.208333!
        '
        'Label618
        '
        Me.Label618.Height = 0.1666667!
        Me.Label618.HyperLink = Nothing
        Me.Label618.Left = 2.916667!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label618.Tag = ""
        Me.Label618.Text = "Time Out"
        Me.Label618.Top = 2!
        Me.Label618.Width = 0.7916667!
        '
        'Label617
        '
        Me.Label617.Height = 0.1666667!
        Me.Label617.HyperLink = Nothing
        Me.Label617.Left = 2.083333!
        Me.Label617.Name = "Label617"
        Me.Label617.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label617.Tag = ""
        Me.Label617.Text = "Time In"
        Me.Label617.Top = 2!
        Me.Label617.Width = 0.7916667!
        '
        'Label616
        '
        Me.Label616.Height = 0.1666667!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 1.25!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label616.Tag = ""
        Me.Label616.Text = "Time Out"
        Me.Label616.Top = 2!
        Me.Label616.Width = 0.7916667!
        '
        'Label615
        '
        Me.Label615.Height = 0.1666667!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 0.5!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label615.Tag = ""
        Me.Label615.Text = "Time In"
        Me.Label615.Top = 2!
        Me.Label615.Width = 0.7083333!
        '
        'Label614
        '
        Me.Label614.Height = 0.1666667!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 0.04166668!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label614.Tag = ""
        Me.Label614.Text = "Date"
        Me.Label614.Top = 2!
        Me.Label614.Width = 0.375!
        '
        'Label583
        '
        Me.Label583.Height = 0.2083333!
        Me.Label583.HyperLink = Nothing
        Me.Label583.Left = 0!
        Me.Label583.Name = "Label583"
        Me.Label583.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cente" &
    "r"
        Me.Label583.Tag = ""
        Me.Label583.Text = "(See Back)"
        Me.Label583.Top = 0.2083333!
        Me.Label583.Visible = False
        Me.Label583.Width = 7.5!
        '
        'Box594
        '
        Me.Box594.BackColor = System.Drawing.Color.White
        Me.Box594.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box594.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box594.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box594.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box594.Height = 0.9166667!
        Me.Box594.Left = 0!
        Me.Box594.Name = "Box594"
        Me.Box594.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box594.Tag = ""
        Me.Box594.Top = 1.083333!
        Me.Box594.Width = 7.5!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhone"
        Me.Text575.Height = 0.1666667!
        Me.Text575.Left = 0!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Text575.Tag = ""
        Me.Text575.Text = "AgencyPhone"
        Me.Text575.Top = 0.5!
        Me.Text575.Width = 2.792!
        '
        'Text446
        '
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 0.9166667!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text446.Tag = ""
        Me.Text446.Text = "ProviderAddress"
        Me.Text446.Top = 1.291667!
        Me.Text446.Width = 2.791667!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 0.9166667!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 1.125!
        Me.Text447.Width = 1.666667!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1666667!
        Me.Text573.Left = 0!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666667!
        Me.Text573.Width = 2.792!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1666667!
        Me.Text574.Left = 0!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left; white-space: nowrap"
        Me.Text574.Tag = ""
        Me.Text574.Text = "AgencyCityStateZip"
        Me.Text574.Top = 0.3333333!
        Me.Text574.Width = 2.792!
        '
        'Text581
        '
        Me.Text581.DataField = "AgencyName"
        Me.Text581.Height = 0.1666667!
        Me.Text581.Left = 0!
        Me.Text581.Name = "Text581"
        Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text581.Tag = ""
        Me.Text581.Text = "AgencyName"
        Me.Text581.Top = 0!
        Me.Text581.Width = 2.791667!
        '
        'Label582
        '
        Me.Label582.Height = 0.2083333!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 0!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label582.Tag = ""
        Me.Label582.Text = "ATTENDANCE SHEET"
        Me.Label582.Top = 0!
        Me.Label582.Width = 7.5!
        '
        'Label584
        '
        Me.Label584.Height = 0.1666667!
        Me.Label584.HyperLink = Nothing
        Me.Label584.Left = 5.625!
        Me.Label584.Name = "Label584"
        Me.Label584.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label584.Tag = ""
        Me.Label584.Text = "Month"
        Me.Label584.Top = 0.25!
        Me.Label584.Width = 0.875!
        '
        'Label585
        '
        Me.Label585.Height = 0.1666667!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 6.865!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Year"
        Me.Label585.Top = 0.25!
        Me.Label585.Width = 0.59375!
        '
        'Line586
        '
        Me.Line586.Height = 0!
        Me.Line586.Left = 5.625!
        Me.Line586.LineWeight = 0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 0.25!
        Me.Line586.Width = 1.166667!
        Me.Line586.X1 = 5.625!
        Me.Line586.X2 = 6.791667!
        Me.Line586.Y1 = 0.25!
        Me.Line586.Y2 = 0.25!
        '
        'Line587
        '
        Me.Line587.Height = 0!
        Me.Line587.Left = 6.875!
        Me.Line587.LineWeight = 0!
        Me.Line587.Name = "Line587"
        Me.Line587.Tag = ""
        Me.Line587.Top = 0.25!
        Me.Line587.Width = 0.625!
        Me.Line587.X1 = 6.875!
        Me.Line587.X2 = 7.5!
        Me.Line587.Y1 = 0.25!
        Me.Line587.Y2 = 0.25!
        '
        'Line589
        '
        Me.Line589.Height = 0!
        Me.Line589.Left = 2.541667!
        Me.Line589.LineWeight = 0!
        Me.Line589.Name = "Line589"
        Me.Line589.Tag = ""
        Me.Line589.Top = 0.875!
        Me.Line589.Width = 4.958333!
        Me.Line589.X1 = 2.541667!
        Me.Line589.X2 = 7.5!
        Me.Line589.Y1 = 0.875!
        Me.Line589.Y2 = 0.875!
        '
        'Label595
        '
        Me.Label595.Height = 0.1666667!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.04166668!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label595.Tag = ""
        Me.Label595.Text = "Provider's Name:"
        Me.Label595.Top = 1.125!
        Me.Label595.Width = 0.875!
        '
        'Label596
        '
        Me.Label596.Height = 0.1666667!
        Me.Label596.HyperLink = Nothing
        Me.Label596.Left = 0.04166668!
        Me.Label596.Name = "Label596"
        Me.Label596.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label596.Tag = ""
        Me.Label596.Text = "Address:"
        Me.Label596.Top = 1.291667!
        Me.Label596.Width = 0.875!
        '
        'Label597
        '
        Me.Label597.Height = 0.1666667!
        Me.Label597.HyperLink = Nothing
        Me.Label597.Left = 0.04166668!
        Me.Label597.Name = "Label597"
        Me.Label597.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label597.Tag = ""
        Me.Label597.Text = "City, Zip:"
        Me.Label597.Top = 1.458333!
        Me.Label597.Width = 0.875!
        '
        'Label598
        '
        Me.Label598.Height = 0.1666667!
        Me.Label598.HyperLink = Nothing
        Me.Label598.Left = 0.04166668!
        Me.Label598.Name = "Label598"
        Me.Label598.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label598.Tag = ""
        Me.Label598.Text = "Phone:"
        Me.Label598.Top = 1.625!
        Me.Label598.Width = 0.875!
        '
        'Label599
        '
        Me.Label599.Height = 0.1666667!
        Me.Label599.HyperLink = Nothing
        Me.Label599.Left = 0.04166668!
        Me.Label599.Name = "Label599"
        Me.Label599.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label599.Tag = ""
        Me.Label599.Text = "Type:"
        Me.Label599.Top = 1.791667!
        Me.Label599.Width = 0.875!
        '
        'Text600
        '
        Me.Text600.DataField = "ProviderCityZip"
        Me.Text600.Height = 0.1666667!
        Me.Text600.Left = 0.9166667!
        Me.Text600.Name = "Text600"
        Me.Text600.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text600.Tag = ""
        Me.Text600.Text = "ProviderCityZip"
        Me.Text600.Top = 1.458333!
        Me.Text600.Width = 2.791667!
        '
        'Text601
        '
        Me.Text601.DataField = "ProviderPhone"
        Me.Text601.Height = 0.1666667!
        Me.Text601.Left = 0.9166667!
        Me.Text601.Name = "Text601"
        Me.Text601.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text601.Tag = ""
        Me.Text601.Text = "ProviderPhone"
        Me.Text601.Top = 1.625!
        Me.Text601.Width = 2.791667!
        '
        'Text602
        '
        Me.Text602.DataField = "ProviderType"
        Me.Text602.Height = 0.1666667!
        Me.Text602.Left = 0.9166667!
        Me.Text602.Name = "Text602"
        Me.Text602.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text602.Tag = ""
        Me.Text602.Text = "ProviderType"
        Me.Text602.Top = 1.791667!
        Me.Text602.Width = 2.791667!
        '
        'Line603
        '
        Me.Line603.Height = 0.916667!
        Me.Line603.Left = 3.75!
        Me.Line603.LineWeight = 0!
        Me.Line603.Name = "Line603"
        Me.Line603.Tag = ""
        Me.Line603.Top = 1.083333!
        Me.Line603.Width = 0!
        Me.Line603.X1 = 3.75!
        Me.Line603.X2 = 3.75!
        Me.Line603.Y1 = 1.083333!
        Me.Line603.Y2 = 2!
        '
        'Text604
        '
        Me.Text604.DataField = "FamilyAddress"
        Me.Text604.Height = 0.1666667!
        Me.Text604.Left = 4.75!
        Me.Text604.Name = "Text604"
        Me.Text604.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text604.Tag = ""
        Me.Text604.Text = "FamilyAddress"
        Me.Text604.Top = 1.291667!
        Me.Text604.Width = 2.708333!
        '
        'Text605
        '
        Me.Text605.DataField = "FamilyName"
        Me.Text605.Height = 0.1666667!
        Me.Text605.Left = 4.75!
        Me.Text605.Name = "Text605"
        Me.Text605.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text605.Tag = ""
        Me.Text605.Text = "FamilyName"
        Me.Text605.Top = 1.125!
        Me.Text605.Width = 1.541667!
        '
        'Label606
        '
        Me.Label606.Height = 0.1666667!
        Me.Label606.HyperLink = Nothing
        Me.Label606.Left = 3.791667!
        Me.Label606.Name = "Label606"
        Me.Label606.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label606.Tag = ""
        Me.Label606.Text = "Parent's Name:"
        Me.Label606.Top = 1.125!
        Me.Label606.Width = 0.9583333!
        '
        'Label607
        '
        Me.Label607.Height = 0.1666667!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 3.791667!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Address:"
        Me.Label607.Top = 1.291667!
        Me.Label607.Width = 0.9583333!
        '
        'Label608
        '
        Me.Label608.Height = 0.1666667!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 3.791667!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label608.Tag = ""
        Me.Label608.Text = "City, Zip:"
        Me.Label608.Top = 1.458333!
        Me.Label608.Width = 0.9583333!
        '
        'Label609
        '
        Me.Label609.Height = 0.1666667!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 3.791667!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label609.Tag = ""
        Me.Label609.Text = "Phone:"
        Me.Label609.Top = 1.625!
        Me.Label609.Width = 0.9583333!
        '
        'Label610
        '
        Me.Label610.Height = 0.1666667!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 3.791667!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label610.Tag = ""
        Me.Label610.Text = "Program Specialist:"
        Me.Label610.Top = 1.791667!
        Me.Label610.Width = 0.9583333!
        '
        'Text611
        '
        Me.Text611.DataField = "FamilyCityZip"
        Me.Text611.Height = 0.1666667!
        Me.Text611.Left = 4.75!
        Me.Text611.Name = "Text611"
        Me.Text611.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text611.Tag = ""
        Me.Text611.Text = "FamilyCityZip"
        Me.Text611.Top = 1.458333!
        Me.Text611.Width = 2.708333!
        '
        'Text612
        '
        Me.Text612.DataField = "FamilyPhone"
        Me.Text612.Height = 0.1666667!
        Me.Text612.Left = 4.75!
        Me.Text612.Name = "Text612"
        Me.Text612.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text612.Tag = ""
        Me.Text612.Text = "FamilyPhone"
        Me.Text612.Top = 1.625!
        Me.Text612.Width = 2.708333!
        '
        'Text613
        '
        Me.Text613.DataField = "Specialist"
        Me.Text613.Height = 0.1666667!
        Me.Text613.Left = 4.75!
        Me.Text613.Name = "Text613"
        Me.Text613.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text613.Tag = ""
        Me.Text613.Text = "Specialist"
        Me.Text613.Top = 1.791667!
        Me.Text613.Width = 2.708333!
        '
        'Text992
        '
        Me.Text992.DataField = "ProviderID"
        Me.Text992.Height = 0.1666667!
        Me.Text992.Left = 3.135417!
        Me.Text992.Name = "Text992"
        Me.Text992.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text992.Tag = ""
        Me.Text992.Text = "ProviderID"
        Me.Text992.Top = 1.104167!
        Me.Text992.Width = 0.5833333!
        '
        'Label993
        '
        Me.Label993.Height = 0.1666667!
        Me.Label993.HyperLink = Nothing
        Me.Label993.Left = 2.604167!
        Me.Label993.Name = "Label993"
        Me.Label993.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label993.Tag = ""
        Me.Label993.Text = "Prov ID:"
        Me.Label993.Top = 1.104167!
        Me.Label993.Width = 0.5!
        '
        'Text994
        '
        Me.Text994.DataField = "FamilyID"
        Me.Text994.Height = 0.1666667!
        Me.Text994.Left = 6.90625!
        Me.Text994.Name = "Text994"
        Me.Text994.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text994.Tag = ""
        Me.Text994.Text = "FamilyID"
        Me.Text994.Top = 1.125!
        Me.Text994.Width = 0.5833333!
        '
        'Label995
        '
        Me.Label995.Height = 0.1666667!
        Me.Label995.HyperLink = Nothing
        Me.Label995.Left = 6.291667!
        Me.Label995.Name = "Label995"
        Me.Label995.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label995.Tag = ""
        Me.Label995.Text = "Family ID:"
        Me.Label995.Top = 1.125!
        Me.Label995.Width = 0.625!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.CanGrow = False
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label983, Me.Label969, Me.Label970, Me.Label971, Me.Label972, Me.Label973, Me.Label974, Me.Label975, Me.Label976, Me.Label977, Me.Label980, Me.Box984, Me.Box985, Me.Label979})
        Me.ProgramIDFooter.Height = 8.2813!
        Me.ProgramIDFooter.KeepTogether = True
    End Sub

End Class
