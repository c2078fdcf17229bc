Partial Public Class FamilyNOAReport_ZENROVEX_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DradaBex))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Label309.Height = 0.2083333!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.5833333!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label309.Tag = ""
        Me.Label309.Text = "E. Agency Telephone Number"
        Me.Label309.Top = 6.0!
        Me.Label309.Width = 1.958333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 2.625!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 5.0!
        Me.txtAgencyName.Width = 5.25!
        '
        'txtAgencyStreetAddressPage2
        '
        Me.txtAgencyStreetAddressPage2.DataField = "AgencyStreetAddress"
        Me.txtAgencyStreetAddressPage2.Height = 0.1666667!
        Me.txtAgencyStreetAddressPage2.Left = 2.625!
        Me.txtAgencyStreetAddressPage2.Name = "txtAgencyStreetAddressPage2"
        Me.txtAgencyStreetAddressPage2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtAgencyStreetAddressPage2.Tag = ""
        Me.txtAgencyStreetAddressPage2.Text = "AgencyStreetAddress"
        Me.txtAgencyStreetAddressPage2.Top = 5.25!
        Me.txtAgencyStreetAddressPage2.Width = 5.25!
        '
        'txtAgencyCityStateZipPage2
        '
        Me.txtAgencyCityStateZipPage2.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZipPage2.Height = 0.1666667!
        Me.txtAgencyCityStateZipPage2.Left = 2.625!
        Me.txtAgencyCityStateZipPage2.Name = "txtAgencyCityStateZipPage2"
        Me.txtAgencyCityStateZipPage2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtAgencyCityStateZipPage2.Tag = ""
        Me.txtAgencyCityStateZipPage2.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZipPage2.Top = 5.5!
        Me.txtAgencyCityStateZipPage2.Width = 5.25!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 2.625!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 5.75!
        Me.txtAgencyContact.Width = 5.25!
        '
        'txtAgencyPhonePage2
        '
        Me.txtAgencyPhonePage2.DataField = "AppealsContactPhone"
        Me.txtAgencyPhonePage2.Height = 0.1666667!
        Me.txtAgencyPhonePage2.Left = 2.625!
        Me.txtAgencyPhonePage2.Name = "txtAgencyPhonePage2"
        Me.txtAgencyPhonePage2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtAgencyPhonePage2.Tag = ""
        Me.txtAgencyPhonePage2.Text = "=FormatField([AppealsContactPhone],""PhoneNumber"")"
        Me.txtAgencyPhonePage2.Top = 6.0!
        Me.txtAgencyPhonePage2.Width = 1.541667!
        '
        'txtAgencyExtensionPage2
        '
        Me.txtAgencyExtensionPage2.DataField = "AppealsContactExtension"
        Me.txtAgencyExtensionPage2.Height = 0.1666667!
        Me.txtAgencyExtensionPage2.Left = 4.375!
        Me.txtAgencyExtensionPage2.Name = "txtAgencyExtensionPage2"
        Me.txtAgencyExtensionPage2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtAgencyExtensionPage2.Tag = ""
        Me.txtAgencyExtensionPage2.Text = "AppealsContactExtension"
        Me.txtAgencyExtensionPage2.Top = 6.0!
        Me.txtAgencyExtensionPage2.Width = 0.8333333!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 4.166667!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 6.0!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.1666667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.04166667!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Clearly state your reason for requesting an appeal"
        Me.Label365.Top = 0.875!
        Me.Label365.Width = 4.416667!
        '
        'Line310
        '
        Me.Line310.Height = 0!
        Me.Line310.Left = 2.583333!
        Me.Line310.LineWeight = 0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 5.166667!
        Me.Line310.Width = 5.333334!
        Me.Line310.X1 = 2.583333!
        Me.Line310.X2 = 7.916667!
        Me.Line310.Y1 = 5.166667!
        Me.Line310.Y2 = 5.166667!
        '
        'Line311
        '
        Me.Line311.Height = 0!
        Me.Line311.Left = 2.583333!
        Me.Line311.LineWeight = 0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 5.416667!
        Me.Line311.Width = 5.333334!
        Me.Line311.X1 = 2.583333!
        Me.Line311.X2 = 7.916667!
        Me.Line311.Y1 = 5.416667!
        Me.Line311.Y2 = 5.416667!
        '
        'Line312
        '
        Me.Line312.Height = 0!
        Me.Line312.Left = 2.583333!
        Me.Line312.LineWeight = 0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.666667!
        Me.Line312.Width = 5.333334!
        Me.Line312.X1 = 2.583333!
        Me.Line312.X2 = 7.916667!
        Me.Line312.Y1 = 5.666667!
        Me.Line312.Y2 = 5.666667!
        '
        'Line313
        '
        Me.Line313.Height = 0!
        Me.Line313.Left = 2.583333!
        Me.Line313.LineWeight = 0!
        Me.Line313.Name = "Line313"
        Me.Line313.Tag = ""
        Me.Line313.Top = 5.916667!
        Me.Line313.Width = 5.333334!
        Me.Line313.X1 = 2.583333!
        Me.Line313.X2 = 7.916667!
        Me.Line313.Y1 = 5.916667!
        Me.Line313.Y2 = 5.916667!
        '
        'Line314
        '
        Me.Line314.Height = 0!
        Me.Line314.Left = 2.583333!
        Me.Line314.LineWeight = 0!
        Me.Line314.Name = "Line314"
        Me.Line314.Tag = ""
        Me.Line314.Top = 6.166667!
        Me.Line314.Width = 5.333334!
        Me.Line314.X1 = 2.583333!
        Me.Line314.X2 = 7.916667!
        Me.Line314.Y1 = 6.166667!
        Me.Line314.Y2 = 6.166667!
        '
        'Label321
        '
        Me.Label321.Height = 0.2083333!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Step 3:"
        Me.Label321.Top = 6.333167!
        Me.Label321.Width = 0.5!
        '
        'Label323
        '
        Me.Label323.Height = 0.2083333!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Step 4:"
        Me.Label323.Top = 6.864417!
        Me.Label323.Width = 0.5!
        '
        'Label325
        '
        Me.Label325.Height = 0.2083333!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Step 5:"
        Me.Label325.Top = 7.104!
        Me.Label325.Width = 0.5!
        '
        'Label327
        '
        Me.Label327.Height = 0.2083333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Step 6:"
        Me.Label327.Top = 8.687333!
        Me.Label327.Width = 0.5!
        '
        'Label322
        '
        Me.Label322.Height = 0.4791667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.5416667!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 6.354!
        Me.Label322.Width = 7.416667!
        '
        'Label324
        '
        Me.Label324.Height = 0.1666667!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.5416667!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Within ten (10) calendar days following the hearing, the agency shall mail or deli" & _
            "ver to you a written decision."
        Me.Label324.Top = 6.88525!
        Me.Label324.Width = 7.416667!
        '
        'Label326
        '
        Me.Label326.Height = 0.6041667!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 0.5416667!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label326.Tag = ""
        Me.Label326.Text = resources.GetString("Label326.Text")
        Me.Label326.Top = 7.124834!
        Me.Label326.Width = 7.416667!
        '
        'Label63
        '
        Me.Label63.Height = 0.90625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.5420001!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label63.Tag = ""
        Me.Label63.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Early Education and Support Di" & _
            "vision" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1430 N Street, Suite 3410" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norrodex, CA 95814-5901" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attn:" & _
            " Appeals Coordinator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Phone: 916-322-6233"
        Me.Label63.Top = 7.781!
        Me.Label63.Width = 7.416!
        '
        'Label328
        '
        Me.Label328.Height = 0.3125!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.5416667!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 8.708167!
        Me.Label328.Width = 7.416667!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0!
        Me.GroupFooter6.Name = "GroupFooter6"
        Me.GroupFooter6.Visible = False
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box42, Me.Box171, Me.Box172, Me.Box176, Me.Box177, Me.Label186, Me.Label187, Me.txtOtherText, Me.txtHoursText, Me.txtOtherEffectiveDate, Me.txtHoursEffectiveDate, Me.lblFTFee, Me.Label200, Me.Box170, Me.Box175, Me.lblFamilyFee, Me.txtPTFee, Me.txtFTFee, Me.txtOtherChildCareReceipts, Me.Line256, Me.Line257, Me.lblPTFee, Me.txtFamFeesEffectiveDate, Me.Label2})
        Me.GroupHeader7.Height = 0.7291667!
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'Box42
        '
        Me.Box42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Height = 0.3333333!
        Me.Box42.Left = 0.7079999!
        Me.Box42.Name = "Box42"
        Me.Box42.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box42.Tag = ""
        Me.Box42.Top = 0.0!
        Me.Box42.Width = 1.375!
        '
        'Box171
        '
        Me.Box171.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box171.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box171.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box171.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box171.Height = 0.2083333!
        Me.Box171.Left = 0.0!
        Me.Box171.Name = "Box171"
        Me.Box171.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box171.Tag = ""
        Me.Box171.Top = 0.33!
        Me.Box171.Width = 0.7083333!
        '
        'Box172
        '
        Me.Box172.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Height = 0.2083333!
        Me.Box172.Left = 0.0!
        Me.Box172.Name = "Box172"
        Me.Box172.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box172.Tag = ""
        Me.Box172.Top = 0.5383331!
        Me.Box172.Width = 0.7083333!
        '
        'Box176
        '
        Me.Box176.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box176.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box176.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box176.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box176.Height = 0.2083333!
        Me.Box176.Left = 0.7083333!
        Me.Box176.Name = "Box176"
        Me.Box176.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box176.Tag = ""
        Me.Box176.Top = 0.33!
        Me.Box176.Width = 7.208333!
        '
        'Box177
        '
        Me.Box177.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Height = 0.2083333!
        Me.Box177.Left = 0.7083333!
        Me.Box177.Name = "Box177"
        Me.Box177.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box177.Tag = ""
        Me.Box177.Top = 0.5383331!
        Me.Box177.Width = 7.208333!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.7916667!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Other:"
        Me.Label186.Top = 0.3716667!
        Me.Label186.Width = 0.7291667!
        '
        'Label187
        '
        Me.Label187.Height = 0.1666667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.7916667!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.Label187.Tag = ""
        Me.Label187.Text = "Hours:"
        Me.Label187.Top = 0.5799997!
        Me.Label187.Width = 0.7916667!
        '
        'txtOtherText
        '
        Me.txtOtherText.CanGrow = False
        Me.txtOtherText.DataField = "OtherText"
        Me.txtOtherText.Height = 0.1666667!
        Me.txtOtherText.Left = 1.26!
        Me.txtOtherText.Name = "txtOtherText"
        Me.txtOtherText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtOtherText.Tag = ""
        Me.txtOtherText.Text = "OtherText"
        Me.txtOtherText.Top = 0.3508333!
        Me.txtOtherText.Width = 6.615!
        '
        'txtHoursText
        '
        Me.txtHoursText.CanGrow = False
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.1666667!
        Me.txtHoursText.Left = 1.26!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0.5591664!
        Me.txtHoursText.Width = 6.615!
        '
        'txtOtherEffectiveDate
        '
        Me.txtOtherEffectiveDate.DataField = "OtherEffectiveDate"
        Me.txtOtherEffectiveDate.Height = 0.1666667!
        Me.txtOtherEffectiveDate.Left = 0.04166669!
        Me.txtOtherEffectiveDate.Name = "txtOtherEffectiveDate"
        Me.txtOtherEffectiveDate.OutputFormat = resources.GetString("txtOtherEffectiveDate.OutputFormat")
        Me.txtOtherEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: center; ddo-char-set: 1"
        Me.txtOtherEffectiveDate.Tag = ""
        Me.txtOtherEffectiveDate.Text = "OtherEffectiveDate"
        Me.txtOtherEffectiveDate.Top = 0.36125!
        Me.txtOtherEffectiveDate.Width = 0.625!
        '
        'txtHoursEffectiveDate
        '
        Me.txtHoursEffectiveDate.DataField = "HoursEffectiveDate"
        Me.txtHoursEffectiveDate.Height = 0.1666667!
        Me.txtHoursEffectiveDate.Left = 0.04166669!
        Me.txtHoursEffectiveDate.Name = "txtHoursEffectiveDate"
        Me.txtHoursEffectiveDate.OutputFormat = resources.GetString("txtHoursEffectiveDate.OutputFormat")
        Me.txtHoursEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: center; ddo-char-set: 1"
        Me.txtHoursEffectiveDate.Tag = ""
        Me.txtHoursEffectiveDate.Text = "HoursEffectiveDate"
        Me.txtHoursEffectiveDate.Top = 0.5695831!
        Me.txtHoursEffectiveDate.Width = 0.625!
        '
        'lblFTFee
        '
        Me.lblFTFee.Height = 0.1666667!
        Me.lblFTFee.HyperLink = Nothing
        Me.lblFTFee.Left = 3.9375!
        Me.lblFTFee.Name = "lblFTFee"
        Me.lblFTFee.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.lblFTFee.Tag = ""
        Me.lblFTFee.Text = "Full Time:"
        Me.lblFTFee.Top = 0.0!
        Me.lblFTFee.Width = 0.5833333!
        '
        'Label200
        '
        Me.Label200.Height = 0.1666667!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 5.875!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.Label200.Tag = ""
        Me.Label200.Text = "Other Child Care:"
        Me.Label200.Top = 0.0!
        Me.Label200.Width = 0.875!
        '
        'Box170
        '
        Me.Box170.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box170.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box170.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box170.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box170.Height = 0.3333333!
        Me.Box170.Left = 0.0!
        Me.Box170.Name = "Box170"
        Me.Box170.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box170.Tag = ""
        Me.Box170.Top = 0.0!
        Me.Box170.Width = 0.7083333!
        '
        'Box175
        '
        Me.Box175.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Height = 0.3333333!
        Me.Box175.Left = 0.7083333!
        Me.Box175.Name = "Box175"
        Me.Box175.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box175.Tag = ""
        Me.Box175.Top = 0.0!
        Me.Box175.Width = 7.208333!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.DataField = "FeeRateType"
        Me.lblFamilyFee.Height = 0.1666667!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 0.75!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "rate type"
        Me.lblFamilyFee.Top = 0.08333337!
        Me.lblFamilyFee.Width = 0.667!
        '
        'txtPTFee
        '
        Me.txtPTFee.DataField = "PartTimeFee"
        Me.txtPTFee.Height = 0.16!
        Me.txtPTFee.Left = 2.3125!
        Me.txtPTFee.Name = "txtPTFee"
        Me.txtPTFee.OutputFormat = resources.GetString("txtPTFee.OutputFormat")
        Me.txtPTFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.txtPTFee.Tag = ""
        Me.txtPTFee.Text = "PartTimeFee"
        Me.txtPTFee.Top = 0.15625!
        Me.txtPTFee.Width = 0.9166667!
        '
        'txtFTFee
        '
        Me.txtFTFee.DataField = "FullTimeFee"
        Me.txtFTFee.Height = 0.16!
        Me.txtFTFee.Left = 4.125!
        Me.txtFTFee.Name = "txtFTFee"
        Me.txtFTFee.OutputFormat = resources.GetString("txtFTFee.OutputFormat")
        Me.txtFTFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.txtFTFee.Tag = ""
        Me.txtFTFee.Text = "FullTimeFee"
        Me.txtFTFee.Top = 0.15625!
        Me.txtFTFee.Width = 0.9166667!
        '
        'txtOtherChildCareReceipts
        '
        Me.txtOtherChildCareReceipts.DataField = "OtherChildCareReceipts"
        Me.txtOtherChildCareReceipts.Height = 0.1666667!
        Me.txtOtherChildCareReceipts.Left = 6.083333!
        Me.txtOtherChildCareReceipts.Name = "txtOtherChildCareReceipts"
        Me.txtOtherChildCareReceipts.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; ddo-char-set: 1"
        Me.txtOtherChildCareReceipts.Tag = ""
        Me.txtOtherChildCareReceipts.Text = "OtherChildCareReceipts"
        Me.txtOtherChildCareReceipts.Top = 0.145!
        Me.txtOtherChildCareReceipts.Width = 1.791667!
        '
        'Line256
        '
        Me.Line256.Height = 0.3333334!
        Me.Line256.Left = 5.833333!
        Me.Line256.LineWeight = 0!
        Me.Line256.Name = "Line256"
        Me.Line256.Tag = ""
        Me.Line256.Top = 0!
        Me.Line256.Width = 0!
        Me.Line256.X1 = 5.833333!
        Me.Line256.X2 = 5.833333!
        Me.Line256.Y1 = 0!
        Me.Line256.Y2 = 0.3333334!
        '
        'Line257
        '
        Me.Line257.Height = 0.3333334!
        Me.Line257.Left = 3.895833!
        Me.Line257.LineWeight = 0!
        Me.Line257.Name = "Line257"
        Me.Line257.Tag = ""
        Me.Line257.Top = 0!
        Me.Line257.Width = 0!
        Me.Line257.X1 = 3.895833!
        Me.Line257.X2 = 3.895833!
        Me.Line257.Y1 = 0!
        Me.Line257.Y2 = 0.3333334!
        '
        'lblPTFee
        '
        Me.lblPTFee.Height = 0.1666667!
        Me.lblPTFee.HyperLink = Nothing
        Me.lblPTFee.Left = 2.166667!
        Me.lblPTFee.Name = "lblPTFee"
        Me.lblPTFee.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.lblPTFee.Tag = ""
        Me.lblPTFee.Text = "Part Time:"
        Me.lblPTFee.Top = 0.0!
        Me.lblPTFee.Width = 0.5833333!
        '
        'txtFamFeesEffectiveDate
        '
        Me.txtFamFeesEffectiveDate.DataField = "FamFeesEffectiveDate"
        Me.txtFamFeesEffectiveDate.Height = 0.1666667!
        Me.txtFamFeesEffectiveDate.Left = 0.04166669!
        Me.txtFamFeesEffectiveDate.Name = "txtFamFeesEffectiveDate"
        Me.txtFamFeesEffectiveDate.OutputFormat = resources.GetString("txtFamFeesEffectiveDate.OutputFormat")
        Me.txtFamFeesEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: center; ddo-char-set: 1"
        Me.txtFamFeesEffectiveDate.Tag = ""
        Me.txtFamFeesEffectiveDate.Text = "FamFeesEffectiveDate"
        Me.txtFamFeesEffectiveDate.Top = 0.08333337!
        Me.txtFamFeesEffectiveDate.Width = 0.625!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.417!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family Fees:"
        Me.Label2.Top = 0.08300006!
        Me.Label2.Width = 0.608!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0!
        Me.GroupFooter7.Name = "GroupFooter7"
        '
        'GroupHeader8
        '
        Me.GroupHeader8.Height = 0!
        Me.GroupHeader8.Name = "GroupHeader8"
        '
        'GroupFooter8
        '
        Me.GroupFooter8.Height = 0!
        Me.GroupFooter8.Name = "GroupFooter8"
        '
        'FamilyNOAReport_ZENROVEX_DradaBex
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" & _
            "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_MIRATIX]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.252!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.967667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader7)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.GroupHeader8)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter8)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailedRegular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGiven, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApproval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailedCertified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoticeDistribution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistributionDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetermination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecertification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeOfAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoDetailProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecertDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeedEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEligibilityEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoDetailChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStreetAddressPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZipPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhonePage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtensionPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherChildCareReceipts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPTFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamFeesEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
