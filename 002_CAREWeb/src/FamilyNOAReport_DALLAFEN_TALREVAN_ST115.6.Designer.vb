Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST115))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.CheckBox37.Top = 6.694166!
        Me.CheckBox37.Width = 0.125!
        Me.CheckBox38.DataField = "LicensedCenter3"
        Me.CheckBox38.Height = 0.125!
        Me.CheckBox38.Left = 5.052001!
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Style = ""
        Me.CheckBox38.Text = ""
        Me.CheckBox38.Top = 8.537666!
        Me.CheckBox38.Width = 0.125!
        Me.CheckBox39.DataField = "LicenseExempt3"
        Me.CheckBox39.Height = 0.125!
        Me.CheckBox39.Left = 5.052001!
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Style = ""
        Me.CheckBox39.Text = ""
        Me.CheckBox39.Top = 8.725166!
        Me.CheckBox39.Width = 0.125!
        Me.CheckBox40.DataField = "LicensedFamilyChildCare3"
        Me.CheckBox40.Height = 0.125!
        Me.CheckBox40.Left = 5.811999!
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Style = ""
        Me.CheckBox40.Text = ""
        Me.CheckBox40.Top = 8.537666!
        Me.CheckBox40.Width = 0.125!
        Me.rtbNOAText2.AutoReplaceFields = True
        Me.rtbNOAText2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbNOAText2.Height = 0.417!
        Me.rtbNOAText2.Left = 0.719!
        Me.rtbNOAText2.Name = "rtbNOAText2"
        Me.rtbNOAText2.RTF = resources.GetString("rtbNOAText2.RTF")
        Me.rtbNOAText2.Top = 9.652666!
        Me.rtbNOAText2.Width = 6.198!
        Me.Label244.Height = 0.1666667!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 3.9895!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "Notice Date:"
        Me.Label244.Top = 0.40625!
        Me.Label244.Width = 0.75!
        Me.Line245.Height = 0!
        Me.Line245.Left = 4.781167!
        Me.Line245.LineWeight = 0!
        Me.Line245.Name = "Line245"
        Me.Line245.Tag = ""
        Me.Line245.Top = 0.53125!
        Me.Line245.Width = 3.166667!
        Me.Line245.X1 = 4.781167!
        Me.Line245.X2 = 7.947834!
        Me.Line245.Y1 = 0.53125!
        Me.Line245.Y2 = 0.53125!
        Me.Label246.Height = 0.1666667!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 3.9895!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "Case Name:"
        Me.Label246.Top = 0.6145833!
        Me.Label246.Width = 0.75!
        Me.Line247.Height = 0!
        Me.Line247.Left = 4.781167!
        Me.Line247.LineWeight = 0!
        Me.Line247.Name = "Line247"
        Me.Line247.Tag = ""
        Me.Line247.Top = 0.7395835!
        Me.Line247.Width = 3.166667!
        Me.Line247.X1 = 4.781167!
        Me.Line247.X2 = 7.947834!
        Me.Line247.Y1 = 0.7395835!
        Me.Line247.Y2 = 0.7395835!
        Me.Label248.Height = 0.1666667!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 3.9895!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label248.Tag = ""
        Me.Label248.Text = "Number:"
        Me.Label248.Top = 0.8229165!
        Me.Label248.Width = 0.75!
        Me.Line249.Height = 0!
        Me.Line249.Left = 4.781167!
        Me.Line249.LineWeight = 0!
        Me.Line249.Name = "Line249"
        Me.Line249.Tag = ""
        Me.Line249.Top = 0.9479165!
        Me.Line249.Width = 3.166667!
        Me.Line249.X1 = 4.781167!
        Me.Line249.X2 = 7.947834!
        Me.Line249.Y1 = 0.9479165!
        Me.Line249.Y2 = 0.9479165!
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 3.9895!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Staff Name:"
        Me.Label250.Top = 1.03125!
        Me.Label250.Width = 0.75!
        Me.Line251.Height = 0!
        Me.Line251.Left = 4.781167!
        Me.Line251.LineWeight = 0!
        Me.Line251.Name = "Line251"
        Me.Line251.Tag = ""
        Me.Line251.Top = 1.15625!
        Me.Line251.Width = 3.166667!
        Me.Line251.X1 = 4.781167!
        Me.Line251.X2 = 7.947834!
        Me.Line251.Y1 = 1.15625!
        Me.Line251.Y2 = 1.15625!
        Me.Label252.Height = 0.1666667!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 3.9895!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label252.Tag = ""
        Me.Label252.Text = "Staff signature:"
        Me.Label252.Top = 1.239583!
        Me.Label252.Width = 0.75!
        Me.Line253.Height = 0!
        Me.Line253.Left = 4.781167!
        Me.Line253.LineWeight = 0!
        Me.Line253.Name = "Line253"
        Me.Line253.Tag = ""
        Me.Line253.Top = 1.364583!
        Me.Line253.Width = 3.166667!
        Me.Line253.X1 = 4.781167!
        Me.Line253.X2 = 7.947834!
        Me.Line253.Y1 = 1.364583!
        Me.Line253.Y2 = 1.364583!
        Me.Label254.Height = 0.1666667!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 3.9895!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "Agency:"
        Me.Label254.Top = 1.447917!
        Me.Label254.Width = 0.75!
        Me.Line255.Height = 0!
        Me.Line255.Left = 4.781167!
        Me.Line255.LineWeight = 0!
        Me.Line255.Name = "Line255"
        Me.Line255.Tag = ""
        Me.Line255.Top = 1.572917!
        Me.Line255.Width = 3.166667!
        Me.Line255.X1 = 4.781167!
        Me.Line255.X2 = 7.947834!
        Me.Line255.Y1 = 1.572917!
        Me.Line255.Y2 = 1.572917!
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 3.9895!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "Telephone:"
        Me.Label256.Top = 1.65625!
        Me.Label256.Width = 0.75!
        Me.Line257.Height = 0!
        Me.Line257.Left = 4.781167!
        Me.Line257.LineWeight = 0!
        Me.Line257.Name = "Line257"
        Me.Line257.Tag = ""
        Me.Line257.Top = 1.78125!
        Me.Line257.Width = 3.166667!
        Me.Line257.X1 = 4.781167!
        Me.Line257.X2 = 7.947834!
        Me.Line257.Y1 = 1.78125!
        Me.Line257.Y2 = 1.78125!
        Me.Label258.Height = 0.1666667!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 3.9895!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label258.Tag = ""
        Me.Label258.Text = "Address:"
        Me.Label258.Top = 2.083333!
        Me.Label258.Width = 0.75!
        Me.Line259.Height = 0!
        Me.Line259.Left = 4.781167!
        Me.Line259.LineWeight = 0!
        Me.Line259.Name = "Line259"
        Me.Line259.Tag = ""
        Me.Line259.Top = 2.239583!
        Me.Line259.Width = 3.166667!
        Me.Line259.X1 = 4.781167!
        Me.Line259.X2 = 7.947834!
        Me.Line259.Y1 = 2.239583!
        Me.Line259.Y2 = 2.239583!
        Me.Label261.Height = 0.375!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 3.9895!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label261.Tag = ""
        Me.Label261.Text = "Questions?  Call staff at above agency.  You may also call if you think this noti" &
    "ce is wrong."
        Me.Label261.Top = 2.541667!
        Me.Label261.Width = 3.916667!
        Me.Label262.Height = 0.375!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 3.9895!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label262.Tag = ""
        Me.Label262.Text = "State Hearing: If you think this action is wrong, you can ask for a hearing.  The " &
    "back of this page tells how. "
        Me.Label262.Top = 2.958333!
        Me.Label262.Width = 3.916667!
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1458333!
        Me.txtNOADate.Left = 4.823166!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.365!
        Me.txtNOADate.Width = 3.083333!
        Me.Text274.CanGrow = False
        Me.Text274.DataField = "FamilyName"
        Me.Text274.Height = 0.1458333!
        Me.Text274.Left = 4.823166!
        Me.Text274.Name = "Text274"
        Me.Text274.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.Text274.Tag = ""
        Me.Text274.Text = "FamilyName"
        Me.Text274.Top = 0.573!
        Me.Text274.Width = 3.083333!
        Me.Text275.CanGrow = False
        Me.Text275.DataField = "CaseNumber"
        Me.Text275.Height = 0.1458333!
        Me.Text275.Left = 4.823166!
        Me.Text275.Name = "Text275"
        Me.Text275.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text275.Tag = ""
        Me.Text275.Text = "CaseNumber"
        Me.Text275.Top = 0.7810001!
        Me.Text275.Width = 3.083333!
        Me.Text276.CanGrow = False
        Me.Text276.DataField = "SpecialistName"
        Me.Text276.Height = 0.1458333!
        Me.Text276.Left = 4.823166!
        Me.Text276.Name = "Text276"
        Me.Text276.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.Text276.Tag = ""
        Me.Text276.Text = "SpecialistName"
        Me.Text276.Top = 0.9900002!
        Me.Text276.Width = 3.083333!
        Me.Text277.CanGrow = False
        Me.Text277.DataField = "AgencyName"
        Me.Text277.Height = 0.1458333!
        Me.Text277.Left = 4.823166!
        Me.Text277.Name = "Text277"
        Me.Text277.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.Text277.Tag = ""
        Me.Text277.Text = "AgencyName"
        Me.Text277.Top = 1.406!
        Me.Text277.Width = 3.083333!
        Me.Text278.CanGrow = False
        Me.Text278.DataField = "AgencyPhone"
        Me.Text278.Height = 0.1458333!
        Me.Text278.Left = 4.823166!
        Me.Text278.Name = "Text278"
        Me.Text278.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text278.Tag = ""
        Me.Text278.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text278.Top = 1.615!
        Me.Text278.Width = 3.083333!
        Me.Text279.CanGrow = False
        Me.Text279.DataField = "AgencyStreetAddress"
        Me.Text279.Height = 0.1458333!
        Me.Text279.Left = 4.823166!
        Me.Text279.Name = "Text279"
        Me.Text279.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text279.Tag = ""
        Me.Text279.Text = "AgencyStreetAddress"
        Me.Text279.Top = 2.073!
        Me.Text279.Width = 3.083333!
        Me.Text280.CanGrow = False
        Me.Text280.DataField = "AgencyCityStateZipFormatted"
        Me.Text280.Height = 0.1458333!
        Me.Text280.Left = 4.823166!
        Me.Text280.Name = "Text280"
        Me.Text280.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text280.Tag = ""
        Me.Text280.Text = "AgencyCityStateZip"
        Me.Text280.Top = 2.281!
        Me.Text280.Width = 3.083333!
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.052!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "NOTICE OF ACTION"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 2.833333!
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.218667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CALWORKS STAGE 1 CHILD CARE"
        Me.Label1.Top = 0.08333325!
        Me.Label1.Width = 3.708333!
        Me.txtAgencyExtension.CanGrow = False
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.1666667!
        Me.txtAgencyExtension.Left = 4.823166!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 1.845!
        Me.txtAgencyExtension.Width = 0.625!
        Me.Label297.Height = 0.1666667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 3.9895!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Extension:"
        Me.Label297.Top = 1.875!
        Me.Label297.Width = 0.75!
        Me.Line278.Height = 0!
        Me.Line278.Left = 4.781167!
        Me.Line278.LineWeight = 0!
        Me.Line278.Name = "Line278"
        Me.Line278.Tag = ""
        Me.Line278.Top = 2.041667!
        Me.Line278.Width = 3.166667!
        Me.Line278.X1 = 4.781167!
        Me.Line278.X2 = 7.947834!
        Me.Line278.Y1 = 2.041667!
        Me.Line278.Y2 = 2.041667!
        Me.Line284.Height = 0!
        Me.Line284.Left = 4.781167!
        Me.Line284.LineWeight = 0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 2.458333!
        Me.Line284.Width = 3.166667!
        Me.Line284.X1 = 4.781167!
        Me.Line284.X2 = 7.947834!
        Me.Line284.Y1 = 2.458333!
        Me.Line284.Y2 = 2.458333!
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.03116667!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 2.166667!
        Me.Label264.Width = 1.083333!
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.07283334!
        Me.Line265.LineWeight = 0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.541667!
        Me.Line265.Width = 0!
        Me.Line265.X1 = 0.07283334!
        Me.Line265.X2 = 0.07283334!
        Me.Line265.Y1 = 2.541667!
        Me.Line265.Y2 = 2.75!
        Me.Line266.Height = 0!
        Me.Line266.Left = 0.07283334!
        Me.Line266.LineWeight = 0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.541667!
        Me.Line266.Width = 0.2916667!
        Me.Line266.X1 = 0.07283334!
        Me.Line266.X2 = 0.3645!
        Me.Line266.Y1 = 2.541667!
        Me.Line266.Y2 = 2.541667!
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.07283334!
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 3.0!
        Me.Line267.Width = 0!
        Me.Line267.X1 = 0.07283334!
        Me.Line267.X2 = 0.07283334!
        Me.Line267.Y1 = 3.0!
        Me.Line267.Y2 = 3.208333!
        Me.Line268.Height = 0!
        Me.Line268.Left = 0.07283334!
        Me.Line268.LineWeight = 0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 3.208333!
        Me.Line268.Width = 0.2916667!
        Me.Line268.X1 = 0.07283334!
        Me.Line268.X2 = 0.3645!
        Me.Line268.Y1 = 3.208333!
        Me.Line268.Y2 = 3.208333!
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.072833!
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.0!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.072833!
        Me.Line269.X2 = 3.072833!
        Me.Line269.Y1 = 3.0!
        Me.Line269.Y2 = 3.208333!
        Me.Line270.Height = 0!
        Me.Line270.Left = 2.781167!
        Me.Line270.LineWeight = 0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.208333!
        Me.Line270.Width = 0.291666!
        Me.Line270.X1 = 2.781167!
        Me.Line270.X2 = 3.072833!
        Me.Line270.Y1 = 3.208333!
        Me.Line270.Y2 = 3.208333!
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.072833!
        Me.Line271.LineWeight = 0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.541667!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.072833!
        Me.Line271.X2 = 3.072833!
        Me.Line271.Y1 = 2.541667!
        Me.Line271.Y2 = 2.75!
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.781167!
        Me.Line272.LineWeight = 0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.541667!
        Me.Line272.Width = 0.291666!
        Me.Line272.X1 = 2.781167!
        Me.Line272.X2 = 3.072833!
        Me.Line272.Y1 = 2.541667!
        Me.Line272.Y2 = 2.541667!
        Me.Text281.CanGrow = False
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.1978333!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.583333!
        Me.Text281.Width = 2.833333!
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1978333!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.791667!
        Me.Text282.Width = 2.833333!
        Me.Text283.CanGrow = False
        Me.Text283.DataField = "CityStateZip"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.1978333!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 3.0!
        Me.Text283.Width = 2.833333!
        Me.rtbNOAText.AutoReplaceFields = True
        Me.rtbNOAText.CanGrow = False
        Me.rtbNOAText.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbNOAText.Height = 1.522!
        Me.rtbNOAText.Left = 0.2501667!
        Me.rtbNOAText.Name = "rtbNOAText"
        Me.rtbNOAText.RTF = resources.GetString("rtbNOAText.RTF")
        Me.rtbNOAText.Top = 0.49!
        Me.rtbNOAText.Width = 3.573!
        'GroupCounterFooter
        Me.GroupCounterFooter.Height = 0!
        Me.GroupCounterFooter.Name = "GroupCounterFooter"
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST115
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST115]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.NOAHeader)
        Me.Sections.Add(Me.GroupCounterHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupCounterFooter)
        Me.Sections.Add(Me.NOAFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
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

    End Sub

End Class
