Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_ZENLELIX))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.lblVariable.Tag = ""
        Me.lblVariable.Text = "SCHEDULE && DAYS OFF VARY"
        Me.lblVariable.Top = 2.08325!
        Me.lblVariable.Visible = False
        Me.lblVariable.Width = 2.583333!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 1.0!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 0!
        Me.txtAgency.Width = 2.0!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 1.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.1666667!
        Me.txtAgencyAddress.Width = 2.0!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 1.0!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyCityStZip.Tag = ""
        Me.txtAgencyCityStZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStZip.Top = 0.3333333!
        Me.txtAgencyCityStZip.Width = 2.0!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhoneFormatted"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 1.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.5!
        Me.txtAgencyPhone.Width = 2.0!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.2083333!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 3.708333!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "ENROLLMENT/ATTENDANCE AGREEMENT"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 3.666667!
        '
        'lblPeriod
        '
        Me.lblPeriod.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblPeriod.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblPeriod.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblPeriod.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblPeriod.Height = 0.2083333!
        Me.lblPeriod.HyperLink = Nothing
        Me.lblPeriod.Left = 7.791667!
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Style = "color: Black; font-weight: bold; text-align: right"
        Me.lblPeriod.Tag = ""
        Me.lblPeriod.Text = "FOR PERIOD:"
        Me.lblPeriod.Top = 0.2083333!
        Me.lblPeriod.Width = 1.208333!
        '
        'txtPeriodStart
        '
        Me.txtPeriodStart.DataField = "StartDateString"
        Me.txtPeriodStart.Height = 0.2083333!
        Me.txtPeriodStart.Left = 9.041667!
        Me.txtPeriodStart.Name = "txtPeriodStart"
        Me.txtPeriodStart.OutputFormat = resources.GetString("txtPeriodStart.OutputFormat")
        Me.txtPeriodStart.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.txtPeriodStart.Tag = ""
        Me.txtPeriodStart.Text = "=[Forms]![frptTimeSheet]![txtStartDateCurrent]"
        Me.txtPeriodStart.Top = 0.2083333!
        Me.txtPeriodStart.Width = 1.416667!
        '
        'txtPeriodStop
        '
        Me.txtPeriodStop.DataField = "StopDateString"
        Me.txtPeriodStop.Height = 0.2083333!
        Me.txtPeriodStop.Left = 9.041667!
        Me.txtPeriodStop.Name = "txtPeriodStop"
        Me.txtPeriodStop.OutputFormat = resources.GetString("txtPeriodStop.OutputFormat")
        Me.txtPeriodStop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.txtPeriodStop.Tag = ""
        Me.txtPeriodStop.Text = "=[Forms]![frptTimeSheet]![txtStopDateCurrent]"
        Me.txtPeriodStop.Top = 0.4166667!
        Me.txtPeriodStop.Width = 1.416667!
        '
        'txtReferralStop
        '
        Me.txtReferralStop.Height = 0.2083333!
        Me.txtReferralStop.Left = 3.375!
        Me.txtReferralStop.Name = "txtReferralStop"
        Me.txtReferralStop.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
            "align: center"
        Me.txtReferralStop.Tag = ""
        Me.txtReferralStop.Text = vbNullString
        Me.txtReferralStop.Top = 0.375!
        Me.txtReferralStop.Visible = False
        Me.txtReferralStop.Width = 4.291667!
        '
        'Label370
        '
        Me.Label370.Height = 0.1979167!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 7.791667!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label370.Tag = ""
        Me.Label370.Text = "Provider Payment:"
        Me.Label370.Top = 5.624917!
        Me.Label370.Width = 1.791667!
        '
        'Label371
        '
        Me.Label371.Height = 0.1979167!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 9.583333!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "$"
        Me.Label371.Top = 5.229083!
        Me.Label371.Width = 0.7916667!
        '
        'Label372
        '
        Me.Label372.Height = 0.1979167!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 9.583333!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label372.Tag = ""
        Me.Label372.Text = "$"
        Me.Label372.Top = 5.427!
        Me.Label372.Width = 0.7916667!
        '
        'Label373
        '
        Me.Label373.Height = 0.1979167!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 9.583333!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label373.Tag = ""
        Me.Label373.Text = "$"
        Me.Label373.Top = 5.624917!
        Me.Label373.Width = 0.7916667!
        '
        'Line374
        '
        Me.Line374.Height = 0!
        Me.Line374.Left = 9.6875!
        Me.Line374.LineWeight = 0!
        Me.Line374.Name = "Line374"
        Me.Line374.Tag = ""
        Me.Line374.Top = 5.385333!
        Me.Line374.Width = 0.6666698!
        Me.Line374.X1 = 9.6875!
        Me.Line374.X2 = 10.35417!
        Me.Line374.Y1 = 5.385333!
        Me.Line374.Y2 = 5.385333!
        '
        'Line375
        '
        Me.Line375.Height = 0!
        Me.Line375.Left = 9.6875!
        Me.Line375.LineWeight = 0!
        Me.Line375.Name = "Line375"
        Me.Line375.Tag = ""
        Me.Line375.Top = 5.58325!
        Me.Line375.Width = 0.6666698!
        Me.Line375.X1 = 9.6875!
        Me.Line375.X2 = 10.35417!
        Me.Line375.Y1 = 5.58325!
        Me.Line375.Y2 = 5.58325!
        '
        'Line376
        '
        Me.Line376.Height = 0!
        Me.Line376.Left = 9.6875!
        Me.Line376.LineWeight = 0!
        Me.Line376.Name = "Line376"
        Me.Line376.Tag = ""
        Me.Line376.Top = 5.781167!
        Me.Line376.Width = 0.6666698!
        Me.Line376.X1 = 9.6875!
        Me.Line376.X2 = 10.35417!
        Me.Line376.Y1 = 5.781167!
        Me.Line376.Y2 = 5.781167!
        '
        'Box377
        '
        Me.Box377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box377.Height = 0.1979167!
        Me.Box377.Left = 7.791667!
        Me.Box377.Name = "Box377"
        Me.Box377.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box377.Tag = ""
        Me.Box377.Top = 5.229083!
        Me.Box377.Width = 2.583333!
        '
        'Box378
        '
        Me.Box378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box378.Height = 0.1979167!
        Me.Box378.Left = 7.791667!
        Me.Box378.Name = "Box378"
        Me.Box378.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box378.Tag = ""
        Me.Box378.Top = 5.427!
        Me.Box378.Width = 2.583333!
        '
        'Box379
        '
        Me.Box379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box379.Height = 0.1979167!
        Me.Box379.Left = 7.791667!
        Me.Box379.Name = "Box379"
        Me.Box379.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box379.Tag = ""
        Me.Box379.Top = 5.624917!
        Me.Box379.Width = 2.583333!
        '
        'Box380
        '
        Me.Box380.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box380.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box380.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box380.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box380.Height = 0.1979167!
        Me.Box380.Left = 7.791667!
        Me.Box380.Name = "Box380"
        Me.Box380.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box380.Tag = ""
        Me.Box380.Top = 5.031167!
        Me.Box380.Width = 2.583333!
        '
        'lblPaidDirectly
        '
        Me.lblPaidDirectly.Height = 0.1875!
        Me.lblPaidDirectly.HyperLink = Nothing
        Me.lblPaidDirectly.Left = 0!
        Me.lblPaidDirectly.Name = "lblPaidDirectly"
        Me.lblPaidDirectly.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblPaidDirectly.Tag = ""
        Me.lblPaidDirectly.Text = "Paid Directly to the Proivder: Daily Family Fee of"
        Me.lblPaidDirectly.Top = 6.437417!
        Me.lblPaidDirectly.Width = 3.416667!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FTFee"
        Me.txtFullTimeFee.Height = 0.1875!
        Me.txtFullTimeFee.Left = 3.416667!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = vbNullString
        Me.txtFullTimeFee.Top = 6.437417!
        Me.txtFullTimeFee.Width = 0.5833333!
        '
        'lblFullTime
        '
        Me.lblFullTime.Height = 0.1875!
        Me.lblFullTime.HyperLink = Nothing
        Me.lblFullTime.Left = 4.041667!
        Me.lblFullTime.Name = "lblFullTime"
        Me.lblFullTime.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblFullTime.Tag = ""
        Me.lblFullTime.Text = "Full-Time"
        Me.lblFullTime.Top = 6.437417!
        Me.lblFullTime.Width = 0.7083333!
        '
        'lblAnd
        '
        Me.lblAnd.Height = 0.1875!
        Me.lblAnd.HyperLink = Nothing
        Me.lblAnd.Left = 4.75!
        Me.lblAnd.Name = "lblAnd"
        Me.lblAnd.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblAnd.Tag = ""
        Me.lblAnd.Text = "and"
        Me.lblAnd.Top = 6.437417!
        Me.lblAnd.Width = 0.3333333!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PTFee"
        Me.txtPartTimeFee.Height = 0.1875!
        Me.txtPartTimeFee.Left = 5.125!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = vbNullString
        Me.txtPartTimeFee.Top = 6.437417!
        Me.txtPartTimeFee.Width = 0.6666667!
        '
        'lblPartTime
        '
        Me.lblPartTime.Height = 0.1979167!
        Me.lblPartTime.HyperLink = Nothing
        Me.lblPartTime.Left = 5.791667!
        Me.lblPartTime.Name = "lblPartTime"
        Me.lblPartTime.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblPartTime.Tag = ""
        Me.lblPartTime.Text = "Part-Time"
        Me.lblPartTime.Top = 6.437417!
        Me.lblPartTime.Width = 0.6979167!
        '
        'Label531
        '
        Me.Label531.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label531.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label531.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label531.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label531.Height = 0.1666667!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 0!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.Label531.Tag = ""
        Me.Label531.Text = "PARENTS AND PROVIDERS: READ AND SIGN MONTHLY DECLARATION"
        Me.Label531.Top = 6.677!
        Me.Label531.Width = 7.5!
        '
        'Label536
        '
        Me.Label536.Height = 0.46875!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 6.854083!
        Me.Label536.Width = 7.458333!
        '
        'Line537
        '
        Me.Line537.Height = 0!
        Me.Line537.Left = 0!
        Me.Line537.LineWeight = 0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 7.52075!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0!
        Me.Line537.X2 = 3.625!
        Me.Line537.Y1 = 7.52075!
        Me.Line537.Y2 = 7.52075!
        '
        'Line538
        '
        Me.Line538.Height = 0!
        Me.Line538.Left = 3.875!
        Me.Line538.LineWeight = 0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 7.52075!
        Me.Line538.Width = 3.625!
        Me.Line538.X1 = 3.875!
        Me.Line538.X2 = 7.5!
        Me.Line538.Y1 = 7.52075!
        Me.Line538.Y2 = 7.52075!
        '
        'Label539
        '
        Me.Label539.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label539.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label539.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label539.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 7.58325!
        Me.Label539.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label540.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label540.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label540.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.375!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 7.58325!
        Me.Label540.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label541.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label541.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label541.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.875!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 7.58325!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label542.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label542.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label542.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.25!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 7.58325!
        Me.Label542.Width = 1.25!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.25!
        Me.txtChildID.Left = 9.041667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = vbNullString
        Me.txtChildID.Top = 1.322833!
        Me.txtChildID.Width = 1.416667!
        '
        'Label382
        '
        Me.Label382.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label382.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label382.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label382.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label382.Height = 0.25!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 7.791667!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label382.Tag = ""
        Me.Label382.Text = "Child ID:"
        Me.Label382.Top = 1.322833!
        Me.Label382.Width = 1.208333!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.21875!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 7.791667!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "Provider ID:"
        Me.Label383.Top = 3.166583!
        Me.Label383.Width = 2.583333!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1770833!
        Me.txtProviderID.Left = 8.666667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
            "t: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = vbNullString
        Me.txtProviderID.Top = 3.187417!
        Me.txtProviderID.Width = 1.666333!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.6670001!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 0.916!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameSlip, Me.txtProviderAddressSlip, Me.txtProviderCityStateZipSlip})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 1.40625!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtProviderNameSlip
        '
        Me.txtProviderNameSlip.DataField = "Providername"
        Me.txtProviderNameSlip.Height = 0.2083333!
        Me.txtProviderNameSlip.Left = 0.5833333!
        Me.txtProviderNameSlip.Name = "txtProviderNameSlip"
        Me.txtProviderNameSlip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.txtProviderNameSlip.Tag = ""
        Me.txtProviderNameSlip.Text = vbNullString
        Me.txtProviderNameSlip.Top = 0.4166667!
        Me.txtProviderNameSlip.Width = 3.75!
        '
        'txtProviderAddressSlip
        '
        Me.txtProviderAddressSlip.DataField = "ProviderAddress"
        Me.txtProviderAddressSlip.Height = 0.25!
        Me.txtProviderAddressSlip.Left = 0.5833333!
        Me.txtProviderAddressSlip.Name = "txtProviderAddressSlip"
        Me.txtProviderAddressSlip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.txtProviderAddressSlip.Tag = ""
        Me.txtProviderAddressSlip.Text = vbNullString
        Me.txtProviderAddressSlip.Top = 0.625!
        Me.txtProviderAddressSlip.Width = 3.75!
        '
        'txtProviderCityStateZipSlip
        '
        Me.txtProviderCityStateZipSlip.DataField = "ProviderCityStateZip"
        Me.txtProviderCityStateZipSlip.Height = 0.2083333!
        Me.txtProviderCityStateZipSlip.Left = 0.5833333!
        Me.txtProviderCityStateZipSlip.Name = "txtProviderCityStateZipSlip"
        Me.txtProviderCityStateZipSlip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.txtProviderCityStateZipSlip.Tag = ""
        Me.txtProviderCityStateZipSlip.Text = vbNullString
        Me.txtProviderCityStateZipSlip.Top = 0.8333333!
        Me.txtProviderCityStateZipSlip.Width = 3.75!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'AttendanceSheetReport_ZENLELIX
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARE" &
            "Reports2000.mdb"
        OleDBDataSource1.SQL = "Select * from []"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = CType(0.325!, Single)
        Me.PageSettings.Margins.Left = CType(0.25!, Single)
        Me.PageSettings.Margins.Right = CType(0.25!, Single)
        Me.PageSettings.Margins.Top = CType(0.25!, Single)
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.45833!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
                "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC5, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
