Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.TextBox39.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox39.Tag = "Source=FamilyAddress"
        Me.TextBox39.Text = "FamilyAddress1"
        Me.TextBox39.Top = 0.302!
        Me.TextBox39.Width = 1.63!
        Me.TextBox40.CanGrow = False
        Me.TextBox40.DataField = "FamilyAddress2"
        Me.TextBox40.Height = 0.1666667!
        Me.TextBox40.Left = 0.625!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox40.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox40.Text = "FamilyAddress2"
        Me.TextBox40.Top = 0.5311667!
        Me.TextBox40.Width = 1.63!
        Me.txtCityStateZip.CanGrow = False
        Me.txtCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtCityStateZip.DistinctField = ""
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.625!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtCityStateZip.SummaryGroup = ""
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = Nothing
        Me.txtCityStateZip.Top = 0.7603334!
        Me.txtCityStateZip.Width = 1.63!
        Me.Label63.Height = 0.17!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 2.288!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 8pt; font-weight: bold"
        Me.Label63.Text = "Primary SSN:"
        Me.Label63.Top = 0.083!
        Me.Label63.Width = 1.274!
        Me.Label64.Height = 0.17!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.288!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-size: 8pt; font-weight: bold"
        Me.Label64.Text = "Primary Home Phone:"
        Me.Label64.Top = 0.253!
        Me.Label64.Width = 1.402!
        Me.Label65.Height = 0.17!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 2.288!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 8pt; font-weight: bold"
        Me.Label65.Text = "Gender:"
        Me.Label65.Top = 0.8060001!
        Me.Label65.Width = 1.274!
        Me.Label66.Height = 0.17!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.288!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-size: 8pt; font-weight: bold"
        Me.Label66.Text = "Single Parent:"
        Me.Label66.Top = 0.976!
        Me.Label66.Width = 1.274!
        Me.Label69.Height = 0.17!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.288!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-size: 8pt; font-weight: bold"
        Me.Label69.Text = "Ethnicity:"
        Me.Label69.Top = 1.146!
        Me.Label69.Width = 1.274!
        Me.Label70.Height = 0.17!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 2.288!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8pt; font-weight: bold"
        Me.Label70.Text = "Native Language:"
        Me.Label70.Top = 1.316!
        Me.Label70.Width = 1.274!
        Me.Label71.Height = 0.17!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.288!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-size: 8pt; font-weight: bold"
        Me.Label71.Text = "Specialist:"
        Me.Label71.Top = 1.486!
        Me.Label71.Width = 1.274!
        Me.TextBox42.CanGrow = False
        Me.TextBox42.DataField = "PrimarySSNFormatted"
        Me.TextBox42.Height = 0.1666667!
        Me.TextBox42.Left = 3.562!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox42.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox42.Text = "PrimarySSN"
        Me.TextBox42.Top = 0.083!
        Me.TextBox42.Width = 1.17!
        Me.TextBox43.CanGrow = False
        Me.TextBox43.DataField = "PrimaryHomePhoneFormatted"
        Me.TextBox43.Height = 0.1666667!
        Me.TextBox43.Left = 3.562!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox43.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox43.Text = "PrimaryHomePhone"
        Me.TextBox43.Top = 0.2496667!
        Me.TextBox43.Width = 1.17!
        Me.TextBox44.CanGrow = False
        Me.TextBox44.DataField = "PrimaryGender"
        Me.TextBox44.Height = 0.1666667!
        Me.TextBox44.Left = 3.562!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox44.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox44.Text = "PrimaryGender"
        Me.TextBox44.Top = 0.7993335!
        Me.TextBox44.Width = 1.17!
        Me.TextBox45.DataField = "SingleParentDecision"
        Me.TextBox45.Height = 0.1666667!
        Me.TextBox45.Left = 3.562!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox45.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox45.Text = "SingleParent"
        Me.TextBox45.Top = 0.9660002!
        Me.TextBox45.Width = 1.17!
        Me.TextBox46.CanGrow = False
        Me.TextBox46.DataField = "Ethnicity"
        Me.TextBox46.Height = 0.1666667!
        Me.TextBox46.Left = 3.562!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox46.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox46.Text = "PrimaryEthnicity"
        Me.TextBox46.Top = 1.132667!
        Me.TextBox46.Width = 1.17!
        Me.TextBox47.CanGrow = False
        Me.TextBox47.DataField = "NativeLanguage"
        Me.TextBox47.Height = 0.1666667!
        Me.TextBox47.Left = 3.562!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox47.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox47.Text = "PrimaryNativeLanguage"
        Me.TextBox47.Top = 1.299333!
        Me.TextBox47.Width = 1.17!
        Me.TextBox48.CanGrow = False
        Me.TextBox48.DataField = "SpecialistName"
        Me.TextBox48.Height = 0.1666667!
        Me.TextBox48.Left = 3.562!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "SpecialistName"
        Me.TextBox48.Top = 1.466!
        Me.TextBox48.Width = 1.17!
        Me.Label72.Height = 0.17!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.861!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-size: 8pt; font-weight: bold"
        Me.Label72.Text = "First Served:"
        Me.Label72.Top = 0.096!
        Me.Label72.Width = 1.43!
        Me.Label74.Height = 0.17!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.861!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-size: 8pt; font-weight: bold"
        Me.Label74.Text = "Certification Start:"
        Me.Label74.Top = 0.266!
        Me.Label74.Width = 1.43!
        Me.Label75.Height = 0.17!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.861!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-size: 8pt; font-weight: bold"
        Me.Label75.Text = "Certification Stop:"
        Me.Label75.Top = 0.436!
        Me.Label75.Width = 1.43!
        Me.Label77.Height = 0.17!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 4.861!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-size: 8pt; font-weight: bold"
        Me.Label77.Text = "Ineligibility Date:"
        Me.Label77.Top = 0.9760001!
        Me.Label77.Width = 1.43!
        Me.Label78.Height = 0.17!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.861!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-size: 8pt; font-weight: bold"
        Me.Label78.Text = "Cash Aid Term Date:"
        Me.Label78.Top = 1.146!
        Me.Label78.Width = 1.43!
        Me.Label79.Height = 0.17!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.861!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-size: 8pt; font-weight: bold"
        Me.Label79.Text = "Family Income:"
        Me.Label79.Top = 1.316!
        Me.Label79.Width = 1.43!
        Me.TextBox49.CanGrow = False
        Me.TextBox49.DataField = "FirstServedDate"
        Me.TextBox49.Height = 0.1666667!
        Me.TextBox49.Left = 6.291!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = "MM/dd/yyyy"
        Me.TextBox49.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox49.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox49.Text = "FirstServedDate"
        Me.TextBox49.Top = 0.11!
        Me.TextBox49.Width = 1.173!
        Me.TextBox50.CanGrow = False
        Me.TextBox50.DataField = "CertstartDate"
        Me.TextBox50.Height = 0.1666667!
        Me.TextBox50.Left = 6.291!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = "MM/dd/yyyy"
        Me.TextBox50.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox50.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox50.Text = "CertstartDate"
        Me.TextBox50.Top = 0.2763332!
        Me.TextBox50.Width = 1.173!
        Me.TextBox51.CanGrow = False
        Me.TextBox51.DataField = "CertStopDate"
        Me.TextBox51.Height = 0.1666667!
        Me.TextBox51.Left = 6.291!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.OutputFormat = "MM/dd/yyyy"
        Me.TextBox51.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox51.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox51.Text = "CertStopDate"
        Me.TextBox51.Top = 0.443!
        Me.TextBox51.Width = 1.173!
        Me.TextBox53.CanGrow = False
        Me.TextBox53.DataField = "IneligibilityDate"
        Me.TextBox53.Height = 0.1666667!
        Me.TextBox53.Left = 6.291!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.OutputFormat = "MM/dd/yyyy"
        Me.TextBox53.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox53.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox53.Text = "Ineligibilitydate"
        Me.TextBox53.Top = 0.9763335!
        Me.TextBox53.Width = 1.173!
        Me.TextBox54.CanGrow = False
        Me.TextBox54.DataField = "CashAidTermDate"
        Me.TextBox54.Height = 0.1666667!
        Me.TextBox54.Left = 6.291!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.OutputFormat = "MM/dd/yyyy"
        Me.TextBox54.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox54.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox54.Text = "Cashaidtermdate"
        Me.TextBox54.Top = 1.143!
        Me.TextBox54.Width = 1.173!
        Me.TextBox55.CanGrow = False
        Me.TextBox55.DataField = "IncomeTotal"
        Me.TextBox55.Height = 0.1666667!
        Me.TextBox55.Left = 6.291!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.OutputFormat = "$#,##0.00"
        Me.TextBox55.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox55.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox55.Text = "Familyincome"
        Me.TextBox55.Top = 1.309667!
        Me.TextBox55.Width = 1.173!
        Me.Label80.Height = 0.17!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 7.518!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-size: 8pt; font-weight: bold"
        Me.Label80.Text = "Size:"
        Me.Label80.Top = 0.119!
        Me.Label80.Width = 0.4280001!
        Me.Label81.Height = 0.17!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 7.518!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-size: 8pt; font-weight: bold"
        Me.Label81.Text = "Waive Fee:"
        Me.Label81.Top = 0.2889998!
        Me.Label81.Width = 1.138!
        Me.Label82.Height = 0.17!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 7.518!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-size: 8pt; font-weight: bold"
        Me.Label82.Text = "Full Time Fee:"
        Me.Label82.Top = 0.4589999!
        Me.Label82.Width = 1.138!
        Me.Label83.Height = 0.17!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 7.518!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-size: 8pt; font-weight: bold"
        Me.Label83.Text = "Part Time Fee:"
        Me.Label83.Top = 0.6289996!
        Me.Label83.Width = 1.138!
        Me.Label84.Height = 0.17!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 7.518!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-size: 8pt; font-weight: bold"
        Me.Label84.Text = "Fee Effective Date:"
        Me.Label84.Top = 0.7989997!
        Me.Label84.Width = 1.138!
        Me.Label85.Height = 0.17!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 7.518!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-size: 8pt; font-weight: bold"
        Me.Label85.Text = "Prior FT Fee:"
        Me.Label85.Top = 0.9689997!
        Me.Label85.Width = 1.138!
        Me.Label87.Height = 0.17!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 7.518!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-size: 8pt; font-weight: bold"
        Me.Label87.Text = "Prior PT Fee:"
        Me.Label87.Top = 1.139!
        Me.Label87.Width = 1.138!
        Me.TextBox56.CanGrow = False
        Me.TextBox56.DataField = "Size"
        Me.TextBox56.Height = 0.1666667!
        Me.TextBox56.Left = 7.946002!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.OutputFormat = "#,##0"
        Me.TextBox56.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox56.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox56.Text = "familysize"
        Me.TextBox56.Top = 0.119!
        Me.TextBox56.Width = 0.3930011!
        Me.TextBox57.CanGrow = False
        Me.TextBox57.DataField = "WaiveDecision"
        Me.TextBox57.Height = 0.1666667!
        Me.TextBox57.Left = 8.656!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox57.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox57.Text = "WaiveFee"
        Me.TextBox57.Top = 0.286!
        Me.TextBox57.Width = 0.375!
        Me.txtFullTimeFee.CanGrow = False
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.DistinctField = ""
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 8.656!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtFullTimeFee.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtFullTimeFee.SummaryGroup = ""
        Me.txtFullTimeFee.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtFullTimeFee.Text = "CurrentFullTimeFee"
        Me.txtFullTimeFee.Top = 0.4523335!
        Me.txtFullTimeFee.Width = 1.344!
        Me.txtPartTimeFee.CanGrow = False
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.DistinctField = ""
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 8.656!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtPartTimeFee.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtPartTimeFee.SummaryGroup = ""
        Me.txtPartTimeFee.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtPartTimeFee.Text = "CurrentPartTime"
        Me.txtPartTimeFee.Top = 0.6190001!
        Me.txtPartTimeFee.Width = 1.344!
        Me.TextBox60.CanGrow = False
        Me.TextBox60.DataField = "CurrentFeeEffectiveDate"
        Me.TextBox60.Height = 0.1666667!
        Me.TextBox60.Left = 8.656!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.OutputFormat = "MM/dd/yyyy"
        Me.TextBox60.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox60.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox60.Text = "CurrentFeeEffectiveDate"
        Me.TextBox60.Top = 0.7856666!
        Me.TextBox60.Width = 1.344!
        Me.txtPriorFulltimeFee.CanGrow = False
        Me.txtPriorFulltimeFee.DataField = "PriorFulltimeFee"
        Me.txtPriorFulltimeFee.DistinctField = ""
        Me.txtPriorFulltimeFee.Height = 0.1666667!
        Me.txtPriorFulltimeFee.Left = 8.656!
        Me.txtPriorFulltimeFee.Name = "txtPriorFulltimeFee"
        Me.txtPriorFulltimeFee.OutputFormat = "$#,##0.00"
        Me.txtPriorFulltimeFee.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtPriorFulltimeFee.SummaryGroup = ""
        Me.txtPriorFulltimeFee.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtPriorFulltimeFee.Text = "PriorFulltimeFee"
        Me.txtPriorFulltimeFee.Top = 0.9523333!
        Me.txtPriorFulltimeFee.Width = 1.344!
        Me.txtPriorPartTimeFee.CanGrow = False
        Me.txtPriorPartTimeFee.DataField = "PriorPartTImefee"
        Me.txtPriorPartTimeFee.DistinctField = ""
        Me.txtPriorPartTimeFee.Height = 0.1666667!
        Me.txtPriorPartTimeFee.Left = 8.656!
        Me.txtPriorPartTimeFee.Name = "txtPriorPartTimeFee"
        Me.txtPriorPartTimeFee.OutputFormat = "$#,##0.00"
        Me.txtPriorPartTimeFee.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtPriorPartTimeFee.SummaryGroup = ""
        Me.txtPriorPartTimeFee.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtPriorPartTimeFee.Text = "PriorPartTImefee"
        Me.txtPriorPartTimeFee.Top = 1.119!
        Me.txtPriorPartTimeFee.Width = 1.344!
        Me.Label90.Height = 0.17!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 8.383002!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-size: 8pt; font-weight: bold"
        Me.Label90.Text = "Rank:"
        Me.Label90.Top = 0.116!
        Me.Label90.Width = 0.4280001!
        Me.TextBox63.CanGrow = False
        Me.TextBox63.DataField = "Rank"
        Me.TextBox63.Height = 0.1666667!
        Me.TextBox63.Left = 8.811!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.OutputFormat = "#,##0"
        Me.TextBox63.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox63.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox63.Text = "Rank"
        Me.TextBox63.Top = 0.116!
        Me.TextBox63.Width = 0.3930011!
        Me.Label91.Height = 0.17!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 9.204!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-size: 8pt; font-weight: bold"
        Me.Label91.Text = "Perc.:"
        Me.Label91.Top = 0.113!
        Me.Label91.Width = 0.4280001!
        Me.TextBox64.CanGrow = False
        Me.TextBox64.DataField = "Percentile"
        Me.TextBox64.Height = 0.1666667!
        Me.TextBox64.Left = 9.632!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.OutputFormat = "#,##0.00"
        Me.TextBox64.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox64.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox64.Text = "Percentile"
        Me.TextBox64.Top = 0.113!
        Me.TextBox64.Width = 0.3679996!
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "TANFDecision"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 9.625!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox1.Text = "WaiveFee"
        Me.TextBox1.Top = 0.283!
        Me.TextBox1.Width = 0.375!
        Me.Label19.Height = 0.17!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 9.031!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label19.Text = "TANF:"
        Me.Label19.Top = 0.285333!
        Me.Label19.Width = 0.5090008!
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "PrimaryEmailAddress"
        Me.TextBox6.DistinctField = ""
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.625!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox6.SummaryGroup = ""
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Primary Email Address"
        Me.TextBox6.Top = 0.9160001!
        Me.TextBox6.Width = 1.63!
        Me.Label120.Height = 0.17!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 4.861!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-size: 8pt; font-weight: bold"
        Me.Label120.Text = "Term Date:"
        Me.Label120.Top = 0.59!
        Me.Label120.Width = 1.43!
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "FamilyTermDate"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 6.291!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = "MM/dd/yyyy"
        Me.TextBox7.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox7.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox7.Text = "Familytermdate"
        Me.TextBox7.Top = 0.5936669!
        Me.TextBox7.Width = 1.173!
        Me.Label124.Height = 0.17!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 2.288!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-size: 8pt; font-weight: bold"
        Me.Label124.Text = "Primary Mobile Phone:"
        Me.Label124.Top = 0.413!
        Me.Label124.Width = 1.31!
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "PrimaryCellPhone"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 3.562!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox12.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox12.Text = "PrimaryCellPhone"
        Me.TextBox12.Top = 0.416!
        Me.TextBox12.Width = 1.17!
        Me.Label125.Height = 0.17!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 2.288!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-size: 8pt; font-weight: bold"
        Me.Label125.Text = "Preferred Contact:"
        Me.Label125.Top = 0.583!
        Me.Label125.Width = 1.31!
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "PrimaryPreferredContact"
        Me.TextBox13.Height = 0.192!
        Me.TextBox13.Left = 3.562!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox13.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox13.Text = "PrimaryPreferredContact"
        Me.TextBox13.Top = 0.594!
        Me.TextBox13.Width = 1.17!
        Me.Label126.Height = 0.17!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.861!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-size: 8pt; font-weight: bold"
        Me.Label126.Text = "Term Reason:"
        Me.Label126.Top = 0.7460001!
        Me.Label126.Width = 1.43!
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "FamilyTermReason"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 6.312!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = ""
        Me.TextBox14.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font" &
    "-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox14.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox14.Text = "FamilyTermReason"
        Me.TextBox14.Top = 0.749667!
        Me.TextBox14.Width = 1.173!
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.ChildIDHeader.CanShrink = True
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label76, Me.TextBox8, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.ChildInfo, Me.Label116, Me.Label117, Me.Label118, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.ChildID, Me.Line3, Me.Label127, Me.TextBox15})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 1.4286!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        Me.Label76.Height = 0.17!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.625!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-size: 8pt; font-weight: bold"
        Me.Label76.Text = "Child Enrolled Date:"
        Me.Label76.Top = 0.0!
        Me.Label76.Width = 1.43!
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "EnrolledDate"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 6.775!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = "MM/dd/yyyy"
        Me.TextBox8.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" &
    ": right; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "EnrolledDate"
        Me.TextBox8.Top = 0.0003335476!
        Me.TextBox8.Width = 0.9720006!
        Me.Label92.Height = 0.17!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.779!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-size: 8pt; font-weight: bold"
        Me.Label92.Text = "SSN:"
        Me.Label92.Top = 0.0003003851!
        Me.Label92.Width = 1.274!
        Me.Label93.Height = 0.17!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 2.779!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-size: 8pt; font-weight: bold"
        Me.Label93.Text = "BirthDate:"
        Me.Label93.Top = 0.1670004!
        Me.Label93.Width = 1.274!
        Me.Label94.Height = 0.17!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.779!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-size: 8pt; font-weight: bold"
        Me.Label94.Text = "Child Age:"
        Me.Label94.Top = 0.3337004!
        Me.Label94.Width = 1.274!
        Me.Label95.Height = 0.17!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.779!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-size: 8pt; font-weight: bold"
        Me.Label95.Text = "Gender:"
        Me.Label95.Top = 0.5003004!
        Me.Label95.Width = 1.274!
        Me.TextBox65.CanGrow = False
        Me.TextBox65.DataField = "SSNFormatted"
        Me.TextBox65.Height = 0.1666667!
        Me.TextBox65.Left = 4.32!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = "000-00-0000"
        Me.TextBox65.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox65.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox65.Text = "ChildSSN"
        Me.TextBox65.Top = 3.799796E-07!
        Me.TextBox65.Width = 1.058999!
        Me.TextBox66.CanGrow = False
        Me.TextBox66.DataField = "BirthDate"
        Me.TextBox66.Height = 0.1666667!
        Me.TextBox66.Left = 4.32!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.OutputFormat = "MM/dd/yyyy"
        Me.TextBox66.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-w" &
    "eight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox66.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox66.Text = "ChildBirthdate"
        Me.TextBox66.Top = 0.1663337!
        Me.TextBox66.Width = 1.058999!
        Me.TextBox67.CanGrow = False
        Me.TextBox67.DataField = "Childage"
        Me.TextBox67.Height = 0.1666667!
        Me.TextBox67.Left = 4.32!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox67.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox67.Text = "Childage"
        Me.TextBox67.Top = 0.3330004!
        Me.TextBox67.Width = 1.058999!
        Me.TextBox68.CanGrow = False
        Me.TextBox68.DataField = "ChildGender"
        Me.TextBox68.Height = 0.1666667!
        Me.TextBox68.Left = 4.3203!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-w" &
    "eight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox68.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox68.Text = "CHildGender"
        Me.TextBox68.Top = 0.5003004!
        Me.TextBox68.Width = 1.058999!
        Me.Label96.Height = 0.17!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 5.625!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-size: 8pt; font-weight: bold"
        Me.Label96.Text = "Child Term Date:"
        Me.Label96.Top = 0.167!
        Me.Label96.Width = 1.15!
        Me.Label97.Height = 0.17!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 5.625!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-size: 8pt; font-weight: bold"
        Me.Label97.Text = "Protective Svcs.:"
        Me.Label97.Top = 0.504!
        Me.Label97.Width = 1.43!
        Me.Label98.Height = 0.17!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 5.625!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-size: 8pt; font-weight: bold"
        Me.Label98.Text = "LOA:"
        Me.Label98.Top = 0.674!
        Me.Label98.Width = 1.43!
        Me.Label99.Height = 0.17!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 7.82!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-size: 8pt; font-weight: bold"
        Me.Label99.Text = "LOA Start Date:"
        Me.Label99.Top = 0.6769666!
        Me.Label99.Width = 1.115!
        Me.TextBox69.CanGrow = False
        Me.TextBox69.DataField = "ChildTermDate"
        Me.TextBox69.Height = 0.1666667!
        Me.TextBox69.Left = 6.667!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.OutputFormat = "MM/dd/yyyy"
    End Sub
End Class
