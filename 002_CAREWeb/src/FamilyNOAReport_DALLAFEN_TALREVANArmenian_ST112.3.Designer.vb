Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.txtChildName3.CanGrow = False
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildName3"
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildName3"
        Me.txtChildName3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildName3.Text = "ChildName3"
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.0!
        CType(Me.txtChildName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.415972!
        Me.txtProviderName3.CanGrow = False
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderName3"
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.635!
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderName3"
        Me.txtProviderName3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderName3.Text = "ProviderName3"
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.0!
        CType(Me.txtProviderName3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.415972!
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        Me.Label343.HyperLink = Nothing
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.114167!
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label343.Text = "Payment Limit:"
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.875!
        CType(Me.Label343, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6875!
        CType(Me.Label344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label344.HyperLink = Nothing
        CType(Me.Label344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.114167!
        CType(Me.Label344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        CType(Me.Label344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label344.Text = "$"
        CType(Me.Label344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.0!
        CType(Me.Label344, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1041667!
        Me.txtChildCareHours3.CanGrow = False
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildCareHours3"
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildCareHours3"
        Me.txtChildCareHours3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildCareHours3.Text = "ChildCareHours3"
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.25!
        CType(Me.txtChildCareHours3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.415972!
        Me.txtRate3.CanGrow = False
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Rate3"
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.635!
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRate3"
        Me.txtRate3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRate3.Text = "Rate3"
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.25!
        CType(Me.txtRate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.415972!
        CType(Me.Line347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.5!
        CType(Me.Line347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.614167!
        Me.Line347.LineWeight = 0.0!
        CType(Me.Line347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line347"
        CType(Me.Line347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.875!
        CType(Me.Line347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line347.X1 = 1.614167!
        Me.Line347.X2 = 1.614167!
        Me.Line347.Y1 = 4.875!
        Me.Line347.Y2 = 6.375!
        CType(Me.Line348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.5!
        CType(Me.Line348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line348.LineWeight = 0.0!
        CType(Me.Line348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line348"
        CType(Me.Line348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.885417!
        CType(Me.Line348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line348.X1 = 0.1766667!
        Me.Line348.X2 = 0.1766667!
        Me.Line348.Y1 = 4.885417!
        Me.Line348.Y2 = 6.385417!
        CType(Me.Line349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.510417!
        CType(Me.Line349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.093333!
        Me.Line349.LineWeight = 0.0!
        CType(Me.Line349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line349"
        CType(Me.Line349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.875!
        CType(Me.Line349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line349.X1 = 3.093333!
        Me.Line349.X2 = 3.093333!
        Me.Line349.Y1 = 4.875!
        Me.Line349.Y2 = 6.385417!
        CType(Me.Line350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line350.LineWeight = 0.0!
        CType(Me.Line350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line350"
        CType(Me.Line350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.375!
        CType(Me.Line350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.96875!
        Me.Line350.X1 = 0.1766667!
        Me.Line350.X2 = 3.145417!
        Me.Line350.Y1 = 5.375!
        Me.Line350.Y2 = 5.375!
        CType(Me.Line351, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line351, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line351.LineWeight = 0.0!
        CType(Me.Line351, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line351"
        CType(Me.Line351, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line351, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.875!
        CType(Me.Line351, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.96875!
        Me.Line351.X1 = 0.1766667!
        Me.Line351.X2 = 3.145417!
        Me.Line351.Y1 = 5.875!
        Me.Line351.Y2 = 5.875!
        CType(Me.Line352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line352.LineWeight = 0.0!
        CType(Me.Line352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line352"
        CType(Me.Line352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.375!
        CType(Me.Line352, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.927083!
        Me.Line352.X1 = 0.1766667!
        Me.Line352.X2 = 3.10375!
        Me.Line352.Y1 = 6.375!
        Me.Line352.Y2 = 6.375!
        CType(Me.Line353, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line353, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line353.LineWeight = 0.0!
        CType(Me.Line353, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line353"
        CType(Me.Line353, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line353, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.125!
        CType(Me.Line353, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.625!
        Me.Line353.X1 = 0.1766667!
        Me.Line353.X2 = 3.801667!
        Me.Line353.Y1 = 5.125!
        Me.Line353.Y2 = 5.125!
        CType(Me.Line354, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line354, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line354.LineWeight = 0.0!
        CType(Me.Line354, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line354"
        CType(Me.Line354, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line354, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.625!
        CType(Me.Line354, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.614583!
        Me.Line354.X1 = 0.1766667!
        Me.Line354.X2 = 3.79125!
        Me.Line354.Y1 = 5.625!
        Me.Line354.Y2 = 5.625!
        CType(Me.Line355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line355.LineWeight = 0.0!
        CType(Me.Line355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line355"
        CType(Me.Line355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.125!
        CType(Me.Line355, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.614583!
        Me.Line355.X1 = 0.1766667!
        Me.Line355.X2 = 3.79125!
        Me.Line355.Y1 = 6.125!
        Me.Line355.Y2 = 6.125!
        CType(Me.Line356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.260417!
        CType(Me.Line356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.79125!
        Me.Line356.LineWeight = 0.0!
        CType(Me.Line356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line356"
        CType(Me.Line356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.875!
        CType(Me.Line356, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line356.X1 = 3.79125!
        Me.Line356.X2 = 3.79125!
        Me.Line356.Y1 = 4.875!
        Me.Line356.Y2 = 5.135417!
        CType(Me.Line358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line358.LineWeight = 0.0!
        CType(Me.Line358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line358"
        CType(Me.Line358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.875!
        CType(Me.Line358, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.614583!
        Me.Line358.X1 = 0.1766667!
        Me.Line358.X2 = 3.79125!
        Me.Line358.Y1 = 4.875!
        Me.Line358.Y2 = 4.875!
        CType(Me.Line359, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.260417!
        CType(Me.Line359, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.79125!
        Me.Line359.LineWeight = 0.0!
        CType(Me.Line359, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line359"
        CType(Me.Line359, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line359, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.375!
        CType(Me.Line359, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line359.X1 = 3.79125!
        Me.Line359.X2 = 3.79125!
        Me.Line359.Y1 = 5.375!
        Me.Line359.Y2 = 5.635417!
        CType(Me.Line360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line360.LineWeight = 0.0!
        CType(Me.Line360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line360"
        CType(Me.Line360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.375!
        CType(Me.Line360, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.614583!
        Me.Line360.X1 = 0.1766667!
        Me.Line360.X2 = 3.79125!
        Me.Line360.Y1 = 5.375!
        Me.Line360.Y2 = 5.375!
        CType(Me.Line361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.260417!
        CType(Me.Line361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.79125!
        Me.Line361.LineWeight = 0.0!
        CType(Me.Line361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line361"
        CType(Me.Line361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.875!
        CType(Me.Line361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line361.X1 = 3.79125!
        Me.Line361.X2 = 3.79125!
        Me.Line361.Y1 = 5.875!
        Me.Line361.Y2 = 6.135417!
        CType(Me.Line362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1766667!
        Me.Line362.LineWeight = 0.0!
        CType(Me.Line362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line362"
        CType(Me.Line362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.875!
        CType(Me.Line362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.614583!
        Me.Line362.X1 = 0.1766667!
        Me.Line362.X2 = 3.79125!
        Me.Line362.Y1 = 5.875!
        Me.Line362.Y2 = 5.875!
        Me.txtOtherRateDescription1.CanShrink = True
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OtherRateDescription1"
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.01!
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtOtherRateDescription1"
        Me.txtOtherRateDescription1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtOtherRateDescription1.Text = "OtherRateDescription1"
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.0!
        CType(Me.txtOtherRateDescription1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.791667!
        Me.txtOtherRateDescription2.CanShrink = True
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OtherRateDescription2"
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.01!
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtOtherRateDescription2"
        Me.txtOtherRateDescription2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtOtherRateDescription2.Text = "OtherRateDescription2"
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.167!
        CType(Me.txtOtherRateDescription2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.792!
        Me.txtOtherRateDescription3.CanShrink = True
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OtherRateDescription3"
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.01!
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtOtherRateDescription3"
        Me.txtOtherRateDescription3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtOtherRateDescription3.Text = "OtherRateDescription3"
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.334!
        CType(Me.txtOtherRateDescription3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.791667!
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5833333!
        Me.Label34.HyperLink = Nothing
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1975!
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label34.Text = "Սկսած ___________մինչև____________, որովհետև Դուք ընտրել եք խնամակալ,  որը որ" &
    "ակավորված և լիցենզավորված խնամակալ է,  կամ լիցենզիայից ազատված խնամակալ,  որ" &
    "ը  Trusltine-գրանցված  խնամակալ է:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.75!
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5625!
        CType(Me.Label317, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        Me.Label317.HyperLink = Nothing
        CType(Me.Label317, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1975!
        CType(Me.Label317, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label317"
        Me.Label317.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        CType(Me.Label317, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label317.Text = "When your license-exempt provider ____________________ (name) becomes Trustline-r" &
    "egistered."
        CType(Me.Label317, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.791667!
        CType(Me.Label317, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.489583!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LessThan30Days"
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.01!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox11"
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.75!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TrustlineRegistered"
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04200001!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox11"
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.783!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ActiveChildren"
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04200007!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox11"
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.75!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOADate"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.084!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox1.Text = "NOADate"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.406!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.687166!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label4.Text = "Ծանուցման ամսաթիվ.   "
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.40625!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.2295!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0002500415!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.063!
        Me.Line1.LineWeight = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line1"
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.552!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.728833!
        Me.Line1.X1 = 5.063!
        Me.Line1.X2 = 7.791833!
        Me.Line1.Y1 = 0.552!
        Me.Line1.Y2 = 0.55225!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label5.Text = "Գործի անունը.  "
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6145835!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.729167!
        Me.Line2.LineWeight = 0.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line2"
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7395835!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line2.X1 = 4.729167!
        Me.Line2.X2 = 7.770833!
        Me.Line2.Y1 = 0.7395835!
        Me.Line2.Y2 = 0.7395835!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label6.Text = "Համար.      "
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8229165!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.729167!
        Me.Line3.LineWeight = 0.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line3"
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9479165!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line3.X1 = 4.729167!
        Me.Line3.X2 = 7.770833!
        Me.Line3.Y1 = 0.9479165!
        Me.Line3.Y2 = 0.9479165!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label8.Text = "Աշխատակազմի Անունը.  "
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.03125!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.3265!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0002499819!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.264!
        Me.Line4.LineWeight = 0.0!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line4"
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.187!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.506833!
        Me.Line4.X1 = 5.264!
        Me.Line4.X2 = 7.770833!
        Me.Line4.Y1 = 1.187!
        Me.Line4.Y2 = 1.18725!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label10.Text = "Աշխատակազմի Ստորագրություն.  "
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.239583!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.6285!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004169941!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.566!
        Me.Line5.LineWeight = 0.0!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line5"
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.364583!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.204833!
        Me.Line5.X1 = 5.566!
        Me.Line5.X2 = 7.770833!
        Me.Line5.Y1 = 1.365!
        Me.Line5.Y2 = 1.364583!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.937!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label11.Text = "Գործակալություն"
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.447917!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8340001!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.729167!
        Me.Line6.LineWeight = 0.0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line6"
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.572917!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line6.X1 = 4.729167!
        Me.Line6.X2 = 7.770833!
        Me.Line6.Y1 = 1.572917!
        Me.Line6.Y2 = 1.572917!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label12.Text = "Հեռախոս."
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.65625!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.729167!
        Me.Line7.LineWeight = 0.0!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line7"
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.78125!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line7.X1 = 4.729167!
        Me.Line7.X2 = 7.770833!
        Me.Line7.Y1 = 1.78125!
        Me.Line7.Y2 = 1.78125!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.9375!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label13.Text = "Հասցե.       "
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.864583!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.729167!
        Me.Line8.LineWeight = 0.0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line8"
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.020833!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line8.X1 = 4.729167!
        Me.Line8.X2 = 7.770833!
        Me.Line8.Y1 = 2.020833!
        Me.Line8.Y2 = 2.020833!
        Me.TextBox2.CanGrow = False
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyName"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.770833!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox2.Text = "FamilyName"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833335!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        Me.TextBox3.CanGrow = False
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CaseNumber"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.770833!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox3.Text = "CaseNumber"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7916665!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        Me.TextBox5.CanGrow = False
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyName"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.770833!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox5.Text = "AgencyName"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.416667!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        Me.TextBox6.CanGrow = False
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyPhone"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.770833!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox6.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.625!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        Me.TextBox7.CanGrow = False
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyStreetAddress"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.770833!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox7.Text = "AgencyStreetAddress"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.864583!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        Me.TextBox8.CanGrow = False
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyCityStateZip"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.770833!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox8.Text = "AgencyCityStateZip"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.072917!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        Me.Label14.HyperLink = Nothing
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label14.Text = "ԳՈՐԾՈՂՈՒԹՅԱՆ ԾԱՆՈՒՑՈՒՄ"
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.74!
        CType(Me.Label15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label15.HyperLink = Nothing
        CType(Me.Label15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.166667!
        CType(Me.Label15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label15"
        Me.Label15.Style = "color: Black; font-weight: bold; text-align: right"
        CType(Me.Label15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label15.Text = "CALWORKS ՓՈՒԼ 1 ԵՐԵԽԱՅԻ ԽՆԱՄՔ"
        CType(Me.Label15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333349!
        CType(Me.Label15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583333!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.729167!
        Me.Line9.LineWeight = 0.0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line9"
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.239583!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line9.X1 = 4.729167!
        Me.Line9.X2 = 7.770833!
        Me.Line9.Y1 = 2.239583!
        Me.Line9.Y2 = 2.239583!
        Me.TextBox9.CanGrow = False
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOAText"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.541667!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1666667!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox9.Text = "=UCase([NOAText])"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833335!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.572917!
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2916667!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label16.Text = "ԵՐԵԽԱՅԻ ԽՆԱՄՔԻ ՎԵՐԱԲԵՐՅԱԼ  "
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.75!
        Me.GroupCounterFooter.Height = 0.0!
        CType(Me.GroupCounterFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupCounterFooter"
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVANArmenian_ST112]"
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" &
            "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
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
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
