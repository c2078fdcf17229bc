Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Label125.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "FIRMA"
        Me.Label125.Top = 7.875!
        Me.Label125.Width = 0.9720001!
        Me.Label126.Height = 0.125!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.291646!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = "NOMBRE DE LA PERSONA QUE COMPLETA ESTE FORMULARIO"
        Me.Label126.Top = 8.125!
        Me.Label126.Width = 2.513667!
        Me.Label127.Height = 0.125!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 6.916646!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "FECHA"
        Me.Label127.Top = 7.875!
        Me.Label127.Width = 0.9720001!
        Me.Label128.Height = 0.125!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 6.916646!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label128.Tag = ""
        Me.Label128.Text = "NUMERO DE TELEFONO"
        Me.Label128.Top = 8.125!
        Me.Label128.Width = 1.063354!
        Me.Label131.Height = 0.625!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.416646!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 8.416667!
        Me.Label131.Width = 3.563354!
        Me.Label132.Height = 0.125!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.291646!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "NOMBRE"
        Me.Label132.Top = 9.083333!
        Me.Label132.Width = 0.9720001!
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 4.249979!
        Me.Line133.LineWeight = 0.0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 9.083333!
        Me.Line133.Width = 3.75001!
        Me.Line133.X1 = 4.249979!
        Me.Line133.X2 = 7.999989!
        Me.Line133.Y1 = 9.083333!
        Me.Line133.Y2 = 9.083333!
        Me.Line134.Height = 0.25!
        Me.Line134.Left = 6.874979!
        Me.Line134.LineWeight = 0.0!
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 9.083333!
        Me.Line134.Width = 0.0!
        Me.Line134.X1 = 6.874979!
        Me.Line134.X2 = 6.874979!
        Me.Line134.Y1 = 9.083333!
        Me.Line134.Y2 = 9.333333!
        Me.Line135.Height = 0.0!
        Me.Line135.Left = 4.249979!
        Me.Line135.LineWeight = 0.0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 9.333333!
        Me.Line135.Width = 3.75001!
        Me.Line135.X1 = 4.249979!
        Me.Line135.X2 = 7.999989!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333333!
        Me.Line136.Height = 0.0!
        Me.Line136.Left = 4.249979!
        Me.Line136.LineWeight = 0.0!
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 9.583333!
        Me.Line136.Width = 3.75001!
        Me.Line136.X1 = 4.249979!
        Me.Line136.X2 = 7.999989!
        Me.Line136.Y1 = 9.583333!
        Me.Line136.Y2 = 9.583333!
        Me.Label137.Height = 0.125!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 6.916646!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "NUMERO DE TELEFONO"
        Me.Label137.Top = 9.083333!
        Me.Label137.Width = 1.083342!
        Me.Label138.Height = 0.125!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 4.291646!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label138.Tag = ""
        Me.Label138.Text = "DIRECCION: CALLE"
        Me.Label138.Top = 9.333333!
        Me.Label138.Width = 0.9720001!
        Me.Label139.Height = 0.125!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 4.291646!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label139.Tag = ""
        Me.Label139.Text = "CIUDAD"
        Me.Label139.Top = 9.583333!
        Me.Label139.Width = 0.9720001!
        Me.Label140.Height = 0.125!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 6.916646!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label140.Tag = ""
        Me.Label140.Text = "ESTADO"
        Me.Label140.Top = 9.583333!
        Me.Label140.Width = 0.3886668!
        Me.Label141.Height = 0.125!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 7.355!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "CODIGO POSTAL"
        Me.Label141.Top = 9.583!
        Me.Label141.Width = 0.6250098!
        Me.Line142.Height = 0.0!
        Me.Line142.Left = 4.249979!
        Me.Line142.LineWeight = 0.0!
        Me.Line142.Name = "Line142"
        Me.Line142.Tag = ""
        Me.Line142.Top = 9.833333!
        Me.Line142.Width = 3.75001!
        Me.Line142.X1 = 4.249979!
        Me.Line142.X2 = 7.999989!
        Me.Line142.Y1 = 9.833333!
        Me.Line142.Y2 = 9.833333!
        Me.txtHearingAddress1.CanGrow = False
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 4.499979!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1.0!
        Me.txtHearingAddress1.Width = 3.480022!
        Me.txtHearingAddress2.CanGrow = False
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 4.499979!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.166667!
        Me.txtHearingAddress2.Width = 3.50001!
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 4.499979!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 1.333333!
        Me.txtHearingCityStateZipCode.Width = 3.50001!
        Me.txtLocalLegalAidAddress1.CanGrow = False
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 4.499979!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 3.0!
        Me.txtLocalLegalAidAddress1.Width = 3.480022!
        Me.txtLocalLegalAidAddress.CanGrow = False
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 4.499979!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 3.166667!
        Me.txtLocalLegalAidAddress.Width = 3.50001!
        Me.txtLocalLegalAidCityStateZipCode.CanGrow = False
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 4.499979!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode]" &
    ")"
        Me.txtLocalLegalAidCityStateZipCode.Top = 3.333333!
        Me.txtLocalLegalAidCityStateZipCode.Width = 3.50001!
        Me.Label314.Height = 0.125!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 0.0!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "NA BACK 9"
        Me.Label314.Top = 10.04167!
        Me.Label314.Width = 0.4720001!
        Me.Label44.Height = 0.125!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.5000008!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label44.Top = 10.04167!
        Me.Label44.Width = 3.597!
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.0!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left; text-decoration: underline"
        Me.Label46.Tag = ""
        Me.Label46.Text = "(Welfare to Work):"
        Me.Label46.Top = 4.25!
        Me.Label46.Width = 4.138668!
        Me.Label47.Height = 0.2083333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.249979!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "*TDD: aparato de telecomunicaciones para las personas sordas"
        Me.Label47.Top = 9.958333!
        Me.Label47.Width = 3.764009!
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.04170007!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 3.63!
        Me.CheckBox1.Width = 0.1526001!
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 1.28!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 3.63!
        Me.CheckBox2.Width = 0.1526001!
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 2.862!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 3.625!
        Me.CheckBox3.Width = 0.1526001!
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 5.72998!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 4.58!
        Me.CheckBox4.Width = 0.1526001!
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 4.22998!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 4.583001!
        Me.CheckBox5.Width = 0.1526001!
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 7.269983!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 4.578!
        Me.CheckBox6.Width = 0.1526001!
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.22998!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 4.79!
        Me.CheckBox7.Width = 0.1526001!
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.22998!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 6.23!
        Me.CheckBox8.Width = 0.1526001!
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.22998!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 6.043!
        Me.CheckBox9.Width = 0.1526001!
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 4.22998!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 8.41!
        Me.CheckBox10.Width = 0.1526001!
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST111]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
