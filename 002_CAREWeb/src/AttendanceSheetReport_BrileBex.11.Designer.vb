Partial Class AttendanceSheetReport_BrileBex
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_BrileBex))
        Me.Line440.Width = 0.333334!
        Me.Line440.X1 = 4.458333!
        Me.Line440.X2 = 4.791667!
        Me.Line440.Y1 = 3.916667!
        Me.Line440.Y2 = 3.916667!
        Me.Line441.Height = 0!
        Me.Line441.Left = 5.416667!
        Me.Line441.LineWeight = 0!
        Me.Line441.Name = "Line441"
        Me.Line441.Tag = ""
        Me.Line441.Top = 3.916667!
        Me.Line441.Width = 0.333333!
        Me.Line441.X1 = 5.416667!
        Me.Line441.X2 = 5.75!
        Me.Line441.Y1 = 3.916667!
        Me.Line441.Y2 = 3.916667!
        Me.Line442.Height = 0!
        Me.Line442.Left = 6.375!
        Me.Line442.LineWeight = 0!
        Me.Line442.Name = "Line442"
        Me.Line442.Tag = ""
        Me.Line442.Top = 3.916667!
        Me.Line442.Width = 0.333333!
        Me.Line442.X1 = 6.375!
        Me.Line442.X2 = 6.708333!
        Me.Line442.Y1 = 3.916667!
        Me.Line442.Y2 = 3.916667!
        Me.Line443.Height = 0!
        Me.Line443.Left = 7.333333!
        Me.Line443.LineWeight = 0!
        Me.Line443.Name = "Line443"
        Me.Line443.Tag = ""
        Me.Line443.Top = 3.916667!
        Me.Line443.Width = 0.333334!
        Me.Line443.X1 = 7.333333!
        Me.Line443.X2 = 7.666667!
        Me.Line443.Y1 = 3.916667!
        Me.Line443.Y2 = 3.916667!
        Me.Line444.Height = 0!
        Me.Line444.Left = 2.541667!
        Me.Line444.LineWeight = 0!
        Me.Line444.Name = "Line444"
        Me.Line444.Tag = ""
        Me.Line444.Top = 4.75!
        Me.Line444.Width = 0.333333!
        Me.Line444.X1 = 2.541667!
        Me.Line444.X2 = 2.875!
        Me.Line444.Y1 = 4.75!
        Me.Line444.Y2 = 4.75!
        Me.Line445.Height = 0!
        Me.Line445.Left = 3.5!
        Me.Line445.LineWeight = 0!
        Me.Line445.Name = "Line445"
        Me.Line445.Tag = ""
        Me.Line445.Top = 4.75!
        Me.Line445.Width = 0.333333!
        Me.Line445.X1 = 3.5!
        Me.Line445.X2 = 3.833333!
        Me.Line445.Y1 = 4.75!
        Me.Line445.Y2 = 4.75!
        Me.Line446.Height = 0!
        Me.Line446.Left = 4.458333!
        Me.Line446.LineWeight = 0!
        Me.Line446.Name = "Line446"
        Me.Line446.Tag = ""
        Me.Line446.Top = 4.75!
        Me.Line446.Width = 0.333334!
        Me.Line446.X1 = 4.458333!
        Me.Line446.X2 = 4.791667!
        Me.Line446.Y1 = 4.75!
        Me.Line446.Y2 = 4.75!
        Me.Line447.Height = 0!
        Me.Line447.Left = 5.416667!
        Me.Line447.LineWeight = 0!
        Me.Line447.Name = "Line447"
        Me.Line447.Tag = ""
        Me.Line447.Top = 4.75!
        Me.Line447.Width = 0.333333!
        Me.Line447.X1 = 5.416667!
        Me.Line447.X2 = 5.75!
        Me.Line447.Y1 = 4.75!
        Me.Line447.Y2 = 4.75!
        Me.Line448.Height = 0!
        Me.Line448.Left = 6.375!
        Me.Line448.LineWeight = 0!
        Me.Line448.Name = "Line448"
        Me.Line448.Tag = ""
        Me.Line448.Top = 4.75!
        Me.Line448.Width = 0.333333!
        Me.Line448.X1 = 6.375!
        Me.Line448.X2 = 6.708333!
        Me.Line448.Y1 = 4.75!
        Me.Line448.Y2 = 4.75!
        Me.Line449.Height = 0!
        Me.Line449.Left = 7.333333!
        Me.Line449.LineWeight = 0!
        Me.Line449.Name = "Line449"
        Me.Line449.Tag = ""
        Me.Line449.Top = 4.75!
        Me.Line449.Width = 0.333334!
        Me.Line449.X1 = 7.333333!
        Me.Line449.X2 = 7.666667!
        Me.Line449.Y1 = 4.75!
        Me.Line449.Y2 = 4.75!
        Me.Line450.Height = 0!
        Me.Line450.Left = 2.541667!
        Me.Line450.LineWeight = 0!
        Me.Line450.Name = "Line450"
        Me.Line450.Tag = ""
        Me.Line450.Top = 5.583333!
        Me.Line450.Width = 0.333333!
        Me.Line450.X1 = 2.541667!
        Me.Line450.X2 = 2.875!
        Me.Line450.Y1 = 5.583333!
        Me.Line450.Y2 = 5.583333!
        Me.Line451.Height = 0!
        Me.Line451.Left = 3.5!
        Me.Line451.LineWeight = 0!
        Me.Line451.Name = "Line451"
        Me.Line451.Tag = ""
        Me.Line451.Top = 5.583333!
        Me.Line451.Width = 0.333333!
        Me.Line451.X1 = 3.5!
        Me.Line451.X2 = 3.833333!
        Me.Line451.Y1 = 5.583333!
        Me.Line451.Y2 = 5.583333!
        Me.Line452.Height = 0!
        Me.Line452.Left = 4.458333!
        Me.Line452.LineWeight = 0!
        Me.Line452.Name = "Line452"
        Me.Line452.Tag = ""
        Me.Line452.Top = 5.583333!
        Me.Line452.Width = 0.333334!
        Me.Line452.X1 = 4.458333!
        Me.Line452.X2 = 4.791667!
        Me.Line452.Y1 = 5.583333!
        Me.Line452.Y2 = 5.583333!
        Me.Line453.Height = 0!
        Me.Line453.Left = 5.416667!
        Me.Line453.LineWeight = 0!
        Me.Line453.Name = "Line453"
        Me.Line453.Tag = ""
        Me.Line453.Top = 5.583333!
        Me.Line453.Width = 0.333333!
        Me.Line453.X1 = 5.416667!
        Me.Line453.X2 = 5.75!
        Me.Line453.Y1 = 5.583333!
        Me.Line453.Y2 = 5.583333!
        Me.Line454.Height = 0!
        Me.Line454.Left = 6.375!
        Me.Line454.LineWeight = 0!
        Me.Line454.Name = "Line454"
        Me.Line454.Tag = ""
        Me.Line454.Top = 5.583333!
        Me.Line454.Width = 0.333333!
        Me.Line454.X1 = 6.375!
        Me.Line454.X2 = 6.708333!
        Me.Line454.Y1 = 5.583333!
        Me.Line454.Y2 = 5.583333!
        Me.Line455.Height = 0!
        Me.Line455.Left = 7.333333!
        Me.Line455.LineWeight = 0!
        Me.Line455.Name = "Line455"
        Me.Line455.Tag = ""
        Me.Line455.Top = 5.583333!
        Me.Line455.Width = 0.333334!
        Me.Line455.X1 = 7.333333!
        Me.Line455.X2 = 7.666667!
        Me.Line455.Y1 = 5.583333!
        Me.Line455.Y2 = 5.583333!
        Me.Line456.Height = 0!
        Me.Line456.Left = 2.541667!
        Me.Line456.LineWeight = 0!
        Me.Line456.Name = "Line456"
        Me.Line456.Tag = ""
        Me.Line456.Top = 6.416667!
        Me.Line456.Width = 0.333333!
        Me.Line456.X1 = 2.541667!
        Me.Line456.X2 = 2.875!
        Me.Line456.Y1 = 6.416667!
        Me.Line456.Y2 = 6.416667!
        Me.Line457.Height = 0!
        Me.Line457.Left = 3.5!
        Me.Line457.LineWeight = 0!
        Me.Line457.Name = "Line457"
        Me.Line457.Tag = ""
        Me.Line457.Top = 6.416667!
        Me.Line457.Width = 0.333333!
        Me.Line457.X1 = 3.5!
        Me.Line457.X2 = 3.833333!
        Me.Line457.Y1 = 6.416667!
        Me.Line457.Y2 = 6.416667!
        Me.Line458.Height = 0!
        Me.Line458.Left = 4.458333!
        Me.Line458.LineWeight = 0!
        Me.Line458.Name = "Line458"
        Me.Line458.Tag = ""
        Me.Line458.Top = 6.416667!
        Me.Line458.Width = 0.333334!
        Me.Line458.X1 = 4.458333!
        Me.Line458.X2 = 4.791667!
        Me.Line458.Y1 = 6.416667!
        Me.Line458.Y2 = 6.416667!
        Me.Line459.Height = 0!
        Me.Line459.Left = 5.416667!
        Me.Line459.LineWeight = 0!
        Me.Line459.Name = "Line459"
        Me.Line459.Tag = ""
        Me.Line459.Top = 6.416667!
        Me.Line459.Width = 0.333333!
        Me.Line459.X1 = 5.416667!
        Me.Line459.X2 = 5.75!
        Me.Line459.Y1 = 6.416667!
        Me.Line459.Y2 = 6.416667!
        Me.Line460.Height = 0!
        Me.Line460.Left = 6.375!
        Me.Line460.LineWeight = 0!
        Me.Line460.Name = "Line460"
        Me.Line460.Tag = ""
        Me.Line460.Top = 6.416667!
        Me.Line460.Width = 0.333333!
        Me.Line460.X1 = 6.375!
        Me.Line460.X2 = 6.708333!
        Me.Line460.Y1 = 6.416667!
        Me.Line460.Y2 = 6.416667!
        Me.Line461.Height = 0!
        Me.Line461.Left = 7.333333!
        Me.Line461.LineWeight = 0!
        Me.Line461.Name = "Line461"
        Me.Line461.Tag = ""
        Me.Line461.Top = 6.416667!
        Me.Line461.Width = 0.333334!
        Me.Line461.X1 = 7.333333!
        Me.Line461.X2 = 7.666667!
        Me.Line461.Y1 = 6.416667!
        Me.Line461.Y2 = 6.416667!
        Me.Label462.Height = 0.15625!
        Me.Label462.HyperLink = Nothing
        Me.Label462.Left = 7.791667!
        Me.Label462.Name = "Label462"
        Me.Label462.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label462.Tag = ""
        Me.Label462.Text = "Provider ID:"
        Me.Label462.Top = 3.291667!
        Me.Label462.Width = 0.7395833!
        Me.Label465.Height = 0.15625!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 9.0!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label465.Tag = ""
        Me.Label465.Text = "Reg Hours:"
        Me.Label465.Top = 2.697917!
        Me.Label465.Width = 0.5416667!
        Me.Label466.Height = 0.15625!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 8.958333!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Vac Hours:"
        Me.Label466.Top = 2.864583!
        Me.Label466.Width = 0.5833333!
        Me.Box130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Height = 1.416667!
        Me.Box130.Left = 0.0!
        Me.Box130.Name = "Box130"
        Me.Box130.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box130.Tag = ""
        Me.Box130.Top = 6.5!
        Me.Box130.Width = 7.708333!
        Me.Label114.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Height = 0.375!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 7.791667!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Maximum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Subsidized Hours:"
        Me.Label114.Top = 2.677083!
        Me.Label114.Width = 2.583333!
        Me.Label116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Height = 0.25!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 7.791667!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label116.Tag = ""
        Me.Label116.Text = "Provider Rate:"
        Me.Label116.Top = 3.46875!
        Me.Label116.Width = 2.583333!
        Me.txtFamilyAddress.Height = 0.1458333!
        Me.txtFamilyAddress.Left = 0.625!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFamilyAddress.Tag = ""
        Me.txtFamilyAddress.Text = Nothing
        Me.txtFamilyAddress.Top = 7.15625!
        Me.txtFamilyAddress.Width = 3.125!
        Me.txtFamilyCityStateZip.Height = 0.1458333!
        Me.txtFamilyCityStateZip.Left = 0.625!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFamilyCityStateZip.Tag = ""
        Me.txtFamilyCityStateZip.Text = Nothing
        Me.txtFamilyCityStateZip.Top = 7.34375!
        Me.txtFamilyCityStateZip.Width = 3.125!
        Me.txtFamilyPhone.Height = 0.1458333!
        Me.txtFamilyPhone.Left = 0.5208333!
        Me.txtFamilyPhone.Name = "txtFamilyPhone"
        Me.txtFamilyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFamilyPhone.Tag = ""
        Me.txtFamilyPhone.Text = Nothing
        Me.txtFamilyPhone.Top = 7.53125!
        Me.txtFamilyPhone.Width = 1.875!
        Me.txtFacilityName.Height = 0.1458333!
        Me.txtFacilityName.Left = 4.854167!
        Me.txtFacilityName.Name = "txtFacilityName"
        Me.txtFacilityName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFacilityName.Tag = ""
        Me.txtFacilityName.Text = Nothing
        Me.txtFacilityName.Top = 7.15625!
        Me.txtFacilityName.Width = 2.770833!
        Me.txtProviderAddress.Height = 0.1458333!
        Me.txtProviderAddress.Left = 4.510417!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = Nothing
        Me.txtProviderAddress.Top = 7.34375!
        Me.txtProviderAddress.Width = 3.114583!
        Me.txtProviderCityStateZip.Height = 0.1458333!
        Me.txtProviderCityStateZip.Left = 4.510417!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = Nothing
        Me.txtProviderCityStateZip.Top = 7.53125!
        Me.txtProviderCityStateZip.Width = 3.114583!
        Me.txtProviderPhone.Height = 0.1354167!
        Me.txtProviderPhone.Left = 4.375!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtProviderPhone.Tag = ""
        Me.txtProviderPhone.Text = Nothing
        Me.txtProviderPhone.Top = 7.71875!
        Me.txtProviderPhone.Width = 1.885417!
        Me.Label141.Height = 0.2083333!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.0!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label141.Tag = ""
        Me.Label141.Text = "ENROLLMENT/ATTENDANCE AGREEMENT"
        Me.Label141.Top = 0.2083333!
        Me.Label141.Width = 10.5!
        Me.Label142.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.Height = 0.2083333!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 7.791667!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label142.Tag = ""
        Me.Label142.Text = "For Period:"
        Me.Label142.Top = 0.6666667!
        Me.Label142.Width = 1.208333!
        Me.txtPeriodStart.Height = 0.2083333!
        Me.txtPeriodStart.Left = 9.041667!
        Me.txtPeriodStart.Name = "txtPeriodStart"
        Me.txtPeriodStart.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtPeriodStart.Tag = ""
        Me.txtPeriodStart.Text = Nothing
        Me.txtPeriodStart.Top = 0.6666667!
        Me.txtPeriodStart.Width = 1.416667!
        Me.txtPeriodStop.Height = 0.2083333!
        Me.txtPeriodStop.Left = 9.041667!
        Me.txtPeriodStop.Name = "txtPeriodStop"
        Me.txtPeriodStop.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtPeriodStop.Tag = ""
        Me.txtPeriodStop.Text = Nothing
        Me.txtPeriodStop.Top = 0.875!
        Me.txtPeriodStop.Width = 1.416667!
        Me.Label354.Height = 0.1666667!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 3.708333!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label354.Tag = ""
        Me.Label354.Text = "Instructions:"
        Me.Label354.Top = 0.6770833!
        Me.Label354.Width = 0.75!
        Me.Label356.Height = 0.1666667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.458333!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Parent must initial each day care is provided."
        Me.Label356.Top = 0.6770833!
        Me.Label356.Width = 2.25!
        Me.Label357.Height = 0.15625!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 3.708333!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label357.Tag = ""
        Me.Label357.Text = "Specify reason for absence/change in hours of care."
        Me.Label357.Top = 0.84375!
        Me.Label357.Width = 3.0!
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 0.0!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = Nothing
        Me.txtAgency.Top = 0.2083333!
        Me.txtAgency.Width = 2.958333!
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = Nothing
        Me.txtAgencyAddress.Top = 0.375!
        Me.txtAgencyAddress.Width = 2.958333!
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0.0!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtAgencyCityStZip.Tag = ""
        Me.txtAgencyCityStZip.Text = Nothing
        Me.txtAgencyCityStZip.Top = 0.5416667!
        Me.txtAgencyCityStZip.Width = 2.958333!
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = Nothing
        Me.txtAgencyPhone.Top = 0.7083333!
        Me.txtAgencyPhone.Width = 2.958333!
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameSlip, Me.txtProviderAddressSlip, Me.txtProviderCityStateZipSlip})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 1.3125!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.txtProviderNameSlip.Height = 0.2083333!
        Me.txtProviderNameSlip.Left = 0.5!
        Me.txtProviderNameSlip.Name = "txtProviderNameSlip"
        Me.txtProviderNameSlip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderNameSlip.Tag = ""
        Me.txtProviderNameSlip.Text = Nothing
        Me.txtProviderNameSlip.Top = 0.5!
        Me.txtProviderNameSlip.Width = 3.75!
        Me.txtProviderAddressSlip.Height = 0.25!
        Me.txtProviderAddressSlip.Left = 0.5!
        Me.txtProviderAddressSlip.Name = "txtProviderAddressSlip"
        Me.txtProviderAddressSlip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderAddressSlip.Tag = ""
        Me.txtProviderAddressSlip.Text = Nothing
        Me.txtProviderAddressSlip.Top = 0.7083333!
        Me.txtProviderAddressSlip.Width = 3.75!
        Me.txtProviderCityStateZipSlip.Height = 0.2083333!
        Me.txtProviderCityStateZipSlip.Left = 0.5!
        Me.txtProviderCityStateZipSlip.Name = "txtProviderCityStateZipSlip"
        Me.txtProviderCityStateZipSlip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderCityStateZipSlip.Tag = ""
        Me.txtProviderCityStateZipSlip.Text = Nothing
        Me.txtProviderCityStateZipSlip.Top = 0.9166667!
        Me.txtProviderCityStateZipSlip.Width = 3.75!
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        oleDBDataSource1.SQL = "Select * from []"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProvRateRegPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateVacPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateRegFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateVacFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgID, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtHoursC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE1, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
