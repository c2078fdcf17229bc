Imports System.ComponentModel
Imports System.Web
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.Web.Hosting

Partial Public Class ContractingDataFormReport
    Inherits SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.Line281.Top = 0.9166667!
        Me.Line281.Width = 1.0!
        Me.Line281.X1 = 1.395833!
        Me.Line281.X2 = 2.395833!
        Me.Line281.Y1 = 0.9166667!
        Me.Line281.Y2 = 0.9166667!
        Me.Line282.Height = 0!
        Me.Line282.Left = 1.395833!
        Me.Line282.LineWeight = 0!
        Me.Line282.Name = "Line282"
        Me.Line282.Tag = ""
        Me.Line282.Top = 1.083333!
        Me.Line282.Width = 1.0!
        Me.Line282.X1 = 1.395833!
        Me.Line282.X2 = 2.395833!
        Me.Line282.Y1 = 1.083333!
        Me.Line282.Y2 = 1.083333!
        Me.Line283.Height = 0!
        Me.Line283.Left = 5.25!
        Me.Line283.LineWeight = 0!
        Me.Line283.Name = "Line283"
        Me.Line283.Tag = ""
        Me.Line283.Top = 1.0!
        Me.Line283.Width = 1.0!
        Me.Line283.X1 = 5.25!
        Me.Line283.X2 = 6.25!
        Me.Line283.Y1 = 1.0!
        Me.Line283.Y2 = 1.0!
        Me.Box284.BackColor = System.Drawing.Color.White
        Me.Box284.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Height = 0.7916667!
        Me.Box284.Left = 0!
        Me.Box284.Name = "Box284"
        Me.Box284.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box284.Tag = ""
        Me.Box284.Top = 0.4166667!
        Me.Box284.Width = 1.25!
        Me.Box285.BackColor = System.Drawing.Color.White
        Me.Box285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Height = 0.2604167!
        Me.Box285.Left = 0!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box285.Tag = ""
        Me.Box285.Top = 0.4166667!
        Me.Box285.Width = 1.25!
        Me.Label288.Height = 0.2083333!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 0.3020833!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Priority"
        Me.Label288.Top = 0.4375!
        Me.Label288.Width = 0.8020833!
        Me.Label292.Height = 0.1979167!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 0.4895833!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label292.Tag = ""
        Me.Label292.Text = "FSS"
        Me.Label292.Top = 0.7083333!
        Me.Label292.Width = 0.3229167!
        Me.Label295.Height = 0.1979167!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 0.4895833!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label295.Tag = ""
        Me.Label295.Text = "INTAKE"
        Me.Label295.Top = 0.9479167!
        Me.Label295.Width = 0.5729167!
        Me.Label300.Height = 0.15625!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 6.947917!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Correction"
        Me.Label300.Top = 0.4583333!
        Me.Label300.Width = 0.5729167!
        Me.Label303.Height = 0.15625!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 6.947917!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Concurrent Care"
        Me.Label303.Top = 0.6354167!
        Me.Label303.Width = 0.875!
        Me.Label305.Height = 0.15625!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 6.947917!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "Family Fee"
        Me.Label305.Top = 0.8229167!
        Me.Label305.Width = 0.6145833!
        Me.Label307.Height = 0.15625!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 6.947917!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Double Payment"
        Me.Label307.Top = 1.0!
        Me.Label307.Width = 0.8854167!
        Me.Label310.Height = 0.15625!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.3020833!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "VARIED SCHEDULE - MAX HOURS per WEEK"
        Me.Label310.Top = 1.25!
        Me.Label310.Width = 2.572917!
        Me.Label311.Height = 0.1666667!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 3.416667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "Category"
        Me.Label311.Top = 1.25!
        Me.Label311.Width = 0.5833333!
        Me.Label313.Height = 0.15625!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 4.197917!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "1"
        Me.Label313.Top = 1.25!
        Me.Label313.Width = 0.1770833!
        Me.Label315.Height = 0.15625!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 4.604167!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label315.Tag = ""
        Me.Label315.Text = "2"
        Me.Label315.Top = 1.25!
        Me.Label315.Width = 0.1145833!
        Me.Label317.Height = 0.15625!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 4.979167!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label317.Tag = ""
        Me.Label317.Text = "3"
        Me.Label317.Top = 1.25!
        Me.Label317.Width = 0.1145833!
        Me.Label257.Height = 0.1770833!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 2.166667!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label257.Tag = ""
        Me.Label257.Text = "SUBSIDIZED CONTRACTING DATA FORM"
        Me.Label257.Top = 0.1979167!
        Me.Label257.Width = 2.875!
        Me.Text279.DataField = "AgencyName"
        Me.Text279.Height = 0.1666667!
        Me.Text279.Left = 1.416667!
        Me.Text279.Name = "Text279"
        Me.Text279.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Text279.Tag = ""
        Me.Text279.Text = "=UCase([AgencyName])"
        Me.Text279.Top = 0.04166668!
        Me.Text279.Width = 4.333333!
        Me.Label319.Height = 0.15625!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 0.02083333!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label319.Tag = ""
        Me.Label319.Text = "Address"
        Me.Label319.Top = 3.09375!
        Me.Label319.Width = 1.583333!
        Me.Label110.Height = 0.1666667!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 7.125!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label110.Tag = ""
        Me.Label110.Text = " Zip"
        Me.Label110.Top = 3.083333!
        Me.Label110.Width = 0.6666667!
        Me.Box439.BackColor = System.Drawing.Color.White
        Me.Box439.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box439.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box439.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box439.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box439.Height = 0.2916667!
        Me.Box439.Left = 6.666667!
        Me.Box439.Name = "Box439"
        Me.Box439.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box439.Tag = ""
        Me.Box439.Top = 1.708333!
        Me.Box439.Width = 1.208333!
        Me.Label71.Height = 0.125!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 6.65625!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = " Phone No. (Wk)"
        Me.Label71.Top = 1.708333!
        Me.Label71.Width = 0.9583333!
        Me.Text79.DataField = "PhoneNumber"
        Me.Text79.Height = 0.1666667!
        Me.Text79.Left = 6.708333!
        Me.Text79.Name = "Text79"
        Me.Text79.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text79.Tag = ""
        Me.Text79.Text = "=FixPhoneFormat([PhoneNumber])"
        Me.Text79.Top = 1.833333!
        Me.Text79.Width = 0.9166667!
        Me.Line446.Height = 0!
        Me.Line446.Left = 2.916667!
        Me.Line446.LineWeight = 0!
        Me.Line446.Name = "Line446"
        Me.Line446.Tag = ""
        Me.Line446.Top = 1.375!
        Me.Line446.Width = 0.458333!
        Me.Line446.X1 = 2.916667!
        Me.Line446.X2 = 3.375!
        Me.Line446.Y1 = 1.375!
        Me.Line446.Y2 = 1.375!
        Me.Text454.DataField = "FamilyZipCode"
        Me.Text454.Height = 0.1666667!
        Me.Text454.Left = 6.958333!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "=FormatField([FamilyZipCode],""ZipCode"")"
        Me.Text454.Top = 2.125!
        Me.Text454.Width = 0.8333333!
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 0.302!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.717!
        Me.CheckBox1.Width = 0.187!
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 0.302!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.946!
        Me.CheckBox2.Width = 0.187!
        Me.CheckBox3.Height = 0.2!
        Me.CheckBox3.Left = 1.396!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.646!
        Me.CheckBox3.Width = 0.187!
        Me.Label261.Height = 0.15625!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 1.552083!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label261.Tag = ""
        Me.Label261.Text = "New Enrollment"
        Me.Label261.Top = 0.6666667!
        Me.Label261.Width = 0.84375!
        Me.CheckBox4.Height = 0.179!
        Me.CheckBox4.Left = 4.375!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.646!
        Me.CheckBox4.Width = 0.187!
        Me.CheckBox5.Height = 0.2!
        Me.CheckBox5.Left = 2.438!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0.646!
        Me.CheckBox5.Width = 0.187!
        Me.CheckBox6.Height = 0.2!
        Me.CheckBox6.Left = 2.438!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0.846!
        Me.CheckBox6.Width = 0.187!
        Me.CheckBox7.Height = 0.2!
        Me.CheckBox7.Left = 3.542!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.846!
        Me.CheckBox7.Width = 0.187!
        Me.CheckBox8.Height = 0.2!
        Me.CheckBox8.Left = 4.417!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 1.217!
        Me.CheckBox8.Width = 0.187!
        Me.CheckBox11.Height = 0.2!
        Me.CheckBox11.Left = 6.792!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 0.437!
        Me.CheckBox11.Width = 0.187!
        Me.CheckBox12.DataField = "HasFamilyFee"
        Me.CheckBox12.Height = 0.2!
        Me.CheckBox12.Left = 6.792!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 0.8!
        Me.CheckBox12.Width = 0.187!
        Me.CheckBox13.Height = 0.2!
        Me.CheckBox13.Left = 6.792!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 0.615!
        Me.CheckBox13.Width = 0.187!
        Me.CheckBox10.Height = 0.2!
        Me.CheckBox10.Left = 6.792!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.966!
        Me.CheckBox10.Width = 0.187!
        Me.CheckBox14.Height = 0.2!
        Me.CheckBox14.Left = 4.792!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 1.217!
        Me.CheckBox14.Width = 0.187!
        Me.CheckBox25.DataField = "LFCH"
        Me.CheckBox25.Height = 0.2!
        Me.CheckBox25.Left = 0.083!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = ""
        Me.CheckBox25.Top = 2.445!
        Me.CheckBox25.Width = 0.187!
        Me.CheckBox26.DataField = "LECCC"
        Me.CheckBox26.Height = 0.2!
        Me.CheckBox26.Left = 0.083!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = ""
        Me.CheckBox26.Top = 2.612!
        Me.CheckBox26.Width = 0.187!
        Me.CheckBox27.DataField = "LCCC"
        Me.CheckBox27.Height = 0.2!
        Me.CheckBox27.Left = 1.428!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = ""
        Me.CheckBox27.Top = 2.445!
        Me.CheckBox27.Width = 0.187!
        Me.CheckBox28.DataField = "LENonRelative"
        Me.CheckBox28.Height = 0.2!
        Me.CheckBox28.Left = 2.813!
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Style = ""
        Me.CheckBox28.Text = ""
        Me.CheckBox28.Top = 2.445!
        Me.CheckBox28.Width = 0.187!
        Me.CheckBox29.DataField = "LEELIGRelative"
        Me.CheckBox29.Height = 0.2!
        Me.CheckBox29.Left = 4.552!
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Style = ""
        Me.CheckBox29.Text = ""
        Me.CheckBox29.Top = 2.438!
        Me.CheckBox29.Width = 0.187!
        Me.CheckBox30.Height = 0.2!
        Me.CheckBox30.Left = 4.038!
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Style = ""
        Me.CheckBox30.Text = ""
        Me.CheckBox30.Top = 1.217!
        Me.CheckBox30.Width = 0.187!
        Me.CheckBox9.Height = 0.2!
        Me.CheckBox9.Left = 0.113!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.427!
        Me.CheckBox9.Width = 0.1768496!
        Me.CheckBox31.Height = 0.2!
        Me.CheckBox31.Left = 0.08299994!
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Style = ""
        Me.CheckBox31.Text = ""
        Me.CheckBox31.Top = 1.219!
        Me.CheckBox31.Width = 0.187!
        Me.GroupFooter.Height = 0.0!
        Me.GroupFooter.Name = "GroupFooter"
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.88545!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
    "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label401, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label473, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
