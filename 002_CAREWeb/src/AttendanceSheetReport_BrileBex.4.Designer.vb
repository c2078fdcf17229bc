Partial Public Class AttendanceSheetReport_BrileBex
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvRateRegPT, Me.txtProvRateVacPT, Me.txtProvRateRegFT, Me.txtProvRateVacFT, Me.txtProvider, Me.txtRegRateType, Me.txtVacRateType, Me.Label118, Me.Label117, Me.txtProvID, Me.Label115, Me.Label127, Me.Label132, Me.Box374, Me.txtSubHoursReg, Me.txtSubHoursVac, Me.txtActualHoursReg, Me.txtActualHoursVac, Me.txtProjHoursReg, Me.txtProjHoursVac, Me.Label164, Me.Label165, Me.txtRangeA1, Me.txtRangeA2, Me.txtRangeA3, Me.txtRangeA4, Me.txtRangeA5, Me.txtRangeA6, Me.txtRangeA7, Me.txtRangeB1, Me.txtRangeB2, Me.txtRangeB3, Me.txtRangeB4, Me.txtRangeB5, Me.txtRangeB6, Me.txtRangeB7, Me.txtParent, Me.txtChild, Me.txtProgram, Me.txtProgID, Me.Label123, Me.Label124, Me.Box125, Me.Label8, Me.txtHoursA1, Me.txtHoursA2, Me.txtHoursA3, Me.txtHoursA4, Me.txtHoursA5, Me.txtHoursA6, Me.txtHoursA7, Me.Label16, Me.Label24, Me.txtHoursB1, Me.txtHoursB2, Me.txtHoursB3, Me.txtHoursB4, Me.txtHoursB5, Me.txtHoursB6, Me.txtHoursB7, Me.txtRangeC1, Me.txtRangeC2, Me.txtRangeC3, Me.txtRangeC4, Me.txtRangeC5, Me.txtRangeC6, Me.txtRangeC7, Me.Label40, Me.txtHoursC1, Me.txtHoursC2, Me.txtHoursC3, Me.txtHoursC4, Me.txtHoursC5, Me.txtHoursC6, Me.txtHoursC7, Me.txtRangeD1, Me.txtRangeD2, Me.txtRangeD3, Me.txtRangeD4, Me.txtRangeD5, Me.txtRangeD6, Me.txtRangeD7, Me.Label56, Me.txtHoursD1, Me.txtHoursD2, Me.txtHoursD3, Me.txtHoursD4, Me.txtHoursD5, Me.txtHoursD6, Me.txtHoursD7, Me.txtRangeE1, Me.txtRangeE2, Me.txtRangeE3, Me.txtRangeE4, Me.txtRangeE5, Me.txtRangeE6, Me.txtRangeE7, Me.Label72, Me.txtHoursE1, Me.txtHoursE2, Me.txtHoursE3, Me.txtHoursE4, Me.txtHoursE5, Me.txtHoursE6, Me.txtHoursE7, Me.txtRangeF1, Me.txtRangeF2, Me.txtRangeF3, Me.txtRangeF4, Me.txtRangeF5, Me.txtRangeF6, Me.txtRangeF7, Me.Label88, Me.txtHoursF1, Me.txtHoursF2, Me.txtHoursF3, Me.txtHoursF4, Me.txtHoursF5, Me.txtHoursF6, Me.txtHoursF7, Me.Label113, Me.Label105, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label131, Me.Label133, Me.Label134, Me.txtDayA1, Me.txtDayA2, Me.txtDayA3, Me.txtDayA4, Me.txtDayA5, Me.txtDayA6, Me.txtDayA7, Me.txtDayB1, Me.txtDayC1, Me.txtDayD1, Me.txtDayE1, Me.txtDayF1, Me.txtDayF2, Me.txtDayF3, Me.txtDayF4, Me.txtDayF5, Me.txtDayF6, Me.txtDayF7, Me.txtDayE2, Me.txtDayE3, Me.txtDayE4, Me.txtDayE5, Me.txtDayE6, Me.txtDayE7, Me.txtDayD2, Me.txtDayD3, Me.txtDayD4, Me.txtDayD5, Me.txtDayD6, Me.txtDayD7, Me.txtDayC2, Me.txtDayC3, Me.txtDayC4, Me.txtDayC5, Me.txtDayC6, Me.txtDayC7, Me.txtDayB2, Me.txtDayB3, Me.txtDayB4, Me.txtDayB5, Me.txtDayB6, Me.txtDayB7, Me.txtTypeA1, Me.txtTypeA2, Me.txtTypeA3, Me.txtTypeA4, Me.txtTypeA5, Me.txtTypeA6, Me.txtTypeA7, Me.txtTypeB1, Me.txtTypeC1, Me.txtTypeD1, Me.txtTypeE1, Me.txtTypeF1, Me.txtTypeB2, Me.txtTypeB3, Me.txtTypeB4, Me.txtTypeB5, Me.txtTypeB6, Me.txtTypeB7, Me.txtTypeC2, Me.txtTypeC3, Me.txtTypeC4, Me.txtTypeC5, Me.txtTypeC6, Me.txtTypeC7, Me.txtTypeD2, Me.txtTypeD3, Me.txtTypeD4, Me.txtTypeD5, Me.txtTypeD6, Me.txtTypeD7, Me.txtTypeE2, Me.txtTypeE3, Me.txtTypeE4, Me.txtTypeE5, Me.txtTypeE6, Me.txtTypeE7, Me.txtTypeF2, Me.txtTypeF3, Me.txtTypeF4, Me.txtTypeF5, Me.txtTypeF6, Me.txtTypeF7, Me.Box268, Me.Box269, Me.Box270, Me.Box271, Me.Box272, Me.Box273, Me.Box274, Me.Box275, Me.Box276, Me.Box277, Me.Box278, Me.Box279, Me.Box280, Me.Box281, Me.Box282, Me.Box283, Me.Box284, Me.Box285, Me.Box286, Me.Box287, Me.Box288, Me.Box289, Me.Box290, Me.Box291, Me.Box292, Me.Box293, Me.Box294, Me.Box295, Me.Box296, Me.Box297, Me.Box298, Me.Box299, Me.Box300, Me.Box301, Me.Box302, Me.Box303, Me.Box304, Me.Box305, Me.Box306, Me.Box307, Me.Box308, Me.Box309, Me.Box310, Me.Box311, Me.Box312, Me.Box313, Me.Box314, Me.Box315, Me.Box316, Me.Box317, Me.Box318, Me.Box319, Me.Box320, Me.Box321, Me.Box322, Me.Box323, Me.Box324, Me.Box325, Me.Box326, Me.Box327, Me.Box328, Me.Box329, Me.Box330, Me.Box331, Me.Box332, Me.Box333, Me.Box334, Me.Box335, Me.Box336, Me.Box337, Me.Box338, Me.Box339, Me.Box340, Me.Box341, Me.Box342, Me.Box343, Me.Box344, Me.Box345, Me.Box346, Me.Box347, Me.Box348, Me.Box349, Me.Box350, Me.Box351, Me.txtChildID, Me.Label359, Me.txtSpecialist, Me.Label361, Me.Label363, Me.Label364, Me.Label365, Me.Label366, Me.Label373, Me.Label371, Me.txtNotes, Me.Label126, Me.Box378, Me.Box379, Me.Label380, Me.Label381, Me.Label382, Me.txtAcceptanceDate, Me.Text385, Me.Line386, Me.Label387, Me.Label390, Me.Line391, Me.Line392, Me.Line393, Me.Line394, Me.Line395, Me.Line396, Me.Label397, Me.Label398, Me.Label399, Me.Label400, Me.Line401, Me.Line402, Me.Line403, Me.Line404, Me.Line405, Me.Label406, Me.Line407, Me.Label408, Me.Label409, Me.Label410, Me.Label411, Me.Label412, Me.Label413, Me.Label414, Me.Label415, Me.Label416, Me.Label417, Me.Label418, Me.Line420, Me.Line421, Me.Line422, Me.Line423, Me.Line424, Me.Line425, Me.Line426, Me.Line427, Me.Line428, Me.Line429, Me.Line430, Me.Line431, Me.Line432, Me.Line433, Me.Line434, Me.Line435, Me.Line436, Me.Line437, Me.Line438, Me.Line439, Me.Line440, Me.Line441, Me.Line442, Me.Line443, Me.Line444, Me.Line445, Me.Line446, Me.Line447, Me.Line448, Me.Line449, Me.Line450, Me.Line451, Me.Line452, Me.Line453, Me.Line454, Me.Line455, Me.Line456, Me.Line457, Me.Line458, Me.Line459, Me.Line460, Me.Line461, Me.Label462, Me.Label465, Me.Label466, Me.Box130, Me.Label114, Me.Label116, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.txtFamilyPhone, Me.txtFacilityName, Me.txtProviderAddress, Me.txtProviderCityStateZip, Me.txtProviderPhone, Me.Label141, Me.Label142, Me.txtPeriodStart, Me.txtPeriodStop, Me.Label354, Me.Label356, Me.Label357, Me.txtAgency, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone})
        Me.Detail1.Height = 7.916667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProvRateRegPT
        '
        Me.txtProvRateRegPT.Height = 0.15625!
        Me.txtProvRateRegPT.Left = 9.25!
        Me.txtProvRateRegPT.Name = "txtProvRateRegPT"
        Me.txtProvRateRegPT.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProvRateRegPT.Tag = ""
        Me.txtProvRateRegPT.Text = Nothing
        Me.txtProvRateRegPT.Top = 3.8125!
        Me.txtProvRateRegPT.Width = 0.5208333!
        '
        'txtProvRateVacPT
        '
        Me.txtProvRateVacPT.Height = 0.15625!
        Me.txtProvRateVacPT.Left = 9.25!
        Me.txtProvRateVacPT.Name = "txtProvRateVacPT"
        Me.txtProvRateVacPT.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProvRateVacPT.Tag = ""
        Me.txtProvRateVacPT.Text = Nothing
        Me.txtProvRateVacPT.Top = 4.0625!
        Me.txtProvRateVacPT.Width = 0.5208333!
        '
        'txtProvRateRegFT
        '
        Me.txtProvRateRegFT.Height = 0.15625!
        Me.txtProvRateRegFT.Left = 8.416667!
        Me.txtProvRateRegFT.Name = "txtProvRateRegFT"
        Me.txtProvRateRegFT.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProvRateRegFT.Tag = ""
        Me.txtProvRateRegFT.Text = Nothing
        Me.txtProvRateRegFT.Top = 3.8125!
        Me.txtProvRateRegFT.Width = 0.5!
        '
        'txtProvRateVacFT
        '
        Me.txtProvRateVacFT.Height = 0.15625!
        Me.txtProvRateVacFT.Left = 8.416667!
        Me.txtProvRateVacFT.Name = "txtProvRateVacFT"
        Me.txtProvRateVacFT.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProvRateVacFT.Tag = ""
        Me.txtProvRateVacFT.Text = Nothing
        Me.txtProvRateVacFT.Top = 4.0625!
        Me.txtProvRateVacFT.Width = 0.5!
        '
        'txtProvider
        '
        Me.txtProvider.Height = 0.1666667!
        Me.txtProvider.Left = 8.34375!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = Nothing
        Me.txtProvider.Top = 3.083333!
        Me.txtProvider.Width = 2.03125!
        '
        'txtRegRateType
        '
        Me.txtRegRateType.Height = 0.15625!
        Me.txtRegRateType.Left = 9.791667!
        Me.txtRegRateType.Name = "txtRegRateType"
        Me.txtRegRateType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: bold; text-align: left"
        Me.txtRegRateType.Tag = ""
        Me.txtRegRateType.Text = Nothing
        Me.txtRegRateType.Top = 3.8125!
        Me.txtRegRateType.Width = 0.5833333!
        '
        'txtVacRateType
        '
        Me.txtVacRateType.Height = 0.15625!
        Me.txtVacRateType.Left = 9.791667!
        Me.txtVacRateType.Name = "txtVacRateType"
        Me.txtVacRateType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: bold; text-align: left"
        Me.txtVacRateType.Tag = ""
        Me.txtVacRateType.Text = Nothing
        Me.txtVacRateType.Top = 4.0625!
        Me.txtVacRateType.Width = 0.5833333!
        '
        'Label118
        '
        Me.Label118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Height = 0.25!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 7.791667!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = " "
        Me.Label118.Top = 3.96875!
        Me.Label118.Width = 2.583333!
        '
        'Label117
        '
        Me.Label117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Height = 0.25!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 7.791667!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label117.Tag = ""
        Me.Label117.Text = " "
        Me.Label117.Top = 3.71875!
        Me.Label117.Width = 2.583333!
        '
        'txtProvID
        '
        Me.txtProvID.Height = 0.1666667!
        Me.txtProvID.Left = 8.541667!
        Me.txtProvID.Name = "txtProvID"
        Me.txtProvID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtProvID.Tag = ""
        Me.txtProvID.Text = Nothing
        Me.txtProvID.Top = 3.302083!
        Me.txtProvID.Width = 0.96875!
        '
        'Label115
        '
        Me.Label115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Height = 0.4166667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.791667!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Provider:"
        Me.Label115.Top = 3.052083!
        Me.Label115.Width = 2.583333!
        '
        'Label127
        '
        Me.Label127.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.7395833!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 7.791667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Total Payment Requested:"
        Me.Label127.Top = 5.239583!
        Me.Label127.Width = 2.583333!
        '
        'Label132
        '
        Me.Label132.Height = 0.3333333!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.03125!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "I certify under penalty of perjury that the above information is true and accurate" &
    " and that I am not receiving subsidy for these child care services from any othe" &
    "r source."
        Me.Label132.Top = 6.604167!
        Me.Label132.Width = 7.645833!
        '
        'Box374
        '
        Me.Box374.BackColor = System.Drawing.Color.White
        Me.Box374.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box374.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box374.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box374.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box374.Height = 0.1666667!
        Me.Box374.Left = 7.791667!
        Me.Box374.Name = "Box374"
        Me.Box374.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box374.Tag = ""
        Me.Box374.Top = 5.979167!
        Me.Box374.Width = 2.583333!
        '
        'txtSubHoursReg
        '
        Me.txtSubHoursReg.Height = 0.1875!
        Me.txtSubHoursReg.Left = 9.552083!
        Me.txtSubHoursReg.Name = "txtSubHoursReg"
        Me.txtSubHoursReg.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtSubHoursReg.Tag = ""
        Me.txtSubHoursReg.Text = Nothing
        Me.txtSubHoursReg.Top = 2.677083!
        Me.txtSubHoursReg.Width = 0.8229167!
        '
        'txtSubHoursVac
        '
        Me.txtSubHoursVac.Height = 0.1875!
        Me.txtSubHoursVac.Left = 9.552083!
        Me.txtSubHoursVac.Name = "txtSubHoursVac"
        Me.txtSubHoursVac.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtSubHoursVac.Tag = ""
        Me.txtSubHoursVac.Text = Nothing
        Me.txtSubHoursVac.Top = 2.864583!
        Me.txtSubHoursVac.Width = 0.8229167!
        '
        'txtActualHoursReg
        '
        Me.txtActualHoursReg.Height = 0.1666667!
        Me.txtActualHoursReg.Left = 7.833333!
        Me.txtActualHoursReg.Name = "txtActualHoursReg"
        Me.txtActualHoursReg.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtActualHoursReg.Tag = ""
        Me.txtActualHoursReg.Text = Nothing
        Me.txtActualHoursReg.Top = 4.90625!
        Me.txtActualHoursReg.Width = 2.541667!
        '
        'txtActualHoursVac
        '
        Me.txtActualHoursVac.Height = 0.1666667!
        Me.txtActualHoursVac.Left = 7.833333!
        Me.txtActualHoursVac.Name = "txtActualHoursVac"
        Me.txtActualHoursVac.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtActualHoursVac.Tag = ""
        Me.txtActualHoursVac.Text = Nothing
        Me.txtActualHoursVac.Top = 5.072917!
        Me.txtActualHoursVac.Width = 2.541667!
        '
        'txtProjHoursReg
        '
        Me.txtProjHoursReg.Height = 0.1770833!
        Me.txtProjHoursReg.Left = 8.041667!
        Me.txtProjHoursReg.Name = "txtProjHoursReg"
        Me.txtProjHoursReg.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProjHoursReg.Tag = ""
        Me.txtProjHoursReg.Text = Nothing
        Me.txtProjHoursReg.Top = 5.447917!
        Me.txtProjHoursReg.Width = 1.333333!
        '
        'txtProjHoursVac
        '
        Me.txtProjHoursVac.Height = 0.1770833!
        Me.txtProjHoursVac.Left = 8.041667!
        Me.txtProjHoursVac.Name = "txtProjHoursVac"
        Me.txtProjHoursVac.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProjHoursVac.Tag = ""
        Me.txtProjHoursVac.Text = Nothing
        Me.txtProjHoursVac.Top = 5.625!
        Me.txtProjHoursVac.Width = 1.333333!
        '
        'Label164
        '
        Me.Label164.Height = 0.1770833!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 7.791667!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label164.Tag = ""
        Me.Label164.Text = "$"
        Me.Label164.Top = 5.447917!
        Me.Label164.Width = 0.2083333!
        '
        'Label165
        '
        Me.Label165.Height = 0.1770833!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 7.791667!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label165.Tag = ""
        Me.Label165.Text = "$"
        Me.Label165.Top = 5.625!
        Me.Label165.Width = 0.2083333!
        '
        'txtRangeA1
        '
        Me.txtRangeA1.Height = 0.4583333!
        Me.txtRangeA1.Left = 1.0!
        Me.txtRangeA1.Name = "txtRangeA1"
        Me.txtRangeA1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA1.Tag = ""
        Me.txtRangeA1.Text = Nothing
        Me.txtRangeA1.Top = 1.625!
        Me.txtRangeA1.Width = 0.9583333!
        '
        'txtRangeA2
        '
        Me.txtRangeA2.Height = 0.4583333!
        Me.txtRangeA2.Left = 1.958333!
        Me.txtRangeA2.Name = "txtRangeA2"
        Me.txtRangeA2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA2.Tag = ""
        Me.txtRangeA2.Text = Nothing
        Me.txtRangeA2.Top = 1.625!
        Me.txtRangeA2.Width = 0.9583333!
        '
        'txtRangeA3
        '
        Me.txtRangeA3.Height = 0.4583333!
        Me.txtRangeA3.Left = 2.916667!
        Me.txtRangeA3.Name = "txtRangeA3"
        Me.txtRangeA3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA3.Tag = ""
        Me.txtRangeA3.Text = Nothing
        Me.txtRangeA3.Top = 1.625!
        Me.txtRangeA3.Width = 0.9583333!
        '
        'txtRangeA4
        '
        Me.txtRangeA4.Height = 0.4583333!
        Me.txtRangeA4.Left = 3.875!
        Me.txtRangeA4.Name = "txtRangeA4"
        Me.txtRangeA4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA4.Tag = ""
        Me.txtRangeA4.Text = Nothing
        Me.txtRangeA4.Top = 1.625!
        Me.txtRangeA4.Width = 0.9583333!
        '
        'txtRangeA5
        '
        Me.txtRangeA5.Height = 0.4583333!
        Me.txtRangeA5.Left = 4.833333!
        Me.txtRangeA5.Name = "txtRangeA5"
        Me.txtRangeA5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA5.Tag = ""
        Me.txtRangeA5.Text = Nothing
        Me.txtRangeA5.Top = 1.625!
        Me.txtRangeA5.Width = 0.9583333!
        '
        'txtRangeA6
        '
        Me.txtRangeA6.Height = 0.4583333!
        Me.txtRangeA6.Left = 5.791667!
        Me.txtRangeA6.Name = "txtRangeA6"
        Me.txtRangeA6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA6.Tag = ""
        Me.txtRangeA6.Text = Nothing
        Me.txtRangeA6.Top = 1.625!
        Me.txtRangeA6.Width = 0.9583333!
        '
        'txtRangeA7
        '
        Me.txtRangeA7.Height = 0.4583333!
        Me.txtRangeA7.Left = 6.75!
        Me.txtRangeA7.Name = "txtRangeA7"
        Me.txtRangeA7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeA7.Tag = ""
        Me.txtRangeA7.Text = Nothing
        Me.txtRangeA7.Top = 1.625!
        Me.txtRangeA7.Width = 0.9583333!
        '
        'txtRangeB1
        '
        Me.txtRangeB1.Height = 0.4583333!
        Me.txtRangeB1.Left = 1.0!
        Me.txtRangeB1.Name = "txtRangeB1"
        Me.txtRangeB1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB1.Tag = ""
        Me.txtRangeB1.Text = Nothing
        Me.txtRangeB1.Top = 2.458333!
        Me.txtRangeB1.Width = 0.9583333!
        '
        'txtRangeB2
        '
        Me.txtRangeB2.Height = 0.4583333!
        Me.txtRangeB2.Left = 1.958333!
        Me.txtRangeB2.Name = "txtRangeB2"
        Me.txtRangeB2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB2.Tag = ""
        Me.txtRangeB2.Text = Nothing
        Me.txtRangeB2.Top = 2.458333!
        Me.txtRangeB2.Width = 0.9583333!
        '
        'txtRangeB3
        '
        Me.txtRangeB3.Height = 0.4583333!
        Me.txtRangeB3.Left = 2.916667!
        Me.txtRangeB3.Name = "txtRangeB3"
        Me.txtRangeB3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB3.Tag = ""
        Me.txtRangeB3.Text = Nothing
        Me.txtRangeB3.Top = 2.458333!
        Me.txtRangeB3.Width = 0.9583333!
        '
        'txtRangeB4
        '
        Me.txtRangeB4.Height = 0.4583333!
        Me.txtRangeB4.Left = 3.875!
        Me.txtRangeB4.Name = "txtRangeB4"
        Me.txtRangeB4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB4.Tag = ""
        Me.txtRangeB4.Text = Nothing
        Me.txtRangeB4.Top = 2.458333!
        Me.txtRangeB4.Width = 0.9583333!
        '
        'txtRangeB5
        '
        Me.txtRangeB5.Height = 0.4583333!
        Me.txtRangeB5.Left = 4.833333!
        Me.txtRangeB5.Name = "txtRangeB5"
        Me.txtRangeB5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB5.Tag = ""
        Me.txtRangeB5.Text = Nothing
        Me.txtRangeB5.Top = 2.458333!
        Me.txtRangeB5.Width = 0.9583333!
        '
        'txtRangeB6
        '
        Me.txtRangeB6.Height = 0.4583333!
        Me.txtRangeB6.Left = 5.791667!
        Me.txtRangeB6.Name = "txtRangeB6"
        Me.txtRangeB6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB6.Tag = ""
        Me.txtRangeB6.Text = Nothing
        Me.txtRangeB6.Top = 2.458333!
        Me.txtRangeB6.Width = 0.9583333!
        '
        'txtRangeB7
        '
        Me.txtRangeB7.Height = 0.4583333!
        Me.txtRangeB7.Left = 6.75!
        Me.txtRangeB7.Name = "txtRangeB7"
        Me.txtRangeB7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeB7.Tag = ""
        Me.txtRangeB7.Text = Nothing
        Me.txtRangeB7.Top = 2.458333!
        Me.txtRangeB7.Width = 0.9583333!
        '
        'txtParent
        '
        Me.txtParent.Height = 0.2083333!
        Me.txtParent.Left = 9.041667!
        Me.txtParent.Name = "txtParent"
        Me.txtParent.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtParent.Tag = ""
        Me.txtParent.Text = Nothing
        Me.txtParent.Top = 1.083333!
        Me.txtParent.Width = 1.416667!
        '
        'txtChild
        '
        Me.txtChild.Height = 0.2083333!
        Me.txtChild.Left = 9.041667!
        Me.txtChild.Name = "txtChild"
        Me.txtChild.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChild.Tag = ""
        Me.txtChild.Text = Nothing
        Me.txtChild.Top = 1.291667!
        Me.txtChild.Width = 1.416667!
        '
        'txtProgram
        '
        Me.txtProgram.Height = 0.2083333!
        Me.txtProgram.Left = 9.041667!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = Nothing
        Me.txtProgram.Top = 1.708333!
        Me.txtProgram.Width = 1.416667!
        '
        'txtProgID
        '
        Me.txtProgID.Height = 0.2083333!
        Me.txtProgID.Left = 9.041667!
        Me.txtProgID.Name = "txtProgID"
        Me.txtProgID.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProgID.Tag = ""
        Me.txtProgID.Text = Nothing
        Me.txtProgID.Top = 1.916667!
        Me.txtProgID.Width = 1.416667!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Height = 0.1666667!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 7.791667!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label123.Tag = ""
        Me.Label123.Text = "CLAIM FOR ENROLLMENT"
        Me.Label123.Top = 4.364583!
        Me.Label123.Width = 2.583333!
        '
        'Label124
        '
        Me.Label124.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label124.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label124.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label124.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label124.Height = 0.1875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 7.791667!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label124.Tag = ""
        Me.Label124.Text = "(PROVIDER USE ONLY)"
        Me.Label124.Top = 4.53125!
        Me.Label124.Width = 2.583333!
        '
        'Box125
        '
        Me.Box125.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Height = 0.3541667!
        Me.Box125.Left = 7.791667!
        Me.Box125.Name = "Box125"
        Me.Box125.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box125.Tag = ""
        Me.Box125.Top = 4.364583!
        Me.Box125.Width = 2.583333!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.4166667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Contract" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label8.Top = 1.458333!
        Me.Label8.Width = 1.0!
        '
        'txtHoursA1
        '
        Me.txtHoursA1.Height = 0.1666667!
        Me.txtHoursA1.Left = 1.25!
        Me.txtHoursA1.Name = "txtHoursA1"
        Me.txtHoursA1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA1.Tag = ""
        Me.txtHoursA1.Text = Nothing
        Me.txtHoursA1.Top = 1.458333!
        Me.txtHoursA1.Width = 0.4583333!
        '
        'txtHoursA2
        '
        Me.txtHoursA2.Height = 0.1666667!
        Me.txtHoursA2.Left = 2.208333!
        Me.txtHoursA2.Name = "txtHoursA2"
        Me.txtHoursA2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA2.Tag = ""
        Me.txtHoursA2.Text = Nothing
        Me.txtHoursA2.Top = 1.458333!
        Me.txtHoursA2.Width = 0.4583333!
        '
        'txtHoursA3
        '
        Me.txtHoursA3.Height = 0.1666667!
        Me.txtHoursA3.Left = 3.166667!
        Me.txtHoursA3.Name = "txtHoursA3"
        Me.txtHoursA3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA3.Tag = ""
        Me.txtHoursA3.Text = Nothing
        Me.txtHoursA3.Top = 1.458333!
        Me.txtHoursA3.Width = 0.4583333!
        '
        'txtHoursA4
        '
        Me.txtHoursA4.Height = 0.1666667!
        Me.txtHoursA4.Left = 4.125!
        Me.txtHoursA4.Name = "txtHoursA4"
        Me.txtHoursA4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA4.Tag = ""
        Me.txtHoursA4.Text = Nothing
        Me.txtHoursA4.Top = 1.458333!
        Me.txtHoursA4.Width = 0.4583333!
        '
        'txtHoursA5
        '
        Me.txtHoursA5.Height = 0.1666667!
        Me.txtHoursA5.Left = 5.083333!
        Me.txtHoursA5.Name = "txtHoursA5"
        Me.txtHoursA5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA5.Tag = ""
        Me.txtHoursA5.Text = Nothing
        Me.txtHoursA5.Top = 1.458333!
        Me.txtHoursA5.Width = 0.4583333!
        '
        'txtHoursA6
        '
        Me.txtHoursA6.Height = 0.1666667!
        Me.txtHoursA6.Left = 6.041667!
        Me.txtHoursA6.Name = "txtHoursA6"
        Me.txtHoursA6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA6.Tag = ""
        Me.txtHoursA6.Text = Nothing
        Me.txtHoursA6.Top = 1.458333!
        Me.txtHoursA6.Width = 0.4583333!
        '
        'txtHoursA7
        '
        Me.txtHoursA7.Height = 0.1666667!
        Me.txtHoursA7.Left = 7.0!
        Me.txtHoursA7.Name = "txtHoursA7"
        Me.txtHoursA7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursA7.Tag = ""
        Me.txtHoursA7.Text = Nothing
        Me.txtHoursA7.Top = 1.458333!
        Me.txtHoursA7.Width = 0.4583333!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.2083333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: r" &
    "ight"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Actual Hours Used"
        Me.Label16.Top = 1.875!
        Me.Label16.Width = 1.0!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.4166667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Contract" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label24.Top = 2.291667!
        Me.Label24.Width = 1.0!
        '
        'txtHoursB1
        '
        Me.txtHoursB1.Height = 0.1666667!
        Me.txtHoursB1.Left = 1.25!
        Me.txtHoursB1.Name = "txtHoursB1"
        Me.txtHoursB1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB1.Tag = ""
        Me.txtHoursB1.Text = Nothing
        Me.txtHoursB1.Top = 2.291667!
        Me.txtHoursB1.Width = 0.4583333!
        '
        'txtHoursB2
        '
        Me.txtHoursB2.Height = 0.1666667!
        Me.txtHoursB2.Left = 2.208333!
        Me.txtHoursB2.Name = "txtHoursB2"
        Me.txtHoursB2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB2.Tag = ""
        Me.txtHoursB2.Text = Nothing
        Me.txtHoursB2.Top = 2.291667!
        Me.txtHoursB2.Width = 0.4583333!
        '
        'txtHoursB3
        '
        Me.txtHoursB3.Height = 0.1666667!
        Me.txtHoursB3.Left = 3.166667!
        Me.txtHoursB3.Name = "txtHoursB3"
        Me.txtHoursB3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB3.Tag = ""
        Me.txtHoursB3.Text = Nothing
        Me.txtHoursB3.Top = 2.291667!
        Me.txtHoursB3.Width = 0.4583333!
        '
        'txtHoursB4
        '
        Me.txtHoursB4.Height = 0.1666667!
        Me.txtHoursB4.Left = 4.125!
        Me.txtHoursB4.Name = "txtHoursB4"
        Me.txtHoursB4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB4.Tag = ""
        Me.txtHoursB4.Text = Nothing
        Me.txtHoursB4.Top = 2.291667!
        Me.txtHoursB4.Width = 0.4583333!
        '
        'txtHoursB5
        '
        Me.txtHoursB5.Height = 0.1666667!
        Me.txtHoursB5.Left = 5.083333!
        Me.txtHoursB5.Name = "txtHoursB5"
        Me.txtHoursB5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB5.Tag = ""
        Me.txtHoursB5.Text = Nothing
        Me.txtHoursB5.Top = 2.291667!
        Me.txtHoursB5.Width = 0.4583333!
        '
        'txtHoursB6
        '
        Me.txtHoursB6.Height = 0.1666667!
        Me.txtHoursB6.Left = 6.041667!
        Me.txtHoursB6.Name = "txtHoursB6"
        Me.txtHoursB6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB6.Tag = ""
        Me.txtHoursB6.Text = Nothing
        Me.txtHoursB6.Top = 2.291667!
        Me.txtHoursB6.Width = 0.4583333!
        '
        'txtHoursB7
        '
        Me.txtHoursB7.Height = 0.1666667!
        Me.txtHoursB7.Left = 7.0!
        Me.txtHoursB7.Name = "txtHoursB7"
        Me.txtHoursB7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtHoursB7.Tag = ""
        Me.txtHoursB7.Text = Nothing
        Me.txtHoursB7.Top = 2.291667!
        Me.txtHoursB7.Width = 0.4583333!
        '
        'txtRangeC1
        '
        Me.txtRangeC1.Height = 0.4583333!
        Me.txtRangeC1.Left = 1.0!
        Me.txtRangeC1.Name = "txtRangeC1"
        Me.txtRangeC1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeC1.Tag = ""
        Me.txtRangeC1.Text = Nothing
        Me.txtRangeC1.Top = 3.291667!
        Me.txtRangeC1.Width = 0.9583333!
        '
        'txtRangeC2
        '
        Me.txtRangeC2.Height = 0.4583333!
        Me.txtRangeC2.Left = 1.958333!
        Me.txtRangeC2.Name = "txtRangeC2"
        Me.txtRangeC2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt;" &
    " font-weight: bold; text-align: center"
        Me.txtRangeC2.Tag = ""
        Me.txtRangeC2.Text = Nothing
        Me.txtRangeC2.Top = 3.291667!
        Me.txtRangeC2.Width = 0.9583333!
    End Sub

End Class
