Partial Public Class CalWORKsCaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ReportYear"
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.125!
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtReportYear"
        Me.txtReportYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtReportYear.Text = "ReportYear"
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833333!
        CType(Me.txtReportYear, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HeadQuarteredCounty"
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "HeadQuarteredCounty"
        Me.HeadQuarteredCounty.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.HeadQuarteredCounty.Text = Nothing
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.125!
        CType(Me.HeadQuarteredCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.333333!
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ServiceCounty"
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.781!
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "ServiceCounty"
        Me.ServiceCounty.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.ServiceCounty.Text = Nothing
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.125!
        CType(Me.ServiceCounty, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.291667!
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyName"
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.167!
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.AgencyName.Text = Nothing
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.521!
        CType(Me.AgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.708333!
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CalWorksAnalyst"
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.167!
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CalWorksAnalyst"
        Me.CalWorksAnalyst.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.CalWorksAnalyst.Text = Nothing
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.531!
        CType(Me.CalWorksAnalyst, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.25!
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ReportMonth"
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.375!
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtReportMonthEnding"
        Me.txtReportMonthEnding.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtReportMonthEnding.Text = "ReportMonth"
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833333!
        CType(Me.txtReportMonthEnding, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.666667!
        CType(Me.Label258, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label258.HyperLink = Nothing
        CType(Me.Label258, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.083333!
        CType(Me.Label258, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label258"
        Me.Label258.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        CType(Me.Label258, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label258.Text = "YEAR"
        CType(Me.Label258, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2708333!
        CType(Me.Label258, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "VendorCode"
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.0!
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "VendorCode"
        Me.VendorCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.VendorCode.Text = Nothing
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833333!
        CType(Me.VendorCode, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.333333!
        CType(Me.Line573, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3437499!
        CType(Me.Line573, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.958333!
        Me.Line573.LineWeight = 0!
        CType(Me.Line573, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line573"
        CType(Me.Line573, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line573, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4479167!
        CType(Me.Line573, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line573.X1 = 5.958333!
        Me.Line573.X2 = 5.958333!
        Me.Line573.Y1 = 0.4479167!
        Me.Line573.Y2 = 0.7916666!
        CType(Me.Line574, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.333333!
        CType(Me.Line574, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.416667!
        Me.Line574.LineWeight = 0!
        CType(Me.Line574, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line574"
        CType(Me.Line574, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line574, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.0!
        CType(Me.Line574, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line574.X1 = 5.416667!
        Me.Line574.X2 = 5.416667!
        Me.Line574.Y1 = 1.0!
        Me.Line574.Y2 = 1.333333!
        CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.White
        CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).CanGrow = False
        CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label38, Me.Label41, Me.Label40, Me.Label39, Me.Label36, Me.Label54, Me.Label326, Me.Label325, Me.Label434, Me.Label433, Me.Label432, Me.Label430, Me.Label34, Me.Line10, Me.Label35, Me.Text543, Me.Box571, Me.Label12, Me.Label30, Me.Label29, Me.Label27, Me.Label23, Me.Label20, Me.Label415, Me.Label412, Me.Label4, Me.Label3, Me.Box452, Me.Label490, Me.lbl1, Me.lbl2, Me.lbl3, Me.lbl4, Me.lbl5, Me.lbl6, Me.lbl7, Me.lbl8, Me.lbl9, Me.lbl10, Me.lbl11, Me.lbl12, Me.Label569, Me.Label373, Me.Label380, Me.Label374, Me.Label381, Me.Label375, Me.Label382, Me.Label403, Me.Label404, Me.Label405, Me.Label406, Me.Label407, Me.Label408, Me.Label396, Me.Label397, Me.Label398, Me.Label399, Me.Label400, Me.Label401, Me.Label379, Me.Label378, Me.Label377, Me.Label372, Me.Label371, Me.Label370, Me.Text548, Me.Line53, Me.Label57, Me.Label64, Me.Label65, Me.Label68, Me.Label69, Me.Label70, Me.Line75, Me.Line76, Me.Line77, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label90, Me.Line259, Me.Line356, Me.Line362, Me.Line367, Me.Line368, Me.Label369, Me.Label376, Me.Label383, Me.Label384, Me.Line386, Me.Line392, Me.Line393, Me.Line394, Me.Label395, Me.Label402, Me.Label409, Me.Label410, Me.Line411, Me.Line413, Me.Label421, Me.Label422, Me.Label424, Me.Line425, Me.Line426, Me.Line427, Me.Line429, Me.Label435, Me.Label438, Me.Line439, Me.Box440, Me.Box441, Me.Box442, Me.Box443, Me.Box444, Me.Box445, Me.Box446, Me.Box447, Me.Box448, Me.Box449, Me.Box450, Me.Box451, Me.Label453, Me.Label454, Me.Box455, Me.Box456, Me.Box457, Me.Box458, Me.Box459, Me.Box460, Me.Box461, Me.Box462, Me.Box463, Me.Box464, Me.Box465, Me.Box466, Me.Box467, Me.Label495, Me.Box186, Me.Label187, Me.Label188, Me.Label189, Me.Label190, Me.Label191, Me.Label192, Me.Label194, Me.Label195, Me.Label196, Me.Label197, Me.Label198, Me.Text496, Me.Text499, Me.Text500, Me.Text515, Me.Text516, Me.Text518, Me.Text519, Me.Text520, Me.Text521, Me.Text522, Me.Text523, Me.Text524, Me.Text525, Me.Text526, Me.Text527, Me.Text528, Me.Text529, Me.Text530, Me.Text531, Me.Text532, Me.Text533, Me.Text534, Me.Text535, Me.Text536, Me.Text537, Me.Text538, Me.Text539, Me.Text541, Me.Text542, Me.Text545, Me.Text546, Me.Text547, Me.Text1, Me.Text2, Me.Text3, Me.Text4, Me.Text5, Me.Text6, Me.Text7, Me.Text8, Me.Text9, Me.Text10, Me.Text11, Me.Text12, Me.Text562, Me.Line357, Me.Line358, Me.Line359, Me.Line360, Me.Line361, Me.Line387, Me.Line388, Me.Line389, Me.Line390, Me.Line391, Me.Line564, Me.Line565, Me.Label566, Me.Text567, Me.Line568, Me.Text570, Me.Line572, Me.Box385, Me.Box354, Me.Label2, Me.Label5, Me.Label7, Me.Label11, Me.Line3, Me.Label14, Me.Label15, Me.Label16, Me.Line7, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Line9, Me.Label19, Me.Label24, Me.Label25, Me.Label26, Me.Line13, Me.Line15, Me.Line16, Me.Label28, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.Line18, Me.TextBox12, Me.Line19, Me.Label33, Me.Line5, Me.Line4, Me.Label17, Me.Label18, Me.Label31, Me.Label32, Me.Line2, Me.Line1, Me.Line6, Me.Line11, Me.Line324, Me.Line12, Me.Line8, Me.Line17, Me.Line20, Me.Line21, Me.Line22, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Line24, Me.Line25, Me.Line27, Me.Line28, Me.TextBox1, Me.TextBox7, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19})
        CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Height = 13.01534!
        Me.Detail.KeepTogether = True
        CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "Detail"
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2583325!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.037!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label38.Text = "Program Data For Non-Operational Days"
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.97!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.76!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2583325!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.797!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label41.Text = "C2AP"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.97!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.203!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2583325!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.0!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label40.Text = "C3AP"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.97!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.224!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2583325!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.229!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label39.Text = "CAPP/CMAP"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.97!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.224!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label36.HyperLink = Nothing
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.0!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label36.Text = "Current Period"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.457333!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166667!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label54.Text = "STAGE 2 CASELOAD"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.916333!
        CType(Me.Label326, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label326.HyperLink = Nothing
        CType(Me.Label326, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label326, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label326"
        Me.Label326.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label326, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label326.Text = "6."
        CType(Me.Label326, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.791667!
        CType(Me.Label326, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.15625!
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3541667!
        Me.Label325.HyperLink = Nothing
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label325"
        Me.Label325.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label325.Text = "Enter the number of children in Stage 2 who will reach the end of their 24 months" &
    " of eligibility (time out) during the report month and in each of the next 23 mo" &
    "nths."
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.791667!
        CType(Me.Label325, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.666667!
        CType(Me.Label434, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1770833!
        Me.Label434.HyperLink = Nothing
        CType(Me.Label434, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label434, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label434"
        Me.Label434.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label434, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label434.Text = "10."
        CType(Me.Label434, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.458333!
        CType(Me.Label434, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label433, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label433.HyperLink = Nothing
        CType(Me.Label433, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label433, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label433"
        Me.Label433.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label433, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label433.Text = "9."
        CType(Me.Label433, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.083333!
        CType(Me.Label433, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label432.HyperLink = Nothing
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label432"
        Me.Label432.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label432.Text = "8."
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.875!
        CType(Me.Label432, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label430, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label430.HyperLink = Nothing
        CType(Me.Label430, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Label430, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label430"
        Me.Label430.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label430, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label430.Text = "7."
        CType(Me.Label430, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.666667!
        CType(Me.Label430, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2583325!
        Me.Label34.HyperLink = Nothing
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.041!
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label34.Text = "Current Period"
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.087001!
        CType(Me.Label34, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.375999!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        Me.Line10.LineWeight = 2!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line10"
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.087001!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.416!
        Me.Line10.X1 = 0.042!
        Me.Line10.X2 = 7.458!
        Me.Line10.Y1 = 8.087001!
        Me.Line10.Y2 = 8.087001!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label35.HyperLink = Nothing
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.0!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label35.Text = "Current Period"
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.458!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.457333!
        Me.Text543.CanGrow = False
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Stage3ServicesCurrent"
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.16!
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.041667!
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text543"
        Me.Text543.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text543.Text = "Stage3ServicesCurrent"
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.708333!
        CType(Me.Text543, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.375!
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 9.97!
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        Me.Box571.LineWeight = 0!
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box571"
        Me.Box571.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Box571, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.416667!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label12.Text = "13."
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.584!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1770833!
        Me.Label30.HyperLink = Nothing
        CType(Me.Label30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label30.Text = "20."
        CType(Me.Label30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.137!
        CType(Me.Label30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label29.HyperLink = Nothing
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label29.Text = "19."
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.929001!
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label27.Text = "17."
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.356!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2083333!
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label23.HyperLink = Nothing
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.333!
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: justif" &
    "y"
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label23.Text = "Number of CAPP emergency childcare children receiving funded services in the report" &
    " month."
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.345333!
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.637!
        CType(Me.Label20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2583325!
        Me.Label20.HyperLink = Nothing
        CType(Me.Label20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label20.Text = "Alternative Payment Program Emergency Childcare Caseload"
        CType(Me.Label20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.087001!
        CType(Me.Label20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.917001!
        CType(Me.Label415, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label415.HyperLink = Nothing
        CType(Me.Label415, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(Me.Label415, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label415"
        Me.Label415.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: justif" &
    "y"
        CType(Me.Label415, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label415.Text = "Number of Stage 3 children receiving services in the report month."
        CType(Me.Label415, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.666667!
        CType(Me.Label415, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.666667!
        CType(Me.Label412, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label412.HyperLink = Nothing
        CType(Me.Label412, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166667!
        CType(Me.Label412, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label412"
        Me.Label412.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label412, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label412.Text = "STAGE 3 CASELOAD"
        CType(Me.Label412, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.458333!
        CType(Me.Label412, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.885333!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.333!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: justif" &
    "y"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label4.Text = "Number of CAPP children receiving funded services in the report month."
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.584334!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.666667!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.083!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label3.Text = "Alternative Payment Program Caseload"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.376!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.88!
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        Me.Box452.LineWeight = 0!
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box452"
        Me.Box452.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.739583!
        CType(Me.Box452, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.Label490.HyperLink = Nothing
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.25!
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label490"
        Me.Label490.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label490.Text = "Total"
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.Label490, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.65625!
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month1Label"
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl1.HyperLink = Nothing
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl1"
        Me.lbl1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl1.Text = "July"
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month2Label"
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl2.HyperLink = Nothing
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.75!
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl2"
        Me.lbl2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl2.Text = "Aug"
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month3Label"
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl3.HyperLink = Nothing
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.25!
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl3"
        Me.lbl3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl3.Text = "Sept"
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month4Label"
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl4.HyperLink = Nothing
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.75!
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl4"
        Me.lbl4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl4.Text = "Oct"
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month5Label"
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl5.HyperLink = Nothing
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.25!
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl5"
        Me.lbl5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl5.Text = "Nov"
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month6Label"
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl6.HyperLink = Nothing
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.75!
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl6"
        Me.lbl6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl6.Text = "Dec"
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month7Label"
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl7.HyperLink = Nothing
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.25!
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl7"
        Me.lbl7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl7.Text = "Jan"
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month8Label"
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl8.HyperLink = Nothing
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.75!
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl8"
        Me.lbl8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl8.Text = "Feb"
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month9Label"
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl9.HyperLink = Nothing
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.25!
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl9"
        Me.lbl9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl9.Text = "Mar"
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month10Label"
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl10.HyperLink = Nothing
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.75!
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl10"
        Me.lbl10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl10.Text = "April"
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month11Label"
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        Me.lbl11.HyperLink = Nothing
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl11"
        Me.lbl11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl11.Text = "May"
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TransferToStage3Month12Label"
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.lbl12.HyperLink = Nothing
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.864583!
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl12"
        Me.lbl12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.lbl12.Text = "June"
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.lbl12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(Me.Label569, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label569.HyperLink = Nothing
        CType(Me.Label569, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.833333!
        CType(Me.Label569, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label569"
        Me.Label569.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label569, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label569.Text = "Stage 3 Average Cost of Care (Line 10/Line 11)"
        CType(Me.Label569, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.083333!
        CType(Me.Label569, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.125!
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month7Label"
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label373"
        Me.Label373.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label373.Text = "=GetDateAbbrev(6)"
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.833333!
        CType(Me.Label373, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month8Label"
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.583333!
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label380"
        Me.Label380.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label380.Text = "=GetDateAbbrev(7)"
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.833333!
        CType(Me.Label380, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month9Label"
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label374"
        Me.Label374.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label374.Text = "=GetDateAbbrev(8)"
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.0!
        CType(Me.Label374, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month10Label"
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.583333!
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label381"
        Me.Label381.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label381.Text = "=GetDateAbbrev(9)"
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.0!
        CType(Me.Label381, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month11Label"
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.25!
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label375"
        Me.Label375.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label375.Text = "=GetDateAbbrev(10)"
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.166667!
        CType(Me.Label375, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        Me.Label382.CanGrow = False
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month12Label"
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.583333!
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label382"
        Me.Label382.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label382.Text = "=GetDateAbbrev(11)"
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.166667!
        CType(Me.Label382, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month14Label"
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.625!
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label403"
        Me.Label403.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label403.Text = "=GetDateAbbrev(13)"
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.333333!
        CType(Me.Label403, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month16Label"
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.629861!
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label404"
        Me.Label404.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label404.Text = "=GetDateAbbrev(15)"
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5!
        CType(Me.Label404, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month18Label"
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.625!
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label405"
        Me.Label405.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label405.Text = "=GetDateAbbrev(17)"
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.666667!
        CType(Me.Label405, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month20Label"
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.625!
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label406"
        Me.Label406.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label406.Text = "=GetDateAbbrev(19)"
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.833333!
        CType(Me.Label406, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month22Label"
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.625!
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label407"
        Me.Label407.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label407.Text = "=GetDateAbbrev(21)"
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.0!
        CType(Me.Label407, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month24Label"
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.625!
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label408"
        Me.Label408.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label408.Text = "=GetDateAbbrev(23)"
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.166667!
        CType(Me.Label408, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month13Label"
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.291667!
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label396"
        Me.Label396.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label396.Text = "=GetDateAbbrev(12)"
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.333333!
        CType(Me.Label396, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month15Label"
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.291667!
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label397"
        Me.Label397.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label397.Text = "=GetDateAbbrev(14)"
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5!
        CType(Me.Label397, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month17Label"
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.291667!
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label398"
        Me.Label398.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label398.Text = "=GetDateAbbrev(16)"
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.666667!
        CType(Me.Label398, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month19Label"
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.291667!
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label399"
        Me.Label399.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label399.Text = "=GetDateAbbrev(18)"
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.833333!
        CType(Me.Label399, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label400, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Month21Label"
        CType(Me.Label400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Label400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.296528!
        CType(Me.Label400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label400"
        Me.Label400.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: bold; text-align: center"
    End Sub
End Class
