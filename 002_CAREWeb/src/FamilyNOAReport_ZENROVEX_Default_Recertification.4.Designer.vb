Partial Public Class FamilyNOAReport_ZENROVEX_Default_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

'''<summary>
'''Required method for designer support - do not modify
'''the contents of this method with the code editor.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Recertification))
        Me.txtEffectiveDateActions.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; te" & _
            "xt-align: center; ddo-char-set: 0"
        Me.txtEffectiveDateActions.Tag = ""
        Me.txtEffectiveDateActions.Text = "RecertificationEffectiveDate"
        Me.txtEffectiveDateActions.Top = 3.44!
        Me.txtEffectiveDateActions.Width = 0.8333335!
        Me.Label555.Height = 0.175!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 2.709!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label555.Tag = ""
        Me.Label555.Text = "Effective Date"
        Me.Label555.Top = 6.443!
        Me.Label555.Width = 0.691!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label230, Me.Label243, Me.Label254, Me.Label339, Me.Label341, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label364, Me.Label438, Me.Label443, Me.CheckBox5, Me.CheckBox7, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox19, Me.CheckBox6})
        Me.GroupHeader2.Height = 1.89!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label230
        '
        Me.Label230.Height = 0.2083333!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "4. REASON FOR APPROVAL: (Check all the apply)"
        Me.Label230.Top = 0!
        Me.Label230.Width = 4.333!
        '
        'Label243
        '
        Me.Label243.Height = 0.2496667!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.0!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "Family Need: "
        Me.Label243.Top = 0.2083333!
        Me.Label243.Width = 1.011!
        '
        'Label254
        '
        Me.Label254.Height = 0.23925!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 4.979167!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-size: 9.75pt; font-style: normal; font-weight: normal; text-al" & _
            "ign: left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "(Does not apply to part-day CSPP)"
        Me.Label254.Top = 0.21875!
        Me.Label254.Width = 2.2!
        '
        'Label339
        '
        Me.Label339.Height = 0.1666667!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.5100001!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Recipient of Child Protective Services"
        Me.Label339.Top = 1.355!
        Me.Label339.Width = 3.25!
        '
        'Label341
        '
        Me.Label341.Height = 0.1666667!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.5106946!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Current CalWORKs Cash Aid Recipient"
        Me.Label341.Top = 0.4279163!
        Me.Label341.Width = 3.25!
        '
        'Label345
        '
        Me.Label345.Height = 0.5104167!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.5106946!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Income Eligible (Reference Family Fee " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schedule or Income Ceiling for Admission " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to State Pres" & _
            "chool Programs.)"
        Me.Label345.Top = 0.6362497!
        Me.Label345.Width = 3.145833!
        '
        'Label347
        '
        Me.Label347.Height = 0.1666667!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.5106946!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Homeless"
        Me.Label347.Top = 1.157083!
        Me.Label347.Width = 3.25!
        '
        'Label352
        '
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 4.249583!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Recipient of Child Protective Services"
        Me.Label352.Top = 0.4279163!
        Me.Label352.Width = 2.90625!
        '
        'Label356
        '
        Me.Label356.Height = 0.3541667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.249583!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Child(ren) Identified as At Risk of Being Abused," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neglected, or Exploited"
        Me.Label356.Top = 0.6466663!
        Me.Label356.Width = 3.083333!
        '
        'Label358
        '
        Me.Label358.Height = 0.1791667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.249583!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "Seeking Permanent Housing"
        Me.Label358.Top = 1.48!
        Me.Label358.Width = 2.916667!
        '
        'Label360
        '
        Me.Label360.Height = 0.1756945!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.249583!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Engaged in Vocational Training/Education"
        Me.Label360.Top = 1.032083!
        Me.Label360.Width = 2.916667!
        '
        'Label362
        '
        Me.Label362.Height = 0.1791667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.249583!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label362.Tag = ""
        Me.Label362.Text = "Employed or Seeking Employment"
        Me.Label362.Top = 1.26125!
        Me.Label362.Width = 2.916667!
        '
        'Label364
        '
        Me.Label364.Height = 0.1701389!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.249583!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Incapacitated Parent(s)"
        Me.Label364.Top = 1.69875!
        Me.Label364.Width = 2.916667!
        '
        'Label438
        '
        Me.Label438.Height = 0.2496667!
        Me.Label438.HyperLink = Nothing
        Me.Label438.Left = 0.3020833!
        Me.Label438.Name = "Label438"
        Me.Label438.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label438.Tag = ""
        Me.Label438.Text = "Family Eligibility :"
        Me.Label438.Top = 0.2083333!
        Me.Label438.Width = 1.364917!
        '
        'Label443
        '
        Me.Label443.Height = 0.370139!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.5106946!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label443.Tag = ""
        Me.Label443.Text = "Child(ren) Identified as At Risk of Being Abused, Neglected, or Exploited"
        Me.Label443.Top = 1.562639!
        Me.Label443.Width = 3.072917!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "EligibleCurrentAid"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 0.3025834!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 0.4275831!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "EligibleIncome"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 0.3025834!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 0.6465831!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "EligibleHomeless"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.3015834!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox1"
        Me.CheckBox11.Top = 1.147583!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "EligibleCPS"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.3015834!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox1"
        Me.CheckBox12.Top = 1.355583!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "EligibleRisk"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.3015834!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox1"
        Me.CheckBox13.Top = 1.563883!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NeedCPS"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 3.999583!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox1"
        Me.CheckBox14.Top = 0.4275831!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "NeedRisk"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 3.999616!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox1"
        Me.CheckBox15.Top = 0.6675164!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NeedTraining"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 3.999583!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox1"
        Me.CheckBox16.Top = 1.023583!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedHousing"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 3.999583!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox1"
        Me.CheckBox17.Top = 1.470583!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "NeedIncapacitated"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 3.999583!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox1"
        Me.CheckBox19.Top = 1.699583!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "NeedEmployment"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 3.999583!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 1.263583!
        Me.CheckBox6.Width = 0.1806!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.4263891!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "5. ADDITIONAL INFORMATION:"
        Me.Label227.Top = 0!
        Me.Label227.Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.29375!
        Me.NOAText.Left = 0!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" & _
            "ext-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.157639!
        Me.NOAText.Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label264, Me.Line267, Me.Line268, Me.Line269, Me.Label425, Me.Label372, Me.txtTrackingNumber, Me.Label183, Me.Label198, Me.Label182, Me.Label186, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.Line493, Me.Line494, Me.Line495, Me.GivenDate, Me.MailedDate, Me.CheckBox20, Me.chckMail, Me.Label434, Me.Text435})
        Me.GroupHeader4.Height = 0.8541667!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "6. ISSUANCE:"
        Me.Label264.Top = 0!
        Me.Label264.Width = 2.833333!
        '
        'Line267
        '
        Me.Line267.Height = 0!
        Me.Line267.Left = 1.96875!
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.4479167!
        Me.Line267.Width = 0.625!
        Me.Line267.X1 = 1.96875!
        Me.Line267.X2 = 2.59375!
        Me.Line267.Y1 = 0.4479167!
        Me.Line267.Y2 = 0.4479167!
        '
        'Line268
        '
        Me.Line268.Height = 0!
        Me.Line268.Left = 1.09375!
        Me.Line268.LineWeight = 0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.4479167!
        Me.Line268.Width = 0.75!
        Me.Line268.X1 = 1.09375!
        Me.Line268.X2 = 1.84375!
        Me.Line268.Y1 = 0.4479167!
        Me.Line268.Y2 = 0.4479167!
        '
        'Line269
        '
        Me.Line269.Height = 0!
        Me.Line269.Left = 5.541667!
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.4472222!
        Me.Line269.Width = 1.429861!
        Me.Line269.X1 = 5.541667!
        Me.Line269.X2 = 6.971528!
        Me.Line269.Y1 = 0.4472222!
        Me.Line269.Y2 = 0.4472222!
        '
        'Label425
        '
        Me.Label425.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Height = 0.4993055!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 3.5625!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label425.Tag = ""
        Me.Label425.Text = "  "
        Me.Label425.Top = 0.1666666!
        Me.Label425.Width = 4.354167!
        '
        'Label372
        '
        Me.Label372.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Height = 0.5!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 0!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label372.Tag = ""
        Me.Label372.Text = "  "
        Me.Label372.Top = 0.1666666!
        Me.Label372.Width = 3.5625!
        '
        'txtTrackingNumber
        '
        Me.txtTrackingNumber.DataField = "TrackingNumber"
        Me.txtTrackingNumber.Height = 0.1666667!
        Me.txtTrackingNumber.Left = 5.541667!
        Me.txtTrackingNumber.Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 0"
        Me.txtTrackingNumber.Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        Me.txtTrackingNumber.Top = 0.2604167!
        Me.txtTrackingNumber.Width = 1.375!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 1.958333!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Parent initials"
        Me.Label183.Top = 0.4583333!
        Me.Label183.Width = 0.7606671!
        '
        'Label198
        '
        Me.Label198.Height = 0.15625!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 5.552083!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Tracking No. (if applicable)"
        Me.Label198.Top = 0.4583333!
        Me.Label198.Width = 1.478917!
        '
        'Label182
        '
        Me.Label182.Height = 0.1666667!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 0.2395833!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Given to Parent: "
        Me.Label182.Top = 0.28125!
        Me.Label182.Width = 0.9684168!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 3.78125!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Mailed to Parent:"
        Me.Label186.Top = 0.28125!
        Me.Label186.Width = 1.030751!
        '
        'Label489
        '
        Me.Label489.Height = 0.15625!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 7.094!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label489.Tag = ""
        Me.Label489.Text = "Agency Initials"
        Me.Label489.Top = 0.4583333!
        Me.Label489.Width = 0.8140001!
        '
        'Label490
        '
        Me.Label490.Height = 0.15625!
        Me.Label490.HyperLink = Nothing
        Me.Label490.Left = 4.708333!
        Me.Label490.Name = "Label490"
        Me.Label490.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label490.Tag = ""
        Me.Label490.Text = "Date"
        Me.Label490.Top = 0.4583333!
        Me.Label490.Width = 0.4166667!
        '
        'Label491
        '
        Me.Label491.Height = 0.15625!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 1.114583!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Date"
        Me.Label491.Top = 0.4583333!
        Me.Label491.Width = 0.4166667!
        '
        'Label492
        '
        Me.Label492.Height = 0.15625!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 2.75!
        Me.Label492.Name = "Label492"
        Me.Label492.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label492.Tag = ""
        Me.Label492.Text = "Agency Initials"
        Me.Label492.Top = 0.4583333!
        Me.Label492.Width = 0.8120003!
        '
        'Line493
        '
        Me.Line493.Height = 0!
        Me.Line493.Left = 2.75!
        Me.Line493.LineWeight = 0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 0.4479167!
        Me.Line493.Width = 0.707639!
        Me.Line493.X1 = 2.75!
        Me.Line493.X2 = 3.457639!
        Me.Line493.Y1 = 0.4479167!
        Me.Line493.Y2 = 0.4479167!
        '
        'Line494
        '
        Me.Line494.Height = 0!
        Me.Line494.Left = 4.708333!
        Me.Line494.LineWeight = 0!
        Me.Line494.Name = "Line494"
        Me.Line494.Tag = ""
        Me.Line494.Top = 0.4472222!
        Me.Line494.Width = 0.75!
        Me.Line494.X1 = 4.708333!
        Me.Line494.X2 = 5.458333!
        Me.Line494.Y1 = 0.4472222!
        Me.Line494.Y2 = 0.4472222!
        '
        'Line495
        '
        Me.Line495.Height = 0!
        Me.Line495.Left = 7.1!
        Me.Line495.LineWeight = 0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 0.4479167!
        Me.Line495.Width = 0.7534723!
        Me.Line495.X1 = 7.1!
        Me.Line495.X2 = 7.853472!
        Me.Line495.Y1 = 0.4479167!
        Me.Line495.Y2 = 0.4479167!
        '
        'GivenDate
        '
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.239583!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.2604167!
        Me.GivenDate.Width = 0.7083333!
        '
        'MailedDate
        '
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 4.812!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.271!
        Me.MailedDate.Width = 0.7083333!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "Given"
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 0.06900001!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = "CheckBox1"
        Me.CheckBox20.Top = 0.281!
        Me.CheckBox20.Width = 0.1806!
        '
        'chckMail
        '
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.611!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.292!
        Me.chckMail.Width = 0.1806!
        '
        'Label434
        '
        Me.Label434.Height = 0.1666667!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 6.604!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label434.Tag = ""
        Me.Label434.Text = "Family ID:"
        Me.Label434.Top = 0.6900001!
        Me.Label434.Width = 0.59375!
        '
        'Text435
        '
        Me.Text435.DataField = "FamilyID"
        Me.Text435.Height = 0.1666667!
        Me.Text435.Left = 7.208166!
        Me.Text435.Name = "Text435"
        Me.Text435.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text435.Tag = ""
        Me.Text435.Text = "FamilyID"
        Me.Text435.Top = 0.6900001!
        Me.Text435.Width = 0.7083333!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text539, Me.Label451, Me.Label279, Me.Label461, Me.Label277, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label452, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Line462, Me.Label463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label474, Me.Label475, Me.Label476, Me.Label477, Me.Label478, Me.Label480, Me.Label530, Me.Label531, Me.Label532, Me.Label540, Me.Text560, Me.HearingAgencyZip, Me.AppealsFax, Me.AppealsEmail, Me.Label6, Me.TextBox1, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader5.Height = 9.882668!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Text539
        '
        Me.Text539.DataField = "AppealDate1"
        Me.Text539.Height = 0.1556667!
        Me.Text539.Left = 2.042!
        Me.Text539.Name = "Text539"
        Me.Text539.OutputFormat = resources.GetString("Text539.OutputFormat")
        Me.Text539.Style = "background-color: White; color: Black; font-weight: bold; text-align: center; ver" & _
            "tical-align: top"
        Me.Text539.Tag = ""
        Me.Text539.Text = "AppealDate1"
        Me.Text539.Top = 0.583!
        Me.Text539.Width = 0.855!
        '
        'Label451
        '
        Me.Label451.Height = 0.187!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 1.969!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label451.Tag = ""
        Me.Label451.Text = ": _____________ ."
        Me.Label451.Top = 0.605!
        Me.Label451.Width = 1.625!
        '
        'Label279
        '
        Me.Label279.Height = 0.668!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.125!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.271!
        Me.Label279.Width = 7.8125!
        '
        'Label461
        '
        Me.Label461.Height = 0.2189995!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 0!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label461.Tag = ""
        Me.Label461.Text = "You may contact the MELRATIA at 916-322-6233 for additional assistance."
        Me.Label461.Top = 9.663668!
        Me.Label461.Width = 7.958333!
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decorat" & _
            "ion: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCTIONS FOR FILING AN APPEAL"
        Me.Label277.Top = 0!
        Me.Label277.Width = 8.0!
        '
        'Label447
        '
        Me.Label447.Height = 0.2083333!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 5.74!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "If you do not submit an appeal "
        Me.Label447.Top = 0.7302501!
        Me.Label447.Width = 2.125!
        '
        'Label448
        '
        Me.Label448.Height = 0.2083333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 5.615!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.6990001!
        Me.Label448.Width = 0.1666667!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 3.285583!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.087583!
        Me.Label449.Width = 0.1666667!
        '
        'Label450
        '
        Me.Label450.Height = 0.2083333!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 1.208333!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "DEADLINE"
        Me.Label450.Top = 0.5833333!
        Me.Label450.Width = 0.749667!
        '
        'Label452
        '
        Me.Label452.Height = 0.2400001!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.146!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label452.Tag = ""
        Me.Label452.Text = "the date listed on the reverse side of this NOA."
        Me.Label452.Top = 1.095!
        Me.Label452.Width = 3.126!
        '
        'Label453
        '
        Me.Label453.Height = 0.2085001!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1464172!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "request before the deadline listed above, you will lose your appeal rights and the" & _
            " action will become effective on "
        Me.Label453.Top = 0.8969167!
        Me.Label453.Width = 7.69775!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.3!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.1652778!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 2.91025!
        Me.Label389.Width = 3.770139!
        '
        'Label280
        '
        Me.Label280.Height = 0.2083333!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Step 1:"
        Me.Label280.Top = 1.364583!
        Me.Label280.Width = 0.6670001!
        '
        'Label281
        '
        Me.Label281.Height = 0.1875!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.542!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "To request a local appeal hearing, please fill in the boxes:"
        Me.Label281.Top = 1.385!
        Me.Label281.Width = 4.313!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2395833!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Parent Name:"
        Me.Label283.Top = 1.5625!
        Me.Label283.Width = 1.375!
        '
        'Label285
        '
        Me.Label285.Height = 0.1666667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.2395833!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Address"
        Me.Label285.Top = 1.864583!
        Me.Label285.Width = 0.5416667!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 6.229167!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Phone Number:"
        Me.Label287.Top = 1.5625!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.364583!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "City/State"
        Me.Label288.Top = 1.864583!
        Me.Label288.Width = 0.5833333!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.229167!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Zip Code"
        Me.Label289.Top = 1.864583!
        Me.Label289.Width = 0.5833333!
        '
        'Label297
        '
        Me.Label297.Height = 0.2916667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.24!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.Label297.Tag = ""
        Me.Label297.Text = "       Check box if you have an authorized representative (another person who will" & _
            " attend the hearing on your behalf)."
        Me.Label297.Top = 2.931!
        Me.Label297.Width = 3.416667!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
