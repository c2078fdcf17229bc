Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST112))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Payment Limit:"
        Me.Label343.Top = 5.875!
        Me.Label343.Width = 0.6875!
        Me.Label344.Height = 0.1458333!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 3.114167!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label344.Tag = ""
        Me.Label344.Text = "$"
        Me.Label344.Top = 6.0!
        Me.Label344.Width = 0.1041667!
        Me.txtChildCareHours3.CanGrow = False
        Me.txtChildCareHours3.DataField = "ChildCareHours3"
        Me.txtChildCareHours3.Height = 0.125!
        Me.txtChildCareHours3.Left = 0.1766667!
        Me.txtChildCareHours3.Name = "txtChildCareHours3"
        Me.txtChildCareHours3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildCareHours3.Tag = ""
        Me.txtChildCareHours3.Text = "ChildCareHours3"
        Me.txtChildCareHours3.Top = 6.25!
        Me.txtChildCareHours3.Width = 1.415972!
        Me.txtRate3.CanGrow = False
        Me.txtRate3.DataField = "Rate3"
        Me.txtRate3.Height = 0.125!
        Me.txtRate3.Left = 1.635!
        Me.txtRate3.Name = "txtRate3"
        Me.txtRate3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRate3.Tag = ""
        Me.txtRate3.Text = "Rate3"
        Me.txtRate3.Top = 6.25!
        Me.txtRate3.Width = 1.415972!
        Me.Line347.Height = 1.5!
        Me.Line347.Left = 1.614167!
        Me.Line347.LineWeight = 0.0!
        Me.Line347.Name = "Line347"
        Me.Line347.Tag = ""
        Me.Line347.Top = 4.875!
        Me.Line347.Width = 0.0!
        Me.Line347.X1 = 1.614167!
        Me.Line347.X2 = 1.614167!
        Me.Line347.Y1 = 4.875!
        Me.Line347.Y2 = 6.375!
        Me.Line348.Height = 1.5!
        Me.Line348.Left = 0.1766667!
        Me.Line348.LineWeight = 0.0!
        Me.Line348.Name = "Line348"
        Me.Line348.Tag = ""
        Me.Line348.Top = 4.885417!
        Me.Line348.Width = 0.0!
        Me.Line348.X1 = 0.1766667!
        Me.Line348.X2 = 0.1766667!
        Me.Line348.Y1 = 4.885417!
        Me.Line348.Y2 = 6.385417!
        Me.Line349.Height = 1.510417!
        Me.Line349.Left = 3.093333!
        Me.Line349.LineWeight = 0.0!
        Me.Line349.Name = "Line349"
        Me.Line349.Tag = ""
        Me.Line349.Top = 4.875!
        Me.Line349.Width = 0.0!
        Me.Line349.X1 = 3.093333!
        Me.Line349.X2 = 3.093333!
        Me.Line349.Y1 = 4.875!
        Me.Line349.Y2 = 6.385417!
        Me.Line350.Height = 0.0!
        Me.Line350.Left = 0.1766667!
        Me.Line350.LineWeight = 0.0!
        Me.Line350.Name = "Line350"
        Me.Line350.Tag = ""
        Me.Line350.Top = 5.375!
        Me.Line350.Width = 2.96875!
        Me.Line350.X1 = 0.1766667!
        Me.Line350.X2 = 3.145417!
        Me.Line350.Y1 = 5.375!
        Me.Line350.Y2 = 5.375!
        Me.Line351.Height = 0.0!
        Me.Line351.Left = 0.1766667!
        Me.Line351.LineWeight = 0.0!
        Me.Line351.Name = "Line351"
        Me.Line351.Tag = ""
        Me.Line351.Top = 5.875!
        Me.Line351.Width = 2.96875!
        Me.Line351.X1 = 0.1766667!
        Me.Line351.X2 = 3.145417!
        Me.Line351.Y1 = 5.875!
        Me.Line351.Y2 = 5.875!
        Me.Line352.Height = 0.0!
        Me.Line352.Left = 0.1766667!
        Me.Line352.LineWeight = 0.0!
        Me.Line352.Name = "Line352"
        Me.Line352.Tag = ""
        Me.Line352.Top = 6.375!
        Me.Line352.Width = 2.927083!
        Me.Line352.X1 = 0.1766667!
        Me.Line352.X2 = 3.10375!
        Me.Line352.Y1 = 6.375!
        Me.Line352.Y2 = 6.375!
        Me.Line353.Height = 0.0!
        Me.Line353.Left = 0.1766667!
        Me.Line353.LineWeight = 0.0!
        Me.Line353.Name = "Line353"
        Me.Line353.Tag = ""
        Me.Line353.Top = 5.125!
        Me.Line353.Width = 3.625!
        Me.Line353.X1 = 0.1766667!
        Me.Line353.X2 = 3.801667!
        Me.Line353.Y1 = 5.125!
        Me.Line353.Y2 = 5.125!
        Me.Line354.Height = 0.0!
        Me.Line354.Left = 0.1766667!
        Me.Line354.LineWeight = 0.0!
        Me.Line354.Name = "Line354"
        Me.Line354.Tag = ""
        Me.Line354.Top = 5.625!
        Me.Line354.Width = 3.614583!
        Me.Line354.X1 = 0.1766667!
        Me.Line354.X2 = 3.79125!
        Me.Line354.Y1 = 5.625!
        Me.Line354.Y2 = 5.625!
        Me.Line355.Height = 0.0!
        Me.Line355.Left = 0.1766667!
        Me.Line355.LineWeight = 0.0!
        Me.Line355.Name = "Line355"
        Me.Line355.Tag = ""
        Me.Line355.Top = 6.125!
        Me.Line355.Width = 3.614583!
        Me.Line355.X1 = 0.1766667!
        Me.Line355.X2 = 3.79125!
        Me.Line355.Y1 = 6.125!
        Me.Line355.Y2 = 6.125!
        Me.Line356.Height = 0.260417!
        Me.Line356.Left = 3.79125!
        Me.Line356.LineWeight = 0.0!
        Me.Line356.Name = "Line356"
        Me.Line356.Tag = ""
        Me.Line356.Top = 4.875!
        Me.Line356.Width = 0.0!
        Me.Line356.X1 = 3.79125!
        Me.Line356.X2 = 3.79125!
        Me.Line356.Y1 = 4.875!
        Me.Line356.Y2 = 5.135417!
        Me.Line358.Height = 0.0!
        Me.Line358.Left = 0.1766667!
        Me.Line358.LineWeight = 0.0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 4.875!
        Me.Line358.Width = 3.614583!
        Me.Line358.X1 = 0.1766667!
        Me.Line358.X2 = 3.79125!
        Me.Line358.Y1 = 4.875!
        Me.Line358.Y2 = 4.875!
        Me.Line359.Height = 0.260417!
        Me.Line359.Left = 3.79125!
        Me.Line359.LineWeight = 0.0!
        Me.Line359.Name = "Line359"
        Me.Line359.Tag = ""
        Me.Line359.Top = 5.375!
        Me.Line359.Width = 0.0!
        Me.Line359.X1 = 3.79125!
        Me.Line359.X2 = 3.79125!
        Me.Line359.Y1 = 5.375!
        Me.Line359.Y2 = 5.635417!
        Me.Line360.Height = 0.0!
        Me.Line360.Left = 0.1766667!
        Me.Line360.LineWeight = 0.0!
        Me.Line360.Name = "Line360"
        Me.Line360.Tag = ""
        Me.Line360.Top = 5.375!
        Me.Line360.Width = 3.614583!
        Me.Line360.X1 = 0.1766667!
        Me.Line360.X2 = 3.79125!
        Me.Line360.Y1 = 5.375!
        Me.Line360.Y2 = 5.375!
        Me.Line361.Height = 0.260417!
        Me.Line361.Left = 3.79125!
        Me.Line361.LineWeight = 0.0!
        Me.Line361.Name = "Line361"
        Me.Line361.Tag = ""
        Me.Line361.Top = 5.875!
        Me.Line361.Width = 0.0!
        Me.Line361.X1 = 3.79125!
        Me.Line361.X2 = 3.79125!
        Me.Line361.Y1 = 5.875!
        Me.Line361.Y2 = 6.135417!
        Me.Line362.Height = 0.0!
        Me.Line362.Left = 0.1766667!
        Me.Line362.LineWeight = 0.0!
        Me.Line362.Name = "Line362"
        Me.Line362.Tag = ""
        Me.Line362.Top = 5.875!
        Me.Line362.Width = 3.614583!
        Me.Line362.X1 = 0.1766667!
        Me.Line362.X2 = 3.79125!
        Me.Line362.Y1 = 5.875!
        Me.Line362.Y2 = 5.875!
        Me.txtOtherRateDescription1.CanShrink = True
        Me.txtOtherRateDescription1.DataField = "OtherRateDescription1"
        Me.txtOtherRateDescription1.Height = 0.1666667!
        Me.txtOtherRateDescription1.Left = 4.01!
        Me.txtOtherRateDescription1.Name = "txtOtherRateDescription1"
        Me.txtOtherRateDescription1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtOtherRateDescription1.Tag = ""
        Me.txtOtherRateDescription1.Text = "OtherRateDescription1"
        Me.txtOtherRateDescription1.Top = 9.0!
        Me.txtOtherRateDescription1.Width = 3.791667!
        Me.txtOtherRateDescription2.CanShrink = True
        Me.txtOtherRateDescription2.DataField = "OtherRateDescription2"
        Me.txtOtherRateDescription2.Height = 0.1666667!
        Me.txtOtherRateDescription2.Left = 4.01!
        Me.txtOtherRateDescription2.Name = "txtOtherRateDescription2"
        Me.txtOtherRateDescription2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtOtherRateDescription2.Tag = ""
        Me.txtOtherRateDescription2.Text = "OtherRateDescription2"
        Me.txtOtherRateDescription2.Top = 9.167!
        Me.txtOtherRateDescription2.Width = 3.792!
        Me.txtOtherRateDescription3.CanShrink = True
        Me.txtOtherRateDescription3.DataField = "OtherRateDescription3"
        Me.txtOtherRateDescription3.Height = 0.1666667!
        Me.txtOtherRateDescription3.Left = 4.01!
        Me.txtOtherRateDescription3.Name = "txtOtherRateDescription3"
        Me.txtOtherRateDescription3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtOtherRateDescription3.Tag = ""
        Me.txtOtherRateDescription3.Text = "OtherRateDescription3"
        Me.txtOtherRateDescription3.Top = 9.334!
        Me.txtOtherRateDescription3.Width = 3.791667!
        Me.Label34.Height = 0.5833333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.1975!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.Top = 3.75!
        Me.Label34.Width = 3.5625!
        Me.Label317.Height = 0.2916667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.1975!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label317.Tag = ""
        Me.Label317.Text = "When your license-exempt provider ____________________ (name) becomes Trustline-re" &
    "gistered."
        Me.Label317.Top = 6.791667!
        Me.Label317.Width = 3.489583!
        Me.CheckBox13.DataField = "LessThan30Days"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 4.01!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox11"
        Me.CheckBox13.Top = 7.75!
        Me.CheckBox13.Width = 0.125!
        Me.CheckBox12.DataField = "TrustlineRegistered"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.04200001!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox11"
        Me.CheckBox12.Top = 6.783!
        Me.CheckBox12.Width = 0.125!
        Me.CheckBox11.DataField = "ActiveChildren"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.04200007!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.Top = 3.75!
        Me.CheckBox11.Width = 0.125!
        Me.TextBox1.DataField = "NOADate"
        Me.TextBox1.Height = 0.1458333!
        Me.TextBox1.Left = 4.770833!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "NOADate"
        Me.TextBox1.Top = 0.375!
        Me.TextBox1.Width = 2.958333!
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.9375!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Notice Date:"
        Me.Label4.Top = 0.40625!
        Me.Label4.Width = 0.75!
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 4.729167!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.53125!
        Me.Line1.Width = 3.041666!
        Me.Line1.X1 = 4.729167!
        Me.Line1.X2 = 7.770833!
        Me.Line1.Y1 = 0.53125!
        Me.Line1.Y2 = 0.53125!
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.9375!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Case Name:"
        Me.Label5.Top = 0.6145835!
        Me.Label5.Width = 0.75!
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 4.729167!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.7395835!
        Me.Line2.Width = 3.041666!
        Me.Line2.X1 = 4.729167!
        Me.Line2.X2 = 7.770833!
        Me.Line2.Y1 = 0.7395835!
        Me.Line2.Y2 = 0.7395835!
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.9375!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Case Number:"
        Me.Label6.Top = 0.8229165!
        Me.Label6.Width = 0.75!
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.729167!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.9479165!
        Me.Line3.Width = 3.041666!
        Me.Line3.X1 = 4.729167!
        Me.Line3.X2 = 7.770833!
        Me.Line3.Y1 = 0.9479165!
        Me.Line3.Y2 = 0.9479165!
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.9375!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Staff Name:"
        Me.Label8.Top = 1.03125!
        Me.Label8.Width = 0.75!
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 4.729167!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.15625!
        Me.Line4.Width = 3.041666!
        Me.Line4.X1 = 4.729167!
        Me.Line4.X2 = 7.770833!
        Me.Line4.Y1 = 1.15625!
        Me.Line4.Y2 = 1.15625!
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.9375!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Staff Signature:"
        Me.Label10.Top = 1.239583!
        Me.Label10.Width = 0.8336673!
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 4.729167!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.364583!
        Me.Line5.Width = 3.041666!
        Me.Line5.X1 = 4.729167!
        Me.Line5.X2 = 7.770833!
        Me.Line5.Y1 = 1.364583!
        Me.Line5.Y2 = 1.364583!
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.9375!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Agency:"
        Me.Label11.Top = 1.447917!
        Me.Label11.Width = 0.75!
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 4.729167!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.572917!
        Me.Line6.Width = 3.041666!
        Me.Line6.X1 = 4.729167!
        Me.Line6.X2 = 7.770833!
        Me.Line6.Y1 = 1.572917!
        Me.Line6.Y2 = 1.572917!
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.9375!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Telephone:"
        Me.Label12.Top = 1.65625!
        Me.Label12.Width = 0.75!
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 4.729167!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.78125!
        Me.Line7.Width = 3.041666!
        Me.Line7.X1 = 4.729167!
        Me.Line7.X2 = 7.770833!
        Me.Line7.Y1 = 1.78125!
        Me.Line7.Y2 = 1.78125!
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.9375!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Address:"
        Me.Label13.Top = 1.864583!
        Me.Label13.Width = 0.75!
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 4.729167!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 2.020833!
        Me.Line8.Width = 3.041666!
        Me.Line8.X1 = 4.729167!
        Me.Line8.X2 = 7.770833!
        Me.Line8.Y1 = 2.020833!
        Me.Line8.Y2 = 2.020833!
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.1458333!
        Me.TextBox2.Left = 4.770833!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 0.5833335!
        Me.TextBox2.Width = 2.958333!
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "CaseNumber"
        Me.TextBox3.Height = 0.1458333!
        Me.TextBox3.Left = 4.770833!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CaseNumber"
        Me.TextBox3.Top = 0.7916665!
        Me.TextBox3.Width = 2.958333!
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "SpecialistName"
        Me.TextBox4.Height = 0.1458333!
        Me.TextBox4.Left = 4.770833!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "SpecialistName"
        Me.TextBox4.Top = 1.0!
        Me.TextBox4.Width = 2.958333!
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "AgencyName"
        Me.TextBox5.Height = 0.1458333!
        Me.TextBox5.Left = 4.770833!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "AgencyName"
        Me.TextBox5.Top = 1.416667!
        Me.TextBox5.Width = 2.958333!
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "AgencyPhone"
        Me.TextBox6.Height = 0.1458333!
        Me.TextBox6.Left = 4.770833!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.TextBox6.Top = 1.625!
        Me.TextBox6.Width = 2.958333!
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "AgencyStreetAddress"
        Me.TextBox7.Height = 0.1458333!
        Me.TextBox7.Left = 4.770833!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyStreetAddress"
        Me.TextBox7.Top = 1.864583!
        Me.TextBox7.Width = 2.958333!
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "AgencyCityStateZip"
        Me.TextBox8.Height = 0.1458333!
        Me.TextBox8.Left = 4.770833!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyCityStateZip"
        Me.TextBox8.Top = 2.072917!
        Me.TextBox8.Width = 2.958333!
        Me.Label14.Height = 0.25!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "NOTICE OF ACTION"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 2.833333!
        Me.Label15.Height = 0.2083333!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.166667!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label15.Tag = ""
        Me.Label15.Text = "CALWORKS STAGE 1 CHILD CARE"
        Me.Label15.Top = 0.08333349!
        Me.Label15.Width = 3.583333!
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 4.729167!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 2.239583!
        Me.Line9.Width = 3.041666!
        Me.Line9.X1 = 4.729167!
        Me.Line9.X2 = 7.770833!
        Me.Line9.Y1 = 2.239583!
        Me.Line9.Y2 = 2.239583!
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "NOAText"
        Me.TextBox9.Height = 1.541667!
        Me.TextBox9.Left = 0.1666667!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "=UCase([NOAText])"
        Me.TextBox9.Top = 0.5833335!
        Me.TextBox9.Width = 3.572917!
        Me.Label16.Height = 0.2916667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "FOR CHILD CARE SERVICES"
        Me.Label16.Top = 0.25!
        Me.Label16.Width = 3.114583!
        Me.GroupCounterFooter.Height = 0.0!
        Me.GroupCounterFooter.Name = "GroupCounterFooter"
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST112]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.041667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.NOAHeader)
        Me.Sections.Add(Me.GroupCounterHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupCounterFooter)
        Me.Sections.Add(Me.NOAFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrustlineProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label336, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCareHours1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCareHours2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label338, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCareHours3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherRateDescription1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherRateDescription2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherRateDescription3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
