Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Termination))
        Me.Label671.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-set" & _
            ": 1"
        CType(Me.Label671, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label671.Text = "Date of birth"
        CType(Me.Label671, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.614583!
        CType(Me.Label671, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.85!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        CType(Me.GroupFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        CType(Me.GroupHeader2, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label230, Me.Label616, Me.Label339, Me.Label341, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label443, Me.Label617, Me.Label618, Me.Label619, Me.Label620, Me.Label621, Me.Label622, Me.Label623, Me.Label624, Me.Label625, Me.Text632, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox13, Me.CheckBox14, Me.CheckBox17, Me.CheckBox16, Me.CheckBox11, Me.CheckBox10, Me.CheckBox1})
        Me.GroupHeader2.Height = 2.698!
        CType(Me.GroupHeader2, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupHeader2"
        '
        'Label6
        '
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.26!
        Me.Label6.HyperLink = Nothing
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.07!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label6"
        Me.Label6.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label6.Text = "the _______________________________________  program "
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.115!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.919833!
        '
        'Label230
        '
        CType(Me.Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2291667!
        Me.Label230.HyperLink = Nothing
        CType(Me.Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        CType(Me.Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label230.Text = "4. REASON FOR ACTION:"
        CType(Me.Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.166667!
        '
        'Label616
        '
        CType(Me.Label616, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label616.HyperLink = Nothing
        CType(Me.Label616, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.25!
        CType(Me.Label616, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label616, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label616.Text = "Your services are being terminated because:"
        CType(Me.Label616, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.05208333!
        CType(Me.Label616, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.25!
        '
        'Label339
        '
        CType(Me.Label339, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label339.HyperLink = Nothing
        CType(Me.Label339, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label339, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label339"
        Me.Label339.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label339, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label339.Text = "You failed to report changes in family circumstances"
        CType(Me.Label339, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.802083!
        CType(Me.Label339, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.34375!
        '
        'Label341
        '
        CType(Me.Label341, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3645833!
        Me.Label341.HyperLink = Nothing
        CType(Me.Label341, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label341, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label341"
        Me.Label341.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label341, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label341.Text = "You are not eligible because you have not provided all required documents to estab" & _
            "lish your eligibility "
        CType(Me.Label341, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2916667!
        CType(Me.Label341, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.375!
        '
        'Label345
        '
        CType(Me.Label345, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.Label345.HyperLink = Nothing
        CType(Me.Label345, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label345, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label345"
        Me.Label345.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label345, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label345.Text = "You have not provided all required documents to establish your need "
        CType(Me.Label345, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8541667!
        CType(Me.Label345, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.145833!
        '
        'Label347
        '
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label347.HyperLink = Nothing
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label347"
        Me.Label347.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label347.Text = "You did not provide requested documentation "
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.416667!
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.864583!
        '
        'Label352
        '
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label352.HyperLink = Nothing
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label352"
        Me.Label352.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label352.Text = "You failed to comply with recertification requirements"
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3127498!
        CType(Me.Label352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.778!
        '
        'Label356
        '
        CType(Me.Label356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2293336!
        Me.Label356.HyperLink = Nothing
        CType(Me.Label356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label356"
        Me.Label356.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label356.Text = "Your child(ren) no longer meets age eligibility requirements for "
        CType(Me.Label356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8856664!
        CType(Me.Label356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.919833!
        '
        'Label358
        '
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2395833!
        Me.Label358.HyperLink = Nothing
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label358"
        Me.Label358.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label358.Text = "Other (explained below)"
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.198166!
        CType(Me.Label358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.947917!
        '
        'Label360
        '
        CType(Me.Label360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label360.HyperLink = Nothing
        CType(Me.Label360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076249!
        CType(Me.Label360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label360"
        Me.Label360.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label360.Text = "You failed to comply with contractor written policies "
        CType(Me.Label360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.437055!
        CType(Me.Label360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.850751!
        '
        'Label362
        '
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1791667!
        Me.Label362.HyperLink = Nothing
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label362"
        Me.Label362.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label362.Text = "Agency could not verify your eligibility or need"
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.823!
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.83!
        '
        'Label443
        '
        CType(Me.Label443, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.370139!
        Me.Label443.HyperLink = Nothing
        CType(Me.Label443, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2506945!
        CType(Me.Label443, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label443"
        Me.Label443.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label443, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label443.Text = "You failed to comply with contractor delinquent fee or repayment plan policies "
        CType(Me.Label443, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.177083!
        CType(Me.Label443, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.770833!
        '
        'Label617
        '
        CType(Me.Label617, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label617.HyperLink = Nothing
        CType(Me.Label617, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2548611!
        CType(Me.Label617, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label617"
        Me.Label617.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label617, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label617.Text = "(EC 8263(a)(1); 5 CCR, sections 18084-18092, 18100"
        CType(Me.Label617, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.65625!
        CType(Me.Label617, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.854167!
        '
        'Label618
        '
        CType(Me.Label618, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label618.HyperLink = Nothing
        CType(Me.Label618, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label618, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label618"
        Me.Label618.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label618, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label618.Text = "(5 CCR, Section 18103)"
        CType(Me.Label618, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5106664!
        CType(Me.Label618, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.916667!
        '
        'Label619
        '
        CType(Me.Label619, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label619.HyperLink = Nothing
        CType(Me.Label619, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label619, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label619, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label619.Text = "(EC 8263(a)(2); 5 CCR, sections 18084-18092, 18100"
        CType(Me.Label619, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.21875!
        CType(Me.Label619, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.083333!
        '
        'Label620
        '
        CType(Me.Label620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label620.HyperLink = Nothing
        CType(Me.Label620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.167!
        CType(Me.Label620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label620"
        Me.Label620.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" & _
            "t: 1"
        CType(Me.Label620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label620.Text = "Program Type"
        CType(Me.Label620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.279!
        CType(Me.Label620, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.198!
        '
        'Label621
        '
        CType(Me.Label621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label621.HyperLink = Nothing
        CType(Me.Label621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label621"
        Me.Label621.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label621.Text = "(5 CCR, sections 18084-18092, 18100)"
        CType(Me.Label621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.604167!
        CType(Me.Label621, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.083333!
        '
        'Label622
        '
        CType(Me.Label622, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label622.HyperLink = Nothing
        CType(Me.Label622, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label622, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label622"
        Me.Label622.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label622, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label622.Text = "(5 CCR, Section 18102)"
        CType(Me.Label622, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.990278!
        CType(Me.Label622, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.083333!
        '
        'Label623
        '
        CType(Me.Label623, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label623.HyperLink = Nothing
        CType(Me.Label623, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label623, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label623"
        Me.Label623.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label623, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label623.Text = "(5 CCR, sections 18105, 18109, 18114-18116)"
        CType(Me.Label623, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.552083!
        CType(Me.Label623, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.083333!
        '
        'Label624
        '
        CType(Me.Label624, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label624.HyperLink = Nothing
        CType(Me.Label624, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label624, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label624"
        Me.Label624.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label624, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label624.Text = "(5 CCR, sections 18084-18092, 18100))"
        CType(Me.Label624, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.011361!
        CType(Me.Label624, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.083333!
        '
        'Label625
        '
        CType(Me.Label625, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label625.HyperLink = Nothing
        CType(Me.Label625, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.076!
        CType(Me.Label625, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label625"
        Me.Label625.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label625, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label625.Text = "(5 CCR, sections 18105, 18221, 18222)      "
        CType(Me.Label625, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.62525!
        CType(Me.Label625, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.083333!
        '
        'Text632
        '
        Me.Text632.CanGrow = False
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Programs"
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1640832!
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333!
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text632"
        Me.Text632.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; vertical-ali" &
    "gn: bottom; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text632.Text = "Programs"
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.115!
        CType(Me.Text632, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.774083!
        '
        'CheckBox7
        '
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleEligibilityDocumentsNotProvided"
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.061!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.304!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox8
        '
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleNeedStatusDocumentsNotProvided"
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.061!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.86!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox9
        '
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleNotDocumentsProvided"
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.431!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox13
        '
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleFailedComplyingContractorDelinquentFee"
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox1"
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.18!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox14
        '
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleFailedReportingFamilyCircumstances"
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox1"
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.807!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox17
        '
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleEligibilityNeedStatusNotVerified"
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.858554!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox1"
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.840083!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox16
        '
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleFailedComplyingContractorWrittenPolicies"
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.858554!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox1"
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.450083!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox11
        '
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleAge"
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.858554!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox1"
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8950831!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox10
        '
        CType(Me.CheckBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleFailedComplyingRecertificationRequirements"
        CType(Me.CheckBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.858554!
        CType(Me.CheckBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        CType(Me.CheckBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3260831!
        CType(Me.CheckBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox1
        '
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibleOther"
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.859!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.211083!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        CType(Me.GroupFooter2, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        CType(Me.GroupHeader3, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.575!
        CType(Me.GroupHeader3, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupHeader3"
        '
        'Label227
        '
        CType(Me.Label227, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        CType(Me.Label227, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Label227, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label227, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label227.Text = "5. WHY CHILD CARE WILL BE TERMINATED:"
        CType(Me.Label227, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.Label227, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOAText"
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3!
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.NOAText.Text = "NOAText"
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.NOAText, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        CType(Me.GroupFooter3, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        CType(Me.GroupHeader4, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label264, Me.Line267, Me.Line268, Me.Line269, Me.Label432, Me.txtFamilyID, Me.Label425, Me.Label372, Me.txtTrackingNumber, Me.Label183, Me.Label198, Me.Label182, Me.Label186, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.Line493, Me.Line494, Me.Line495, Me.GivenDate, Me.MailedDate, Me.chckMail, Me.CheckBox21})
        Me.GroupHeader4.Height = 0.90625!
        CType(Me.GroupHeader4, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupHeader4"
        '
        'Label264
        '
        CType(Me.Label264, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        CType(Me.Label264, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Label264, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label264, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label264.Text = "6. ISSUANCE:"
        CType(Me.Label264, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04166668!
        CType(Me.Label264, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.833333!
        '
        'Line267
        '
        CType(Me.Line267, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line267, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.010417!
        Me.Line267.LineWeight = 0!
        CType(Me.Line267, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line267"
        CType(Me.Line267, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line267, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Line267, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.625!
        Me.Line267.X1 = 2.010417!
        Me.Line267.X2 = 2.635417!
        Me.Line267.Y1 = 0.5!
        Me.Line267.Y2 = 0.5!
        '
        'Line268
        '
        CType(Me.Line268, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line268, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.135417!
        Me.Line268.LineWeight = 0!
        CType(Me.Line268, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line268"
        CType(Me.Line268, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line268, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Line268, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        Me.Line268.X1 = 1.135417!
        Me.Line268.X2 = 1.885417!
        Me.Line268.Y1 = 0.5!
        Me.Line268.Y2 = 0.5!
        '
        'Line269
        '
        CType(Me.Line269, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line269, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.583333!
        Me.Line269.LineWeight = 0!
        CType(Me.Line269, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line269"
        CType(Me.Line269, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line269, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4993055!
        CType(Me.Line269, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.429862!
        Me.Line269.X1 = 5.583333!
        Me.Line269.X2 = 7.013195!
        Me.Line269.Y1 = 0.4993055!
        Me.Line269.Y2 = 0.4993055!
        '
        'Label432
        '
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label432.HyperLink = Nothing
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.625!
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label432"
        Me.Label432.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label432.Text = "Family ID:"
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7395833!
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.59375!
        '
        'txtFamilyID
        '
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyID"
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.229167!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7395833!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        '
        'Label425
        '
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4993055!
        Me.Label425.HyperLink = Nothing
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.604167!
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label425"
        Me.Label425.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label425.Text = "  "
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.21875!
        CType(Me.Label425, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.354167!
        '
        'Label372
        '
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label372.HyperLink = Nothing
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label372"
        Me.Label372.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label372.Text = "  "
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.21875!
        CType(Me.Label372, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5625!
        '
        'txtTrackingNumber
        '
        Me.txtTrackingNumber.CanGrow = False
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TrackingNumber"
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.583333!
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3125!
        CType(Me.txtTrackingNumber, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.375!
        '
        'Label183
        '
        CType(Me.Label183, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        CType(Me.Label183, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.0!
        CType(Me.Label183, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label183, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label183.Text = "Parent initials"
        CType(Me.Label183, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5104167!
        CType(Me.Label183, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.625!
        '
        'Label198
        '
        CType(Me.Label198, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label198.HyperLink = Nothing
        CType(Me.Label198, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.59375!
        CType(Me.Label198, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label198, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label198.Text = "Tracking No. (if applicable)"
        CType(Me.Label198, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5104167!
        CType(Me.Label198, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.291667!
        '
        'Label182
        '
        CType(Me.Label182, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label182.HyperLink = Nothing
        CType(Me.Label182, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.28125!
        CType(Me.Label182, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label182, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label182.Text = "Given to Parent: "
        CType(Me.Label182, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Label182, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.84375!
        '
        'Label186
        '
        CType(Me.Label186, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        CType(Me.Label186, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.822917!
        CType(Me.Label186, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.Label186, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label186.Text = "Mailed to Parent:"
        CType(Me.Label186, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Label186, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8854167!
        '
        'Label489
        '
        CType(Me.Label489, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label489.HyperLink = Nothing
        CType(Me.Label489, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.197917!
        CType(Me.Label489, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label489"
        Me.Label489.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label489, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label489.Text = "Agency Initials"
        CType(Me.Label489, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5104167!
        CType(Me.Label489, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        '
        'Label490
        '
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label490.HyperLink = Nothing
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.75!
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label490"
        Me.Label490.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label490.Text = "Date"
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5104167!
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4166667!
        '
        'Label491
        '
        CType(Me.Label491, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label491.HyperLink = Nothing
        CType(Me.Label491, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.15625!
        CType(Me.Label491, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label491"
        Me.Label491.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label491, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label491.Text = "Date"
        CType(Me.Label491, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5104167!
        CType(Me.Label491, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4166667!
        '
        'Label492
        '
        CType(Me.Label492, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label492.HyperLink = Nothing
        CType(Me.Label492, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.791667!
        CType(Me.Label492, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label492"
        Me.Label492.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        CType(Me.Label492, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label492.Text = "Agency Initials"
        CType(Me.Label492, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5104167!
        CType(Me.Label492, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        '
        'Line493
        '
        CType(Me.Line493, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line493, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.791667!
        Me.Line493.LineWeight = 0!
        CType(Me.Line493, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line493"
        CType(Me.Line493, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line493, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Line493, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.707638!
        Me.Line493.X1 = 2.791667!
        Me.Line493.X2 = 3.499305!
        Me.Line493.Y1 = 0.5!
        Me.Line493.Y2 = 0.5!
        '
        'Line494
        '
        CType(Me.Line494, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line494, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.75!
        Me.Line494.LineWeight = 0!
        CType(Me.Line494, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line494"
        CType(Me.Line494, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line494, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4993055!
        CType(Me.Line494, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        Me.Line494.X1 = 4.75!
        Me.Line494.X2 = 5.5!
        Me.Line494.Y1 = 0.4993055!
        Me.Line494.Y2 = 0.4993055!
        '
        'Line495
        '
        CType(Me.Line495, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line495, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.1875!
        Me.Line495.LineWeight = 0!
        CType(Me.Line495, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line495"
        CType(Me.Line495, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line495, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Line495, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7076392!
        Me.Line495.X1 = 7.1875!
        Me.Line495.X2 = 7.895139!
        Me.Line495.Y1 = 0.5!
        Me.Line495.Y2 = 0.5!
        '
        'GivenDate
        '
        CType(Me.GivenDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.GivenDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.115!
        CType(Me.GivenDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.GivenDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.GivenDate.Text = Nothing
        CType(Me.GivenDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3439999!
        CType(Me.GivenDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.729!
        '
        'MailedDate
        '
        CType(Me.MailedDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.MailedDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.74!
        CType(Me.MailedDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        CType(Me.MailedDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.MailedDate.Text = Nothing
        CType(Me.MailedDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.343!
        CType(Me.MailedDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.739!
        '
        'chckMail
        '
        CType(Me.chckMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = ""
        CType(Me.chckMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.chckMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.625!
        CType(Me.chckMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        CType(Me.chckMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.333!
        CType(Me.chckMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'CheckBox21
        '
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Given"
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05200005!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox1"
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.341!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0!
        CType(Me.GroupFooter4, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        CType(Me.GroupHeader5, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AppealDate, Me.Label1, Me.Label451, Me.Label480, Me.Label474, Me.Label322, Me.Label277, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label452, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label475, Me.Label476, Me.Label477, Me.Label478, Me.Label479, Me.Label530, Me.Label531, Me.Label532, Me.Label540, Me.Text626, Me.HearingAgencyZip, Me.AppealsFax, Me.AppealsEmail, Me.Label328, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader5.Height = 9.849917!
        Me.GroupHeader5.KeepTogether = True
        CType(Me.GroupHeader5, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupHeader5"
        '
        'AppealDate
        '
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AppealDate"
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0926667!
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.312!
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "AppealDate"
        Me.AppealDate.OutputFormat = resources.GetString("AppealDate.OutputFormat")
        Me.AppealDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left; vertical-align: middle"
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.AppealDate.Text = "AppealDate"
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.617!
        CType(Me.AppealDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.855!
        '
        'Label1
        '
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.6666667!
        Me.Label1.HyperLink = Nothing
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.146!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: left"
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label1.Text = resources.GetString("Label1.Text")
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.274!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.8125!
        '
        'Label451
        '
        CType(Me.Label451, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label451.HyperLink = Nothing
        CType(Me.Label451, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.885!
        CType(Me.Label451, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label451"
        Me.Label451.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label451, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label451.Text = ": _____________________."
        CType(Me.Label451, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.614!
        CType(Me.Label451, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.75!
        '
        'Label480
        '
        CType(Me.Label480, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3645833!
        Me.Label480.HyperLink = Nothing
        CType(Me.Label480, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.158!
        CType(Me.Label480, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label480"
        Me.Label480.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label480, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label480.Text = "                           The MELRATIA must receive the request within 14 calendar " &
    "days from the date on the written decision letter. Mail or fax your appeal to:   " &
    "                         "
        CType(Me.Label480, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.074001!
        CType(Me.Label480, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.833333!
        '
        'Label474
        '
        CType(Me.Label474, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label474.HyperLink = Nothing
        CType(Me.Label474, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.158!
        CType(Me.Label474, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label474"
        Me.Label474.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label474, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label474.Text = "you believe the NOA was incorrect."
        CType(Me.Label474, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.581501!
        CType(Me.Label474, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.302!
        '
        'Label322
        '
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.34375!
        Me.Label322.HyperLink = Nothing
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.168!
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label322"
        Me.Label322.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.686!
        CType(Me.Label322, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.791667!
        '
        'Label277
        '
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decorat" &
    "ion: underline"
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label277.Text = "INSTRUCTIONS FOR FILING AN APPEAL"
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 8.0!
        '
        'Label447
        '
        CType(Me.Label447, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label447.HyperLink = Nothing
        CType(Me.Label447, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.739583!
        CType(Me.Label447, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label447"
        Me.Label447.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        CType(Me.Label447, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label447.Text = "If you do not submit an appeal "
        CType(Me.Label447, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7708333!
        CType(Me.Label447, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.125!
        '
        'Label448
        '
        CType(Me.Label448, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label448.HyperLink = Nothing
        CType(Me.Label448, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.614583!
        CType(Me.Label448, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label448"
        Me.Label448.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label448, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label448.Text = "**"
        CType(Me.Label448, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7395833!
        CType(Me.Label448, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        '
        'Label449
        '
        CType(Me.Label449, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        CType(Me.Label449, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.28125!
        CType(Me.Label449, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label449"
        Me.Label449.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label449, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label449.Text = "**"
        CType(Me.Label449, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.125!
        CType(Me.Label449, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        '
        'Label450
        '
        CType(Me.Label450, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label450.HyperLink = Nothing
        CType(Me.Label450, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.177083!
        CType(Me.Label450, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label450"
        Me.Label450.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        CType(Me.Label450, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label450.Text = "DEADLINE"
        CType(Me.Label450, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.59375!
        CType(Me.Label450, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        '
        'Label452
        '
        CType(Me.Label452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label452.HyperLink = Nothing
        CType(Me.Label452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1875!
        CType(Me.Label452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label452"
        Me.Label452.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        CType(Me.Label452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label452.Text = "the date listed on the reverse side of this NOA."
        CType(Me.Label452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.125!
        CType(Me.Label452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.2085!
        '
        'Label453
        '
        CType(Me.Label453, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label453.HyperLink = Nothing
        CType(Me.Label453, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1875!
        CType(Me.Label453, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label453"
        Me.Label453.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        CType(Me.Label453, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label453.Text = "request before the deadline listed above, you will lose your appeal rights and the" &
    " action will become effective on "
        CType(Me.Label453, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9375!
        CType(Me.Label453, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.65625!
        '
        'Label389
        '
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3!
        Me.Label389.HyperLink = Nothing
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1656945!
        CType(Me.Label389, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    End Sub

End Class
