Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST111))
        Dim OleDBDataSource2 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        CType(Me.Line119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.875!, Single)
        CType(Me.Line119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.0!, Single)
        Me.Line119.X1 = 6.75!
        Me.Line119.X2 = 6.75!
        Me.Line119.Y1 = 7.875!
        Me.Line119.Y2 = 8.125!
        CType(Me.Label120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label120.HyperLink = Nothing
        CType(Me.Label120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.791667!, Single)
        CType(Me.Label120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label120.Text = "PHONE NUMBER"
        CType(Me.Label120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.125!, Single)
        CType(Me.Label120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label121, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label121.HyperLink = Nothing
        CType(Me.Label121, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label121, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label121, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label121.Text = "STREET ADDRESS"
        CType(Me.Label121, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.375!, Single)
        CType(Me.Label121, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label122.HyperLink = Nothing
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label122.Text = "CITY"
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.625!, Single)
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label123.HyperLink = Nothing
        CType(Me.Label123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.791667!, Single)
        CType(Me.Label123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label123.Text = "STATE"
        CType(Me.Label123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.625!, Single)
        CType(Me.Label123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.3333333!, Single)
        CType(Me.Label124, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label124.HyperLink = Nothing
        CType(Me.Label124, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.5!, Single)
        CType(Me.Label124, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label124, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label124.Text = "ZIP CODE"
        CType(Me.Label124, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.625!, Single)
        CType(Me.Label124, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.5000003!, Single)
        CType(Me.Label125, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label125.HyperLink = Nothing
        CType(Me.Label125, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label125, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label125, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label125.Text = "SIGNATURE"
        CType(Me.Label125, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.875!, Single)
        CType(Me.Label125, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label126, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label126.HyperLink = Nothing
        CType(Me.Label126, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label126, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label126, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label126.Text = "NAME OF PERSON COMPLETING THIS FORM"
        CType(Me.Label126, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(8.125!, Single)
        CType(Me.Label126, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(2.375!, Single)
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label127.HyperLink = Nothing
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.791667!, Single)
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label127.Text = "DATE"
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(7.875!, Single)
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label128, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label128.HyperLink = Nothing
        CType(Me.Label128, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.791667!, Single)
        CType(Me.Label128, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label128, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label128.Text = "PHONE NUMBER"
        CType(Me.Label128, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(8.125!, Single)
        CType(Me.Label128, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label131, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.625!, Single)
        Me.Label131.HyperLink = Nothing
        CType(Me.Label131, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.416667!, Single)
        CType(Me.Label131, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label131, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        CType(Me.Label131, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(8.416667!, Single)
        CType(Me.Label131, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.562334!, Single)
        CType(Me.Label132, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label132.HyperLink = Nothing
        CType(Me.Label132, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label132, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label132, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label132.Text = "NAME"
        CType(Me.Label132, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.083333!, Single)
        CType(Me.Label132, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Line133, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.0!, Single)
        CType(Me.Line133, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        Me.Line133.LineWeight = 0.0!
        CType(Me.Line133, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line133"
        CType(Me.Line133, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line133, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.083333!, Single)
        CType(Me.Line133, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.75!, Single)
        Me.Line133.X1 = 4.25!
        Me.Line133.X2 = 8.0!
        Me.Line133.Y1 = 9.083333!
        Me.Line133.Y2 = 9.083333!
        CType(Me.Line134, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.25!, Single)
        CType(Me.Line134, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.75!, Single)
        Me.Line134.LineWeight = 0.0!
        CType(Me.Line134, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line134"
        CType(Me.Line134, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line134, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.083333!, Single)
        CType(Me.Line134, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.0!, Single)
        Me.Line134.X1 = 6.75!
        Me.Line134.X2 = 6.75!
        Me.Line134.Y1 = 9.083333!
        Me.Line134.Y2 = 9.333333!
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.0!, Single)
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        Me.Line135.LineWeight = 0.0!
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line135"
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.333333!, Single)
        CType(Me.Line135, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.75!, Single)
        Me.Line135.X1 = 4.25!
        Me.Line135.X2 = 8.0!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333333!
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.0!, Single)
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        Me.Line136.LineWeight = 0.0!
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line136"
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.583333!, Single)
        CType(Me.Line136, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.75!, Single)
        Me.Line136.X1 = 4.25!
        Me.Line136.X2 = 8.0!
        Me.Line136.Y1 = 9.583333!
        Me.Line136.Y2 = 9.583333!
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label137.HyperLink = Nothing
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.791667!, Single)
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label137.Text = "PHONE NUMBER"
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.083333!, Single)
        CType(Me.Label137, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label138.HyperLink = Nothing
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label138.Text = "STREET ADDRESS"
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.333333!, Single)
        CType(Me.Label138, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label139.HyperLink = Nothing
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.291667!, Single)
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label139.Text = "CITY"
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.583333!, Single)
        CType(Me.Label139, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.0!, Single)
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label140.HyperLink = Nothing
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.791667!, Single)
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label140.Text = "STATE"
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.583333!, Single)
        CType(Me.Label140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.3333333!, Single)
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label141.HyperLink = Nothing
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.47!, Single)
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label141.Text = "ZIP CODE"
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.583!, Single)
        CType(Me.Label141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.53!, Single)
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.0!, Single)
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        Me.Line142.LineWeight = 0.0!
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line142"
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(9.833333!, Single)
        CType(Me.Line142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.75!, Single)
        Me.Line142.X1 = 4.25!
        Me.Line142.X2 = 8.0!
        Me.Line142.Y1 = 9.833333!
        Me.Line142.Y2 = 9.833333!
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingAddress1"
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.5!, Single)
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(1.041667!, Single)
        CType(Me.txtHearingAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.479001!, Single)
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingAddress2"
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.5!, Single)
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(1.208333!, Single)
        CType(Me.txtHearingAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.479001!, Single)
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HearingCityStateZipCode"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.5!, Single)
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(1.375!, Single)
        CType(Me.txtHearingCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.479001!, Single)
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LocalLegalAidAddress1"
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.5!, Single)
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(2.792!, Single)
        CType(Me.txtLocalLegalAidAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.479001!, Single)
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LocalLegalAidAddress2"
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.5!, Single)
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(2.958333!, Single)
        CType(Me.txtLocalLegalAidAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.479001!, Single)
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LocalLegalAidCityStateZipCode"
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.5!, Single)
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])"
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(3.125!, Single)
        CType(Me.txtLocalLegalAidCityStateZipCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(3.479001!, Single)
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label314.HyperLink = Nothing
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(0.0!, Single)
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label314.Text = "NA BACK 9"
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(10.04167!, Single)
        CType(Me.Label314, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.5!, Single)
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.125!, Single)
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(0.5!, Single)
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label40.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(10.04167!, Single)
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(4.25!, Single)
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(1.1667!, Single)
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(3.05!, Single)
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.0!, Single)
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(3.05!, Single)
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.0833!, Single)
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(3.05!, Single)
        CType(Me.CheckBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(4.3125!, Single)
        CType(Me.CheckBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.0833!, Single)
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(4.3125!, Single)
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.1667!, Single)
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(4.3125!, Single)
        CType(Me.CheckBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(6.0625!, Single)
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(6.3125!, Single)
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1667!, Single)
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.25!, Single)
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(8.4375!, Single)
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.1806!, Single)
        Me.MasterReport = False
        OleDBDataSource2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource2.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST111]"
        Me.DataSource = OleDBDataSource2
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.178!
        Me.PageSettings.Margins.Right = 0.179!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverAgeLimitChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverAgeLimitChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoSpecialNeedsChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrustlineDeniedProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnableToLocateChildCareChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
