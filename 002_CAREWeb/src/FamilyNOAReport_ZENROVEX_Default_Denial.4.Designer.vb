Partial Public Class FamilyNOAReport_ZENROVEX_Default_Denial
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Denial))
        '
        'Label443
        '
        Me.Label443.Left = 0.5!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "Agency could not verify your eligibility or need.  "
        Me.Label443.Top = 1.833333!
        Me.Label443.Width = 3.5!
        '
        'Label444
        '
        Me.Label444.Height = 0.21875!
        Me.Label444.HyperLink = Nothing
        Me.Label444.Left = 0.5!
        Me.Label444.Name = "Label444"
        Me.Label444.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label444.Tag = ""
        Me.Label444.Text = "Other "
        Me.Label444.Top = 2.09375!
        Me.Label444.Width = 0.5104167!
        '
        'Label553
        '
        Me.Label553.Height = 0.1458333!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 1.646!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label553.Tag = ""
        Me.Label553.Text = "Program Type"
        Me.Label553.Top = 1.666!
        Me.Label553.Width = 0.7083333!
        '
        'Label626
        '
        Me.Label626.Height = 0.15625!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 1.988833!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label626.Tag = ""
        Me.Label626.Text = "5 CCR sections 18084-18092, 18100"
        Me.Label626.Top = 0.5100001!
        Me.Label626.Width = 2.230167!
        '
        'Label627
        '
        Me.Label627.Height = 0.21875!
        Me.Label627.HyperLink = Nothing
        Me.Label627.Left = 3.979!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label627.Tag = ""
        Me.Label627.Text = "5 CCR sections 18084-18092, 18100  "
        Me.Label627.Top = 1.875!
        Me.Label627.Width = 2.072917!
        '
        'Label628
        '
        Me.Label628.Height = 0.2083333!
        Me.Label628.HyperLink = Nothing
        Me.Label628.Left = 0.5208333!
        Me.Label628.Name = "Label628"
        Me.Label628.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label628.Tag = ""
        Me.Label628.Text = "EC 8263(a)(2); "
        Me.Label628.Top = 0.9999999!
        Me.Label628.Width = 0.8854167!
        '
        'Label629
        '
        Me.Label629.Height = 0.15625!
        Me.Label629.HyperLink = Nothing
        Me.Label629.Left = 1.291667!
        Me.Label629.Name = "Label629"
        Me.Label629.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label629.Tag = ""
        Me.Label629.Text = "5 CCR sections 18084-18092, 18100"
        Me.Label629.Top = 0.9999999!
        Me.Label629.Width = 2.333333!
        '
        'txtPrograms
        '
        Me.txtPrograms.DataField = "Programs"
        Me.txtPrograms.Height = 0.1666667!
        Me.txtPrograms.Left = 0.5100001!
        Me.txtPrograms.Name = "txtPrograms"
        Me.txtPrograms.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPrograms.Tag = ""
        Me.txtPrograms.Text = "Programs"
        Me.txtPrograms.Top = 1.468!
        Me.txtPrograms.Width = 4.923!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "NotEligibleEligibilityDocumentsNotProvided"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.292!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.2825003!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "NotEligibleNeedStatusDocumentsNotProvided"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.292!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.7825003!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "NotEligibleAge"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 0.292!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 1.2304!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "NotEligibleEligibilityNeedStatusNotVerified"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 0.292!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 1.845!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "NotEligibleOther"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 0.292!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 2.095!
        Me.CheckBox5.Width = 0.1806!
        '
        'Label1
        '
        Me.Label1.Height = 0.2596666!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "______________________________________________________ program."
        Me.Label1.Top = 1.478!
        Me.Label1.Width = 6.25!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.5104166!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.0!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "5. ADDITIONAL INFORMATION:"
        Me.Label227.Top = 0.0!
        Me.Label227.Width = 2.166667!
        '
        'NOAText
        '
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.29375!
        Me.NOAText.Left = 0.0!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.1666666!
        Me.NOAText.Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label264, Me.Line267, Me.Line268, Me.Line269, Me.Label432, Me.txtFamilyID, Me.Label425, Me.Label372, Me.txtTrackingNumber, Me.Label183, Me.Label198, Me.Label182, Me.Label186, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.Line493, Me.Line494, Me.Line495, Me.GivenDate, Me.MailedDate, Me.chckMail, Me.CheckBox21})
        Me.GroupHeader4.Height = 0.8645834!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.0!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "6. ISSUANCE:"
        Me.Label264.Top = 0.0!
        Me.Label264.Width = 2.833333!
        '
        'Line267
        '
        Me.Line267.Height = 0.0!
        Me.Line267.Left = 1.96875!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.4583333!
        Me.Line267.Width = 0.625!
        Me.Line267.X1 = 1.96875!
        Me.Line267.X2 = 2.59375!
        Me.Line267.Y1 = 0.4583333!
        Me.Line267.Y2 = 0.4583333!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 1.09375!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.4583333!
        Me.Line268.Width = 0.75!
        Me.Line268.X1 = 1.09375!
        Me.Line268.X2 = 1.84375!
        Me.Line268.Y1 = 0.4583333!
        Me.Line268.Y2 = 0.4583333!
        '
        'Line269
        '
        Me.Line269.Height = 0.0!
        Me.Line269.Left = 5.541667!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.4576388!
        Me.Line269.Width = 1.429861!
        Me.Line269.X1 = 5.541667!
        Me.Line269.X2 = 6.971528!
        Me.Line269.Y1 = 0.4576388!
        Me.Line269.Y2 = 0.4576388!
        '
        'Label432
        '
        Me.Label432.Height = 0.1666667!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 6.583333!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label432.Tag = ""
        Me.Label432.Text = "Family ID:"
        Me.Label432.Top = 0.6979167!
        Me.Label432.Width = 0.59375!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 7.1875!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.6979167!
        Me.txtFamilyID.Width = 0.7083333!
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
        Me.Label425.Top = 0.1770833!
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
        Me.Label372.Left = 0.0!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label372.Tag = ""
        Me.Label372.Text = "  "
        Me.Label372.Top = 0.1770833!
        Me.Label372.Width = 3.5625!
        '
        'txtTrackingNumber
        '
        Me.txtTrackingNumber.CanGrow = False
        Me.txtTrackingNumber.DataField = "TrackingNumber"
        Me.txtTrackingNumber.Height = 0.1666667!
        Me.txtTrackingNumber.Left = 5.541667!
        Me.txtTrackingNumber.Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtTrackingNumber.Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        Me.txtTrackingNumber.Top = 0.2708333!
        Me.txtTrackingNumber.Width = 1.375!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 1.958333!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Parent initials"
        Me.Label183.Top = 0.46875!
        Me.Label183.Width = 0.8026671!
        '
        'Label198
        '
        Me.Label198.Height = 0.15625!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 5.552083!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Tracking No. (if applicable)"
        Me.Label198.Top = 0.46875!
        Me.Label198.Width = 1.530917!
        '
        'Label182
        '
        Me.Label182.Height = 0.1666667!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 0.2395833!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Given to Parent: "
        Me.Label182.Top = 0.2916667!
        Me.Label182.Width = 0.9374168!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 3.78125!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Mailed to Parent:"
        Me.Label186.Top = 0.2916667!
        Me.Label186.Width = 1.02075!
        '
        'Label489
        '
        Me.Label489.Height = 0.15625!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 7.115!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label489.Tag = ""
        Me.Label489.Text = "Agency Initials"
        Me.Label489.Top = 0.46875!
        Me.Label489.Width = 0.802!
        '
        'Label490
        '
        Me.Label490.Height = 0.15625!
        Me.Label490.HyperLink = Nothing
        Me.Label490.Left = 4.708333!
        Me.Label490.Name = "Label490"
        Me.Label490.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label490.Tag = ""
        Me.Label490.Text = "Date"
        Me.Label490.Top = 0.46875!
        Me.Label490.Width = 0.4166667!
        '
        'Label491
        '
        Me.Label491.Height = 0.15625!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 1.114583!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Date"
        Me.Label491.Top = 0.46875!
        Me.Label491.Width = 0.4166667!
        '
        'Label492
        '
        Me.Label492.Height = 0.15625!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 2.75!
        Me.Label492.Name = "Label492"
        Me.Label492.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label492.Tag = ""
        Me.Label492.Text = "Agency Initials"
        Me.Label492.Top = 0.46875!
        Me.Label492.Width = 0.8120003!
        '
        'Line493
        '
        Me.Line493.Height = 0.0!
        Me.Line493.Left = 2.75!
        Me.Line493.LineWeight = 0.0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 0.4583333!
        Me.Line493.Width = 0.707639!
        Me.Line493.X1 = 2.75!
        Me.Line493.X2 = 3.457639!
        Me.Line493.Y1 = 0.4583333!
        Me.Line493.Y2 = 0.4583333!
        '
        'Line494
        '
        Me.Line494.Height = 0.0!
        Me.Line494.Left = 4.708333!
        Me.Line494.LineWeight = 0.0!
        Me.Line494.Name = "Line494"
        Me.Line494.Tag = ""
        Me.Line494.Top = 0.4576388!
        Me.Line494.Width = 0.75!
        Me.Line494.X1 = 4.708333!
        Me.Line494.X2 = 5.458333!
        Me.Line494.Y1 = 0.4576388!
        Me.Line494.Y2 = 0.4576388!
        '
        'Line495
        '
        Me.Line495.Height = 0.0!
        Me.Line495.Left = 7.145833!
        Me.Line495.LineWeight = 0.0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 0.4583333!
        Me.Line495.Width = 0.7076392!
        Me.Line495.X1 = 7.145833!
        Me.Line495.X2 = 7.853472!
        Me.Line495.Y1 = 0.4583333!
        Me.Line495.Y2 = 0.4583333!
        '
        'GivenDate
        '
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.069!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.2829998!
        Me.GivenDate.Width = 0.729!
        '
        'MailedDate
        '
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 4.694!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.3019998!
        Me.MailedDate.Width = 0.739!
        '
        'chckMail
        '
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.576!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.3019998!
        Me.chckMail.Width = 0.1806!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "Given"
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.006000042!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox1"
        Me.CheckBox21.Top = 0.28!
        Me.CheckBox21.Width = 0.1806!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AppealsFax, Me.Label532, Me.Label279, Me.Label277, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label452, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label474, Me.Label475, Me.Label476, Me.Label477, Me.Label478, Me.Label479, Me.Label480, Me.Label530, Me.Label531, Me.Label540, Me.Text648, Me.HearingAgencyZip, Me.AppealsEmail, Me.Text652, Me.Label322, Me.Label328, Me.Line312, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader5.Height = 9.907918!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'AppealsFax
        '
        Me.AppealsFax.DataField = "AppealsFax"
        Me.AppealsFax.Height = 0.1666667!
        Me.AppealsFax.Left = 4.447917!
        Me.AppealsFax.Name = "AppealsFax"
        Me.AppealsFax.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.AppealsFax.Tag = ""
        Me.AppealsFax.Text = "AppealsFax"
        Me.AppealsFax.Top = 4.971!
        Me.AppealsFax.Width = 1.0!
        '
        'Label532
        '
        Me.Label532.Height = 0.15625!
        Me.Label532.HyperLink = Nothing
        Me.Label532.Left = 4.447917!
        Me.Label532.Name = "Label532"
        Me.Label532.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label532.Tag = ""
        Me.Label532.Text = "Fax"
        Me.Label532.Top = 5.148083!
        Me.Label532.Width = 0.4270833!
        '
        'Label279
        '
        Me.Label279.Height = 0.6666667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.187!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.295!
        Me.Label279.Width = 7.7195!
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decorat" &
    "ion: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCTIONS FOR FILING AN APPEAL"
        Me.Label277.Top = 0.0!
        Me.Label277.Width = 8.0!
        '
        'Label447
        '
        Me.Label447.Height = 0.2083333!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 5.83!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "If you do not submit an appeal "
        Me.Label447.Top = 0.77125!
        Me.Label447.Width = 2.125!
        '
        'Label448
        '
        Me.Label448.Height = 0.2083333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 5.705!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.74!
        Me.Label448.Width = 0.1666667!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 3.28125!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.125!
        Me.Label449.Width = 0.1666667!
        '
        'Label450
        '
        Me.Label450.Height = 0.2083333!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 1.267!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "DEADLINE:"
        Me.Label450.Top = 0.614!
        Me.Label450.Width = 0.844!
        '
        'Label452
        '
        Me.Label452.Height = 0.2083333!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.1875!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label452.Tag = ""
        Me.Label452.Text = "the date listed on the reverse side of this NOA."
        Me.Label452.Top = 1.125!
        Me.Label452.Width = 3.6875!
        '
        'Label453
        '
        Me.Label453.Height = 0.2083333!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1875!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "request before the deadline listed above, you will lose your appeal rights and th" &
    "e action will become effective on "
        Me.Label453.Top = 0.9375!
        Me.Label453.Width = 7.65625!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.3!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.1560005!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 2.87725!
        Me.Label389.Width = 3.781!
        '
        'Label280
        '
        Me.Label280.Height = 0.2083333!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Step 1:"
        Me.Label280.Top = 1.364583!
        Me.Label280.Width = 0.552!
        '
        'Label281
        '
        Me.Label281.Height = 0.1875!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.5520833!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label281.Tag = ""
        Me.Label281.Text = "To request a local appeal hearing, please fill in the boxes:"
        Me.Label281.Top = 1.385417!
        Me.Label281.Width = 3.5625!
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
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label297.Left = 0.2395838!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label297.Tag = ""
        Me.Label297.Text = "       Check box if you have an authorized representative (another person who wil" &
    "l attend the hearing on your behalf)."
        Me.Label297.Top = 2.887667!
        Me.Label297.Width = 3.416667!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.1402778!
        Me.Box298.Left = 0.2500005!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 2.9085!
        Me.Box298.Width = 0.1402778!
        '
        'Label300
        '
        Me.Label300.Height = 0.21875!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 4.768372E-07!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Step 2:"
        Me.Label300.Top = 3.523083!
        Me.Label300.Width = 0.5!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5416672!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Make a copy of this page and fax, mail or hand deliver to the agency as follows:"
        Me.Label301.Top = 3.543917!
        Me.Label301.Width = 7.041667!
        '
        'Label305
        '
        Me.Label305.Height = 0.2083333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.2500005!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label305.Tag = ""
        Me.Label305.Text = "Agency Name"
        Me.Label305.Top = 4.075167!
        Me.Label305.Width = 2.0!
        '
        'Label306
        '
        Me.Label306.Height = 0.2083333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.2500005!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Mailing Address"
        Me.Label306.Top = 4.429333!
        Me.Label306.Width = 2.0!
        '
        'Label307
        '
        Me.Label307.Height = 0.2083333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 4.447917!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label307.Tag = ""
        Me.Label307.Text = "City/State                                                          Zip Code"
        Me.Label307.Top = 4.429333!
        Me.Label307.Width = 3.427083!
        '
        'Label308
        '
        Me.Label308.Height = 0.2083333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.2500005!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label308.Tag = ""
        Me.Label308.Text = "Agency Contact (name)"
        Me.Label308.Top = 4.793917!
        Me.Label308.Width = 2.0!
        '
        'Label309
        '
        Me.Label309.Height = 0.2083333!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.2500005!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label309.Tag = ""
        Me.Label309.Text = "Contact Telephone #"
        Me.Label309.Top = 5.148083!
        Me.Label309.Width = 2.03125!
        '
        'Text315
        '
        Me.Text315.DataField = "HearingAgencyName"
        Me.Text315.Height = 0.1666667!
        Me.Text315.Left = 0.2500005!
        Me.Text315.Name = "Text315"
        Me.Text315.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text315.Tag = ""
        Me.Text315.Text = "HearingAgencyName"
        Me.Text315.Top = 3.9085!
        Me.Text315.Width = 7.625!
        '
        'Text317
        '
        Me.Text317.DataField = "HearingAgencyStreetAddress"
        Me.Text317.Height = 0.1666667!
        Me.Text317.Left = 0.2500005!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text317.Tag = ""
        Me.Text317.Text = "HearingAgencyStreetAddress"
        Me.Text317.Top = 4.262667!
        Me.Text317.Width = 4.083333!
        '
        'AppealsContactPhone
        '
        Me.AppealsContactPhone.DataField = "AppealsContactPhone"
        Me.AppealsContactPhone.Height = 0.1666667!
        Me.AppealsContactPhone.Left = 0.2500005!
        Me.AppealsContactPhone.Name = "AppealsContactPhone"
        Me.AppealsContactPhone.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.AppealsContactPhone.Tag = ""
        Me.AppealsContactPhone.Text = "=FormatField([AppealsContactPhone],""PhoneNumber"")"
        Me.AppealsContactPhone.Top = 4.981417!
        Me.AppealsContactPhone.Width = 1.541667!
        '
        'Label321
        '
        Me.Label321.Height = 0.2083333!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Step 3:"
        Me.Label321.Top = 5.783333!
        Me.Label321.Width = 0.5!
        '
        'Label323
        '
        Me.Label323.Height = 0.2083333!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Step 4:"
        Me.Label323.Top = 6.523194!
        Me.Label323.Width = 0.5!
        '
        'Label324
        '
        Me.Label324.Height = 0.1875!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.5416667!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Arrive at the scheduled hearing at least 10 minutes in advance. You shall have an " &
    "opportunity to explain the reason(s) "
        Me.Label324.Top = 6.535!
        Me.Label324.Width = 7.25!
        '
        'Label325
        '
        Me.Label325.Height = 0.2083333!
    End Sub

End Class
