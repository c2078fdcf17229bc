Option Strict Off
Option Explicit On

Partial Public Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscalReport_Detail))
        Me.Box377.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Height = 0.1666667!
        Me.Box377.Left = 7.583333!
        Me.Box377.Name = "Box377"
        Me.Box377.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box377.Tag = ""
        Me.Box377.Top = 0.1145833!
        Me.Box377.Width = 0.7083333!
        '
        'Text378
        '
        Me.Text378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text378.DataField = "CumulativeEnrollment"
        Me.Text378.Height = 0.1666667!
        Me.Text378.Left = 7.541667!
        Me.Text378.Name = "Text378"
        Me.Text378.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text378.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text378.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text378.Tag = ""
        Me.Text378.Text = "CumulativeEnrollment"
        Me.Text378.Top = 0.07291666!
        Me.Text378.Width = 0.7083333!
        '
        'Box381
        '
        Me.Box381.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box381.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box381.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box381.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box381.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box381.Height = 0.1666667!
        Me.Box381.Left = 7.583333!
        Me.Box381.Name = "Box381"
        Me.Box381.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box381.Tag = ""
        Me.Box381.Top = 0.40625!
        Me.Box381.Width = 2.375!
        '
        'Box382
        '
        Me.Box382.BackColor = System.Drawing.Color.White
        Me.Box382.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box382.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box382.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box382.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box382.Height = 0.1666667!
        Me.Box382.Left = 7.541667!
        Me.Box382.Name = "Box382"
        Me.Box382.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box382.Tag = ""
        Me.Box382.Top = 0.3645833!
        Me.Box382.Width = 2.375!
        '
        'Text383
        '
        Me.Text383.DataField = "CalculatedRevenue"
        Me.Text383.Height = 0.1458333!
        Me.Text383.Left = 8.833333!
        Me.Text383.Name = "Text383"
        Me.Text383.OutputFormat = resources.GetString("Text383.OutputFormat")
        Me.Text383.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text383.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text383.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text383.Tag = ""
        Me.Text383.Text = "CalculatedRevenue"
        Me.Text383.Top = 0.375!
        Me.Text383.Width = 1.072917!
        '
        'Label384
        '
        Me.Label384.Height = 0.1458333!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 7.583333!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label384.Tag = ""
        Me.Label384.Text = "Calculated Revenue:"
        Me.Label384.Top = 0.375!
        Me.Label384.Width = 1.208333!
        '
        'txtAgeGroupSubtotal
        '
        Me.txtAgeGroupSubtotal.DataField = "AgeGroup"
        Me.txtAgeGroupSubtotal.Height = 0.1875!
        Me.txtAgeGroupSubtotal.Left = 0.04166668!
        Me.txtAgeGroupSubtotal.Name = "txtAgeGroupSubtotal"
        Me.txtAgeGroupSubtotal.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtAgeGroupSubtotal.Tag = ""
        Me.txtAgeGroupSubtotal.Text = "AgeGroup"
        Me.txtAgeGroupSubtotal.Top = 0.3229167!
        Me.txtAgeGroupSubtotal.Width = 2.333333!
        '
        'Label388
        '
        Me.Label388.Height = 0.1979167!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "Age Group Subtotal:"
        Me.Label388.Top = 0.07291666!
        Me.Label388.Width = 1.458333!
        '
        'Line437
        '
        Me.Line437.Height = 0.0!
        Me.Line437.Left = 0.0!
        Me.Line437.LineWeight = 0.0!
        Me.Line437.Name = "Line437"
        Me.Line437.Tag = ""
        Me.Line437.Top = 0!
        Me.Line437.Width = 9.916667!
        Me.Line437.X1 = 0!
        Me.Line437.X2 = 9.916667!
        Me.Line437.Y1 = 0!
        Me.Line437.Y2 = 0!
        '
        'Box379
        '
        Me.Box379.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Height = 0.1666667!
        Me.Box379.Left = 9.25!
        Me.Box379.Name = "Box379"
        Me.Box379.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box379.Tag = "DisplayAdjustmentFactors=-1"
        Me.Box379.Top = 0.1145833!
        Me.Box379.Width = 0.7083333!
        '
        'txtAdjustmentFactorSummary_AgeGroup
        '
        Me.txtAdjustmentFactorSummary_AgeGroup.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAdjustmentFactorSummary_AgeGroup.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAdjustmentFactorSummary_AgeGroup.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAdjustmentFactorSummary_AgeGroup.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAdjustmentFactorSummary_AgeGroup.DataField = "AdjustedDaysOfEnrollment"
        Me.txtAdjustmentFactorSummary_AgeGroup.Height = 0.1666667!
        Me.txtAdjustmentFactorSummary_AgeGroup.Left = 9.208333!
        Me.txtAdjustmentFactorSummary_AgeGroup.Name = "txtAdjustmentFactorSummary_AgeGroup"
        Me.txtAdjustmentFactorSummary_AgeGroup.OutputFormat = resources.GetString("txtAdjustmentFactorSummary_AgeGroup.OutputFormat")
        Me.txtAdjustmentFactorSummary_AgeGroup.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtAdjustmentFactorSummary_AgeGroup.SummaryGroup = "AgeGroupCodeHeader"
        Me.txtAdjustmentFactorSummary_AgeGroup.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtAdjustmentFactorSummary_AgeGroup.Tag = "DisplayAdjustmentFactors=1"
        Me.txtAdjustmentFactorSummary_AgeGroup.Text = "AdjustedDaysOfEnrollment"
        Me.txtAdjustmentFactorSummary_AgeGroup.Top = 0.07291666!
        Me.txtAdjustmentFactorSummary_AgeGroup.Width = 0.7083333!
        '
        'SpecialNeedsHeader
        '
        Me.SpecialNeedsHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblSpecialNeeds, Me.txtSpecialNeeds})
        Me.SpecialNeedsHeader.DataField = "SpecialNeeds"
        Me.SpecialNeedsHeader.Name = "SpecialNeedsHeader"
        '
        'lblSpecialNeeds
        '
        Me.lblSpecialNeeds.Height = 0.1666667!
        Me.lblSpecialNeeds.HyperLink = Nothing
        Me.lblSpecialNeeds.Left = 0!
        Me.lblSpecialNeeds.Name = "lblSpecialNeeds"
        Me.lblSpecialNeeds.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblSpecialNeeds.Tag = ""
        Me.lblSpecialNeeds.Text = "Special Needs:"
        Me.lblSpecialNeeds.Top = 0!
        Me.lblSpecialNeeds.Width = 1.041667!
        '
        'txtSpecialNeeds
        '
        Me.txtSpecialNeeds.DataField = "SpecialNeeds"
        Me.txtSpecialNeeds.Height = 0.1666667!
        Me.txtSpecialNeeds.Left = 1.083333!
        Me.txtSpecialNeeds.Name = "txtSpecialNeeds"
        Me.txtSpecialNeeds.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtSpecialNeeds.Tag = ""
        Me.txtSpecialNeeds.Text = "SpecialNeeds"
        Me.txtSpecialNeeds.Top = 0!
        Me.txtSpecialNeeds.Width = 3.958667!
        '
        'SpecialNeedsFooter
        '
        Me.SpecialNeedsFooter.Height = 0.0!
        Me.SpecialNeedsFooter.Name = "SpecialNeedsFooter"
        '
        'CareTimeCodeHeader
        '
        Me.CareTimeCodeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblAdjustedDaysOfEnrollment, Me.lblAdjustmentFactor, Me.Label301, Me.Label295, Me.lblHours, Me.lblChildName, Me.Label271, Me.txtEnrolledStatus, Me.boxChildName, Me.boxHours, Me.Box276, Me.Box282, Me.Box283, Me.Box284, Me.Box285, Me.Box286, Me.Box287, Me.txtMonth1End, Me.Box294, Me.txtMonth2End, Me.txtMonth3End, Me.txtMonth4End, Me.txtMonth5End, Me.txtMonth6End, Me.Box288, Me.Box289})
        Me.CareTimeCodeHeader.DataField = "CareTimeCode"
        Me.CareTimeCodeHeader.Height = 0.625!
        Me.CareTimeCodeHeader.Name = "CareTimeCodeHeader"
        '
        'lblAdjustedDaysOfEnrollment
        '
        Me.lblAdjustedDaysOfEnrollment.Height = 0.3333333!
        Me.lblAdjustedDaysOfEnrollment.HyperLink = Nothing
        Me.lblAdjustedDaysOfEnrollment.Left = 9.083333!
        Me.lblAdjustedDaysOfEnrollment.Name = "lblAdjustedDaysOfEnrollment"
        Me.lblAdjustedDaysOfEnrollment.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblAdjustedDaysOfEnrollment.Tag = "DisplayAdjustmentFactors9500Detail=-1"
        Me.lblAdjustedDaysOfEnrollment.Text = "Adj. Days of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enrollment"
        Me.lblAdjustedDaysOfEnrollment.Top = 0.2916667!
        Me.lblAdjustedDaysOfEnrollment.Width = 0.8333333!
        '
        'lblAdjustmentFactor
        '
        Me.lblAdjustmentFactor.Height = 0.3333333!
        Me.lblAdjustmentFactor.HyperLink = Nothing
        Me.lblAdjustmentFactor.Left = 8.25!
        Me.lblAdjustmentFactor.Name = "lblAdjustmentFactor"
        Me.lblAdjustmentFactor.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblAdjustmentFactor.Tag = "DisplayAdjustmentFactors9500Detail=-1"
        Me.lblAdjustmentFactor.Text = "Adjustment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
        Me.lblAdjustmentFactor.Top = 0.2916667!
        Me.lblAdjustmentFactor.Width = 0.8333333!
        '
        'Label301
        '
        Me.Label301.Height = 0.3333333!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 7.416667!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enrollment"
        Me.Label301.Top = 0.2916667!
        Me.Label301.Width = 0.8333333!
        '
        'Label295
        '
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 2.416667!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Month Ending"
        Me.Label295.Top = 0.25!
        Me.Label295.Width = 5.0!
        '
        'lblHours
        '
        Me.lblHours.Height = 0.3333333!
        Me.lblHours.HyperLink = Nothing
        Me.lblHours.Left = 1.708333!
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblHours.Tag = ""
        Me.lblHours.Text = "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per Day"
        Me.lblHours.Top = 0.2916667!
        Me.lblHours.Width = 0.7083333!
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.3333333!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 0!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Name"
        Me.lblChildName.Top = 0.2916667!
        Me.lblChildName.Width = 1.708333!
        '
        'Label271
        '
        Me.Label271.Height = 0.1666667!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 1.083333!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label271.Tag = ""
        Me.Label271.Text = "Enrolled Status:"
        Me.Label271.Top = 0!
        Me.Label271.Width = 1.166667!
        '
        'txtEnrolledStatus
        '
        Me.txtEnrolledStatus.DataField = "EnrolledStatus"
        Me.txtEnrolledStatus.Height = 0.1666667!
        Me.txtEnrolledStatus.Left = 2.25!
        Me.txtEnrolledStatus.Name = "txtEnrolledStatus"
        Me.txtEnrolledStatus.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtEnrolledStatus.Tag = ""
        Me.txtEnrolledStatus.Text = "EnrolledStatus"
        Me.txtEnrolledStatus.Top = 0!
        Me.txtEnrolledStatus.Width = 2.791667!
        '
        'boxChildName
        '
        Me.boxChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxChildName.Height = 0.375!
        Me.boxChildName.Left = 0!
        Me.boxChildName.Name = "boxChildName"
        Me.boxChildName.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boxChildName.Tag = ""
        Me.boxChildName.Top = 0.25!
        Me.boxChildName.Width = 1.708333!
        '
        'boxHours
        '
        Me.boxHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxHours.Height = 0.375!
        Me.boxHours.Left = 1.708333!
        Me.boxHours.Name = "boxHours"
        Me.boxHours.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boxHours.Tag = ""
        Me.boxHours.Top = 0.25!
        Me.boxHours.Width = 0.7083333!
        '
        'Box276
        '
        Me.Box276.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Height = 0.2083333!
        Me.Box276.Left = 2.416667!
        Me.Box276.Name = "Box276"
        Me.Box276.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box276.Tag = ""
        Me.Box276.Top = 0.4166667!
        Me.Box276.Width = 0.8333333!
        '
        'Box282
        '
        Me.Box282.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Height = 0.2083333!
        Me.Box282.Left = 3.25!
        Me.Box282.Name = "Box282"
        Me.Box282.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box282.Tag = ""
        Me.Box282.Top = 0.4166667!
        Me.Box282.Width = 0.8333333!
        '
        'Box283
        '
        Me.Box283.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Height = 0.2083333!
        Me.Box283.Left = 4.083333!
        Me.Box283.Name = "Box283"
        Me.Box283.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box283.Tag = ""
        Me.Box283.Top = 0.4166667!
        Me.Box283.Width = 0.8333333!
        '
        'Box284
        '
        Me.Box284.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Height = 0.2083333!
        Me.Box284.Left = 4.916667!
        Me.Box284.Name = "Box284"
        Me.Box284.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box284.Tag = ""
        Me.Box284.Top = 0.4166667!
        Me.Box284.Width = 0.8333333!
        '
        'Box285
        '
        Me.Box285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Height = 0.2083333!
        Me.Box285.Left = 5.75!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box285.Tag = ""
        Me.Box285.Top = 0.4166667!
        Me.Box285.Width = 0.8333333!
        '
        'Box286
        '
        Me.Box286.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Height = 0.2083333!
        Me.Box286.Left = 6.583333!
        Me.Box286.Name = "Box286"
        Me.Box286.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box286.Tag = ""
        Me.Box286.Top = 0.4166667!
        Me.Box286.Width = 0.8333333!
        '
        'Box287
        '
        Me.Box287.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Height = 0.375!
        Me.Box287.Left = 7.416667!
        Me.Box287.Name = "Box287"
        Me.Box287.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box287.Tag = ""
        Me.Box287.Top = 0.25!
        Me.Box287.Width = 0.8333333!
        '
        'txtMonth1End
        '
        Me.txtMonth1End.DataField = "Month1End"
        Me.txtMonth1End.Height = 0.1666667!
        Me.txtMonth1End.Left = 2.458333!
        Me.txtMonth1End.Name = "txtMonth1End"
        Me.txtMonth1End.OutputFormat = resources.GetString("txtMonth1End.OutputFormat")
        Me.txtMonth1End.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth1End.Tag = ""
        Me.txtMonth1End.Text = "Month1End"
        Me.txtMonth1End.Top = 0.4375!
        Me.txtMonth1End.Width = 0.75!
        '
        'Box294
        '
        Me.Box294.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Height = 0.1666667!
        Me.Box294.Left = 2.416667!
        Me.Box294.Name = "Box294"
        Me.Box294.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box294.Tag = ""
        Me.Box294.Top = 0.25!
        Me.Box294.Width = 5.0!
        '
        'txtMonth2End
        '
        Me.txtMonth2End.DataField = "Month2End"
        Me.txtMonth2End.Height = 0.1666667!
        Me.txtMonth2End.Left = 3.291667!
        Me.txtMonth2End.Name = "txtMonth2End"
        Me.txtMonth2End.OutputFormat = resources.GetString("txtMonth2End.OutputFormat")
        Me.txtMonth2End.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth2End.Tag = ""
        Me.txtMonth2End.Text = "Month2End"
        Me.txtMonth2End.Top = 0.4375!
        Me.txtMonth2End.Width = 0.75!
        '
        'txtMonth3End
        '
        Me.txtMonth3End.DataField = "Month3End"
        Me.txtMonth3End.Height = 0.1666667!
        Me.txtMonth3End.Left = 4.125!
        Me.txtMonth3End.Name = "txtMonth3End"
        Me.txtMonth3End.OutputFormat = resources.GetString("txtMonth3End.OutputFormat")
        Me.txtMonth3End.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth3End.Tag = ""
        Me.txtMonth3End.Text = "Month3End"
        Me.txtMonth3End.Top = 0.4375!
        Me.txtMonth3End.Width = 0.75!
        '
        'txtMonth4End
        '
        Me.txtMonth4End.DataField = "Month4End"
        Me.txtMonth4End.Height = 0.1666667!
        Me.txtMonth4End.Left = 4.958333!
        Me.txtMonth4End.Name = "txtMonth4End"
        Me.txtMonth4End.OutputFormat = resources.GetString("txtMonth4End.OutputFormat")
        Me.txtMonth4End.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth4End.Tag = ""
        Me.txtMonth4End.Text = "Month4End"
        Me.txtMonth4End.Top = 0.4375!
        Me.txtMonth4End.Width = 0.75!
        '
        'txtMonth5End
        '
        Me.txtMonth5End.DataField = "Month5End"
        Me.txtMonth5End.Height = 0.1666667!
        Me.txtMonth5End.Left = 5.791667!
        Me.txtMonth5End.Name = "txtMonth5End"
        Me.txtMonth5End.OutputFormat = resources.GetString("txtMonth5End.OutputFormat")
        Me.txtMonth5End.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth5End.Tag = ""
        Me.txtMonth5End.Text = "Month5End"
        Me.txtMonth5End.Top = 0.4375!
        Me.txtMonth5End.Width = 0.75!
        '
        'txtMonth6End
        '
        Me.txtMonth6End.DataField = "Month6End"
        Me.txtMonth6End.Height = 0.1666667!
        Me.txtMonth6End.Left = 6.625!
        Me.txtMonth6End.Name = "txtMonth6End"
        Me.txtMonth6End.OutputFormat = resources.GetString("txtMonth6End.OutputFormat")
        Me.txtMonth6End.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth6End.Tag = ""
        Me.txtMonth6End.Text = "Month6End"
        Me.txtMonth6End.Top = 0.4375!
        Me.txtMonth6End.Width = 0.75!
        '
        'Box288
        '
        Me.Box288.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Height = 0.375!
        Me.Box288.Left = 8.25!
        Me.Box288.Name = "Box288"
        Me.Box288.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box288.Tag = "DisplayAdjustmentFactors=-1"
        Me.Box288.Top = 0.25!
        Me.Box288.Width = 0.8333333!
        '
        'Box289
        '
        Me.Box289.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Height = 0.375!
        Me.Box289.Left = 9.083333!
        Me.Box289.Name = "Box289"
        Me.Box289.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box289.Tag = "DisplayAdjustmentFactors=-1"
        Me.Box289.Top = 0.25!
        Me.Box289.Width = 0.8333333!
        '
        'CareTimeCodeFooter
        '
        Me.CareTimeCodeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box346, Me.boxAdjustmentFactorSummary, Me.Box333, Me.txtTotalMonth1, Me.Box334, Me.txtTotal2, Me.Box336, Me.txtMonth3Total, Me.Box338, Me.txtMonth4Total, Me.Box340, Me.txtMonth5Total, Me.Box342, Me.txtMonth6Total, Me.Box344, Me.txtTotalCumulativeEnrollment, Me.Box348, Me.Box349, Me.txtCalculatedRevenue, Me.Label352, Me.txtAdjustmentFactorSummary, Me.txtTotalAdjustedDaysOfEnrollment})
        Me.CareTimeCodeFooter.Height = 0.5833!
        Me.CareTimeCodeFooter.Name = "CareTimeCodeFooter"
        '
        'Box346
        '
        Me.Box346.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Height = 0.1666667!
        Me.Box346.Left = 9.250333!
        Me.Box346.Name = "Box346"
        Me.Box346.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box346.Tag = "DisplayAdjustmentFactors=-1"
        Me.Box346.Top = 0.08333334!
        Me.Box346.Width = 0.7083333!
        '
        'boxAdjustmentFactorSummary
        '
        Me.boxAdjustmentFactorSummary.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.boxAdjustmentFactorSummary.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxAdjustmentFactorSummary.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxAdjustmentFactorSummary.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxAdjustmentFactorSummary.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxAdjustmentFactorSummary.Height = 0.1666667!
        Me.boxAdjustmentFactorSummary.Left = 8.417!
        Me.boxAdjustmentFactorSummary.Name = "boxAdjustmentFactorSummary"
        Me.boxAdjustmentFactorSummary.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boxAdjustmentFactorSummary.Tag = "DisplayAdjustmentFactors=-1"
        Me.boxAdjustmentFactorSummary.Top = 0.08333334!
        Me.boxAdjustmentFactorSummary.Width = 0.7083333!
        '
        'Box333
        '
        Me.Box333.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box333.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Height = 0.1666667!
        Me.Box333.Left = 2.583667!
        Me.Box333.Name = "Box333"
        Me.Box333.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box333.Tag = ""
        Me.Box333.Top = 0.08333334!
        Me.Box333.Width = 0.7083333!
        '
        'txtTotalMonth1
        '
        Me.txtTotalMonth1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalMonth1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalMonth1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalMonth1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalMonth1.DataField = "Month1"
        Me.txtTotalMonth1.Height = 0.1666667!
        Me.txtTotalMonth1.Left = 2.542!
        Me.txtTotalMonth1.Name = "txtTotalMonth1"
        Me.txtTotalMonth1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalMonth1.SummaryGroup = "CareTimeCodeHeader"
        Me.txtTotalMonth1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalMonth1.Tag = ""
        Me.txtTotalMonth1.Text = "Month1"
        Me.txtTotalMonth1.Top = 0.04166668!
        Me.txtTotalMonth1.Width = 0.7083333!
        '
        'Box334
        '
        Me.Box334.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box334.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Height = 0.1666667!
        Me.Box334.Left = 3.417!
        Me.Box334.Name = "Box334"
        Me.Box334.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box334.Tag = ""
        Me.Box334.Top = 0.08333334!
        Me.Box334.Width = 0.7083333!
        '
        'txtTotal2
        '
        Me.txtTotal2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.DataField = "Month2"
        Me.txtTotal2.Height = 0.1666667!
        Me.txtTotal2.Left = 3.375333!
        Me.txtTotal2.Name = "txtTotal2"
        Me.txtTotal2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotal2.SummaryGroup = "CareTimeCodeHeader"
        Me.txtTotal2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal2.Tag = ""
        Me.txtTotal2.Text = "Month2"
        Me.txtTotal2.Top = 0.04166668!
        Me.txtTotal2.Width = 0.7083333!
        '
        'Box336
        '
        Me.Box336.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box336.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Height = 0.1666667!
        Me.Box336.Left = 4.250334!
        Me.Box336.Name = "Box336"
        Me.Box336.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box336.Tag = ""
        Me.Box336.Top = 0.08333334!
        Me.Box336.Width = 0.7083333!
        '
        'txtMonth3Total
        '
        Me.txtMonth3Total.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonth3Total.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonth3Total.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonth3Total.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonth3Total.DataField = "Month3"
        Me.txtMonth3Total.Height = 0.1666667!
        Me.txtMonth3Total.Left = 4.208667!
        Me.txtMonth3Total.Name = "txtMonth3Total"
        Me.txtMonth3Total.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth3Total.SummaryGroup = "CareTimeCodeHeader"
        Me.txtMonth3Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtMonth3Total.Tag = ""
        Me.txtMonth3Total.Text = "Month3"
        Me.txtMonth3Total.Top = 0.04166668!
        Me.txtMonth3Total.Width = 0.7083333!
        '
        'Box338
        '
        Me.Box338.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box338.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box338.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box338.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
