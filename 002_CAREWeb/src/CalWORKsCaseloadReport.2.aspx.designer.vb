Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CalWORKsCaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalWORKsCaseloadReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        '
        'Label32
        '
        Me.Label32.Left = 2.319!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 10.2pt; font-weight: bold;"& _ 
            " text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "exclude"
        Me.Label32.Top = 8.724!
        Me.Label32.Width = 0.5140002!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.042!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 6.584334!
        Me.Line2.Width = 7.416!
        Me.Line2.X1 = 0.042!
        Me.Line2.X2 = 7.458!
        Me.Line2.Y1 = 6.584334!
        Me.Line2.Y2 = 6.584334!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.047!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 6.309!
        Me.Line1.Width = 7.416!
        Me.Line1.X1 = 0.047!
        Me.Line1.X2 = 7.463!
        Me.Line1.Y1 = 6.309!
        Me.Line1.Y2 = 6.309!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.042!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 7.703001!
        Me.Line6.Width = 7.416!
        Me.Line6.X1 = 0.042!
        Me.Line6.X2 = 7.458!
        Me.Line6.Y1 = 7.703001!
        Me.Line6.Y2 = 7.703001!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.042!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 8.345333!
        Me.Line11.Width = 7.416!
        Me.Line11.X1 = 0.042!
        Me.Line11.X2 = 7.458!
        Me.Line11.Y1 = 8.345333!
        Me.Line11.Y2 = 8.345333!
        '
        'Line324
        '
        Me.Line324.Height = 0.0!
        Me.Line324.Left = 0.04166667!
        Me.Line324.LineWeight = 0.0!
        Me.Line324.Name = "Line324"
        Me.Line324.Tag = ""
        Me.Line324.Top = 1.791667!
        Me.Line324.Width = 7.416667!
        Me.Line324.X1 = 0.04166667!
        Me.Line324.X2 = 7.458333!
        Me.Line324.Y1 = 1.791667!
        Me.Line324.Y2 = 1.791667!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.042!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 8.553668!
        Me.Line12.Width = 7.416!
        Me.Line12.X1 = 0.042!
        Me.Line12.X2 = 7.458!
        Me.Line12.Y1 = 8.553668!
        Me.Line12.Y2 = 8.553668!
        '
        'Line8
        '
        Me.Line8.Height = 1.479!
        Me.Line8.Left = 6.229!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 9.97!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 6.229!
        Me.Line8.X2 = 6.229!
        Me.Line8.Y1 = 9.97!
        Me.Line8.Y2 = 11.449!
        '
        'Line17
        '
        Me.Line17.Height = 1.479!
        Me.Line17.Left = 7.463!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 9.97!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 7.463!
        Me.Line17.X2 = 7.463!
        Me.Line17.Y1 = 9.97!
        Me.Line17.Y2 = 11.449!
        '
        'Line20
        '
        Me.Line20.Height = 1.479!
        Me.Line20.Left = 5.0!
        Me.Line20.LineWeight = 0.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 9.97!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 5.0!
        Me.Line20.X2 = 5.0!
        Me.Line20.Y1 = 9.97!
        Me.Line20.Y2 = 11.449!
        '
        'Line21
        '
        Me.Line21.Height = 1.479!
        Me.Line21.Left = 3.797!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 9.97!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 3.797!
        Me.Line21.X2 = 3.797!
        Me.Line21.Y1 = 9.97!
        Me.Line21.Y2 = 11.449!
        '
        'Line22
        '
        Me.Line22.Height = 1.479!
        Me.Line22.Left = 0.037!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 9.97!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 0.037!
        Me.Line22.X2 = 0.037!
        Me.Line22.Y1 = 9.97!
        Me.Line22.Y2 = 11.449!
        '
        'Label42
        '
        Me.Label42.Height = 0.1770833!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.083!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
            ""
        Me.Label42.Tag = ""
        Me.Label42.Text = "21."
        Me.Label42.Top = 10.289!
        Me.Label42.Width = 0.2083333!
        '
        'Label43
        '
        Me.Label43.Height = 0.1770833!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.083!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
            ""
        Me.Label43.Tag = ""
        Me.Label43.Text = "22."
        Me.Label43.Top = 10.705!
        Me.Label43.Width = 0.2083333!
        '
        'Label44
        '
        Me.Label44.Height = 0.1770833!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.083!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
            ""
        Me.Label44.Tag = ""
        Me.Label44.Text = "23."
        Me.Label44.Top = 11.105!
        Me.Label44.Width = 0.2083333!
        '
        'Label45
        '
        Me.Label45.Height = 0.34375!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.333!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
            ""
        Me.Label45.Tag = ""
        Me.Label45.Text = "Number of children requiring care from a secondary provider"
        Me.Label45.Top = 10.289!
        Me.Label45.Width = 3.407!
        '
        'Label46
        '
        Me.Label46.Height = 0.34375!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.333!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
            ""
        Me.Label46.Tag = ""
        Me.Label46.Text = "Sum of all days children received care from a secondary provider"
        Me.Label46.Top = 10.705!
        Me.Label46.Width = 3.396!
        '
        'Label47
        '
        Me.Label47.Height = 0.34375!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.333!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
            ""
        Me.Label47.Tag = ""
        Me.Label47.Text = "Total cost associated with paying secondary providers due to the primary provider"& _ 
            "'s closure"
        Me.Label47.Top = 11.105!
        Me.Label47.Width = 3.396!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 0.04700001!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 11.449!
        Me.Line24.Width = 7.416!
        Me.Line24.X1 = 0.04700001!
        Me.Line24.X2 = 7.463!
        Me.Line24.Y1 = 11.449!
        Me.Line24.Y2 = 11.449!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 0.04700001!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 10.633!
        Me.Line25.Width = 7.416!
        Me.Line25.X1 = 0.04700001!
        Me.Line25.X2 = 7.463!
        Me.Line25.Y1 = 10.633!
        Me.Line25.Y2 = 10.633!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.03699994!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 10.228!
        Me.Line27.Width = 7.421!
        Me.Line27.X1 = 0.03699994!
        Me.Line27.X2 = 7.458!
        Me.Line27.Y1 = 10.228!
        Me.Line27.Y2 = 10.228!
        '
        'Line28
        '
        Me.Line28.Height = 0.0!
        Me.Line28.Left = 0.042!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 11.049!
        Me.Line28.Width = 7.421!
        Me.Line28.X1 = 0.042!
        Me.Line28.X2 = 7.463!
        Me.Line28.Y1 = 11.049!
        Me.Line28.Y2 = 11.049!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Stage2SecondaryProviderChildCount"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 3.901!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Stage2SecondaryProviderChildCount"
        Me.TextBox1.Top = 10.289!
        Me.TextBox1.Width = 1.057!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "Stage2SecondaryProviderDayCount"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 3.901!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Stage2SecondaryProviderDayCount"
        Me.TextBox7.Top = 10.705!
        Me.TextBox7.Width = 1.057!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "Stage3SecondaryProviderChildCount"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 5.088!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "Stage3SecondaryProviderChildCount"
        Me.TextBox13.Top = 10.289!
        Me.TextBox13.Width = 1.057!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "Stage3SecondaryProviderDayCount"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 5.088!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "Stage3SecondaryProviderDayCount"
        Me.TextBox14.Top = 10.705!
        Me.TextBox14.Width = 1.057!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "CAPPSecondaryProviderChildCount"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 6.292!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "CAPPSecondaryProviderChildCount"
        Me.TextBox15.Top = 10.289!
        Me.TextBox15.Width = 1.057!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "CAPPSecondaryProviderDayCount"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 6.292!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "CAPPSecondaryProviderDayCount"
        Me.TextBox16.Top = 10.705!
        Me.TextBox16.Width = 1.057!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = false
        Me.TextBox17.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox17.DataField = "Stage2SecondaryProviderPaymentAmount"
        Me.TextBox17.Height = 0.16!
        Me.TextBox17.Left = 3.901!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Stage2SecondaryProviderPaymentAmount"
        Me.TextBox17.Top = 11.105!
        Me.TextBox17.Width = 1.057!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = false
        Me.TextBox18.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox18.DataField = "Stage3SecondaryProviderPaymentAmount"
        Me.TextBox18.Height = 0.16!
        Me.TextBox18.Left = 5.083!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "Stage3SecondaryProviderPaymentAmount"
        Me.TextBox18.Top = 11.105!
        Me.TextBox18.Width = 1.062!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = false
        Me.TextBox19.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox19.DataField = "CAPPSecondaryProviderPaymentAmount"
        Me.TextBox19.Height = 0.16!
        Me.TextBox19.Left = 6.292!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
            "align: center"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "CAPPSecondaryProviderPaymentAmount"
        Me.TextBox19.Top = 11.105!
        Me.TextBox19.Width = 1.041!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.01633358!
        Me.PageFooter.Name = "PageFooter"
        '
        'CalWORKsCaseloadReport
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERe"& _ 
            "ports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCalWorksCaseload]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = false
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.530001!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma"& _ 
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali"& _ 
                    "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1222,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtReportYear,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.HeadQuarteredCounty,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ServiceCounty,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgencyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CalWorksAnalyst,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtReportMonthEnding,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label258,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VendorCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label326,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label325,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label434,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label433,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label432,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label430,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text543,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label415,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label412,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label490,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label569,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label373,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label380,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label374,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label381,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label375,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label382,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label403,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label404,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label405,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label406,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label407,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label408,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label396,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label397,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label398,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label399,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label400,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label401,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label379,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label378,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label377,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label372,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label371,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label370,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text548,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label90,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label369,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label376,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label383,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label384,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label395,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label402,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label409,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label410,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label421,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label422,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label424,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label435,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label438,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label453,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label454,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label495,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label187,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label188,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label189,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label190,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label191,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label192,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label194,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label195,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label196,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label197,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label198,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text496,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text499,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text500,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text515,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text516,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text518,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text519,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text520,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text521,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text522,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text523,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text524,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text525,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text526,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text527,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text528,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text529,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text530,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text531,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text532,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text533,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text534,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text535,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text536,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text537,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text538,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text539,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text541,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text542,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text545,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text546,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text547,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text562,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label566,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text567,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text570,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
        
    End Sub
    
End Class
