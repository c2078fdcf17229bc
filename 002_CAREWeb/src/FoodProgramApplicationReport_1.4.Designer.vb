Partial Public Class FoodProgramApplicationReport_1
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramApplicationReport_1))
        Dim OleDBDataSource As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        CType(Me.Line2Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.859032!
        CType(Me.Line2Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line2Spanish.X1 = 2.983542!
        Me.Line2Spanish.X2 = 2.983542!
        Me.Line2Spanish.Y1 = 5.859032!
        Me.Line2Spanish.Y2 = 6.109036!
        CType(Me.Label17Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label17Spanish.HyperLink = Nothing
        CType(Me.Label17Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.02483344!
        CType(Me.Label17Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label17Spanish"
        Me.Label17Spanish.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        CType(Me.Label17Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label17Spanish.Text = "DECLARACION DE NO DISCRIMINACIÓN DEL DEPARTAMENTO DE AGRICULTURA DE EE.UU."
        CType(Me.Label17Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.313!
        CType(Me.Label17Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.498!
        CType(Me.Label18Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label18Spanish.HyperLink = "http://www.ascr.usda.gov/complaint_filing_cust.html"
        CType(Me.Label18Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.831834!
        CType(Me.Label18Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label18Spanish"
        Me.Label18Spanish.Style = "color: MediumBlue; font-size: 8.25pt; font-weight: normal; text-align: left; tex" &
    "t-decoration: underline"
        CType(Me.Label18Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label18Spanish.Text = "http://www.ascr.usda.gov/complaint_filing_cust.html"
        CType(Me.Label18Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.198!
        CType(Me.Label18Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.653501!
        CType(Me.Label19Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label19Spanish.HyperLink = ""
        CType(Me.Label19Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.204833!
        CType(Me.Label19Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label19Spanish"
        Me.Label19Spanish.Style = "color: MediumBlue; font-size: 8.25pt; font-weight: normal; text-align: left; tex" &
    "t-decoration: underline"
        CType(Me.Label19Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label19Spanish.Text = "program.intake@usda.gov"
        CType(Me.Label19Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.643!
        CType(Me.Label19Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.653501!
        CType(Me.Label20Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label20Spanish.HyperLink = Nothing
        CType(Me.Label20Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.02483344!
        CType(Me.Label20Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label20Spanish"
        Me.Label20Spanish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        CType(Me.Label20Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label20Spanish.Text = "Esta institución es un proveedor que ofrece igualdad de oportunidades."
        CType(Me.Label20Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.031!
        CType(Me.Label20Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.498!
        CType(Me.Label14Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label14Spanish.HyperLink = Nothing
        CType(Me.Label14Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.02483344!
        CType(Me.Label14Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label14Spanish"
        Me.Label14Spanish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        CType(Me.Label14Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label14Spanish.Text = "Meal Benefit Form NSD 3101, ZENROVEX Child and Adult Care Food Program (February 2017)" &
    ""
        CType(Me.Label14Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Label14Spanish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.958001!
        '
        'MessageHeader
        '
        Me.MessageHeader.Height = 0.0!
        CType(Me.MessageHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "MessageHeader"
        '
        'MessageFooter
        '
        CType(Me.MessageFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label459English, Me.Label2English, Me.Label161English, Me.Label159English, Me.Label160English, Me.Label406English, Me.Label407English, Me.txtPrimarySSNEnglish, Me.Label177English, Me.Label162English, Me.Label179English, Me.Label15English})
        Me.MessageFooter.Height = 6.813!
        Me.MessageFooter.KeepTogether = True
        CType(Me.MessageFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "MessageFooter"
        '
        'Label459English
        '
        CType(Me.Label459English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.219!
        Me.Label459English.HyperLink = Nothing
        CType(Me.Label459English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05983331!
        CType(Me.Label459English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label459English"
        Me.Label459English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        CType(Me.Label459English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label459English.Text = "Last Four Digits of SSN:  ___________________________________________"
        CType(Me.Label459English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.743!
        CType(Me.Label459English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.926001!
        '
        'Label2English
        '
        CType(Me.Label2English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.929!
        Me.Label2English.HyperLink = Nothing
        CType(Me.Label2English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0928333!
        Me.Label2English.LineSpacing = 1.0!
        CType(Me.Label2English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label2English"
        Me.Label2English.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        CType(Me.Label2English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label2English.Text = resources.GetString("Label2English.Text")
        CType(Me.Label2English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.884!
        CType(Me.Label2English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.417!
        '
        'Label161English
        '
        CType(Me.Label161English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.958!
        Me.Label161English.HyperLink = Nothing
        CType(Me.Label161English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0708333!
        CType(Me.Label161English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label161English"
        Me.Label161English.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        CType(Me.Label161English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label161English.Text = resources.GetString("Label161English.Text")
        CType(Me.Label161English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3960002!
        CType(Me.Label161English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.416667!
        '
        'Label159English
        '
        CType(Me.Label159English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label159English.HyperLink = Nothing
        CType(Me.Label159English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0918333!
        CType(Me.Label159English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label159English"
        Me.Label159English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label159English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label159English.Text = "4.  LAST FOUR DIGITS OF SOCIAL SECURITY NUMBER (SSN) AND SIGNATURE"
        CType(Me.Label159English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.384186E-07!
        CType(Me.Label159English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.375!
        '
        'Label160English
        '
        CType(Me.Label160English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label160English.HyperLink = Nothing
        CType(Me.Label160English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0708333!
        CType(Me.Label160English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label160English"
        Me.Label160English.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        CType(Me.Label160English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label160English.Text = "PENALTIES FOR MISREPRESENTATION:"
        CType(Me.Label160English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3960002!
        CType(Me.Label160English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.06!
        '
        'Label406English
        '
        CType(Me.Label406English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 2.013!
        Me.Label406English.HyperLink = Nothing
        CType(Me.Label406English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0708333!
        Me.Label406English.LineSpacing = 1.0!
        CType(Me.Label406English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label406English"
        Me.Label406English.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        CType(Me.Label406English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label406English.Text = resources.GetString("Label406English.Text")
        CType(Me.Label406English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.686!
        CType(Me.Label406English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.417!
        '
        'Label407English
        '
        CType(Me.Label407English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label407English.HyperLink = Nothing
        CType(Me.Label407English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03983331!
        CType(Me.Label407English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label407English"
        Me.Label407English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        CType(Me.Label407English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label407English.Text = "PRIVACY ACT STATEMENT"
        CType(Me.Label407English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.519!
        CType(Me.Label407English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.416!
        '
        'txtPrimarySSNEnglish
        '
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "PrimarySSN"
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.157!
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.663833!
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPrimarySSNEnglish"
        Me.txtPrimarySSNEnglish.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-ali" &
    "gn: left; ddo-char-set: 0"
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.txtPrimarySSNEnglish.Text = "=IIf(Len(FormatField([PrimarySSN],""SSN""))>4,Right(FormatField([PrimarySSN],""SS" &
    "N""),4),'')"
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.722!
        CType(Me.txtPrimarySSNEnglish, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.041667!
        '
        'Label177English
        '
        CType(Me.Label177English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2389999!
        Me.Label177English.HyperLink = Nothing
        CType(Me.Label177English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0718333!
        CType(Me.Label177English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label177English"
        Me.Label177English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        CType(Me.Label177English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label177English.Text = "Printed Name: _________________________________________________________________________________"
        CType(Me.Label177English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.483!
        CType(Me.Label177English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.2285!
        '
        'Label162English
        '
        CType(Me.Label162English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2600002!
        Me.Label162English.HyperLink = Nothing
        CType(Me.Label162English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05983331!
        CType(Me.Label162English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label162English"
        Me.Label162English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        CType(Me.Label162English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label162English.Text = "Signature of Parent/Guardian: ____________________________________________________________________"
        CType(Me.Label162English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.962!
        CType(Me.Label162English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.2295!
        '
        'Label179English
        '
        CType(Me.Label179English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.24!
        Me.Label179English.HyperLink = Nothing
        CType(Me.Label179English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05983331!
        CType(Me.Label179English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label179English"
        Me.Label179English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        CType(Me.Label179English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label179English.Text = "Date: _________________________________________________________________________________________"
        CType(Me.Label179English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.129!
        CType(Me.Label179English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.229!
        '
        'Label15English
        '
        CType(Me.Label15English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1779996!
        Me.Label15English.HyperLink = Nothing
        CType(Me.Label15English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.913834!
        CType(Me.Label15English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label15English"
        Me.Label15English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        CType(Me.Label15English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DetailType=2"
        Me.Label15English.Text = "No SSN: _____________________"
        CType(Me.Label15English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.743!
        CType(Me.Label15English, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.374501!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        CType(Me.ReportHeader1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        CType(Me.ReportFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ReportFooter1"
        '
        'gfPageThreeHeader
        '
        Me.gfPageThreeHeader.Height = 0.0!
        CType(Me.gfPageThreeHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "gfPageThreeHeader"
        '
        'gfPageThreeFooter
        '
        CType(Me.gfPageThreeFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15Spanish, Me.txtCategoricallyFreeYesEnglish, Me.Label222English, Me.txtTotalHouseHoldIncomeEnglish, Me.Label408English, Me.Label190English, Me.Label411English, Me.Label415English, Me.Label486English, Me.Label492English, Me.Label493English, Me.Label221English, Me.Label223English, Me.Label416English, Me.Label417English, Me.Label234English, Me.Label236English, Me.Label220English, Me.Label29English, Me.Line18English, Me.Label30English, Me.Line2English, Me.Label33English, Me.Label34English, Me.Label35English, Me.Label39English, Me.Label40English, Me.Label41English, Me.Line1English, Me.Label42English, Me.Label43English, Me.Label44English, Me.Label45English, Me.txtCategoricallyFreeNo, Me.Line3English, Me.txtFosterChildYesEnglish, Me.Label14English, Me.Line4English, Me.Label20English, Me.txtFosterChildNoEnglish, Me.Line5English, Me.txtFreeEnglish, Me.txtReducedPriceEnglish, Me.txtBaseEnglish, Me.Label31English, Me.TextBox4English, Me.Line6English, Me.Label32English, Me.Shape6Spanish, Me.Label161Spanish, Me.Label190Spanish, Me.Label160Spanish, Me.Label408Spanish, Me.CheckBox7Spanish, Me.CheckBox6Spanish, Me.CheckBox5Spanish, Me.CheckBox4Spanish, Me.CheckBox3Spanish, Me.CheckBox1Spanish, Me.Label159Spanish, Me.Label406Spanish, Me.Label407Spanish, Me.Label411Spanish, Me.Box472Spanish, Me.Box473Spanish, Me.Label459Spanish, Me.txtPrimarySSNSpanish, Me.Label177Spanish, Me.Box474Spanish, Me.Line475Spanish, Me.Label162Spanish, Me.Label179Spanish, Me.Label484Spanish, Me.CheckBox2Spanish, Me.CheckBox8Spanish, Me.Line1Spanish, Me.Line3Spanish, Me.Line4Spanish, Me.Line5Spanish, Me.Line6Spanish, Me.Line7Spanish, Me.Line8Spanish, Me.Label16Spanish, Me.Label21Spanish, Me.Label11Spanish, Me.Label12Spanish, Me.txtFamilyIDFooter, Me.txtFoodProgramFree, Me.txtFoodProgramReduced, Me.txtFoodProgramIneligible, Me.txtWaiveFoodProgramEligibility})
        Me.gfPageThreeFooter.Height = 8.263333!
        Me.gfPageThreeFooter.KeepTogether = True
        CType(Me.gfPageThreeFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "gfPageThreeFooter"
        Me.gfPageThreeFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.MasterReport = False
        OleDBDataSource.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARER" &
    "eports2000.mdb"
        OleDBDataSource.SQL = "Select * from [qrptFoodProgramApplication]"
        Me.DataSource = OleDBDataSource
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.949999!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.gfPageFourHeader)
        Me.Sections.Add(Me.gfPageThreeHeader)
        Me.Sections.Add(Me.MessageHeader)
        Me.Sections.Add(Me.DetailTypeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailTypeFooter)
        Me.Sections.Add(Me.MessageFooter)
        Me.Sections.Add(Me.gfPageThreeFooter)
        Me.Sections.Add(Me.gfPageFour)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
            "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-styl" &
            "e: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildNameEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildSupportIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFirstNameTopSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLastNameTopSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeDetail_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkIncomeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounterSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherIncomeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSIncomeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildSupportIncomeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllFosterChild_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFosterChildSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLastNameTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFirstNameTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeDetailEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounterEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildMInitialTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text384English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterAddressEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterPhoneEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterNameEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDHeader_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text384Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddressSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterNameSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNumberSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDHeader_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpanish_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoricallyFreeYesEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHouseHoldIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoricallyFreeNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildYesEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildNoEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReducedPriceEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaseEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label459Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySSNSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramReduced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramIneligible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaiveFoodProgramEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageThreeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeHeader_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumberEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKsIDEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDPIRIDEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumberSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDPIRIDSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKsIDSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeHeader_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHouseHoldIncomeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySizeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckFreeSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckReducedPriceSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckBaseSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label459English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySSNEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
