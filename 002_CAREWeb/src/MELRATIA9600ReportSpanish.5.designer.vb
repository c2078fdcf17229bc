Partial Public Class MELRATIA9600ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRATIA9600ReportSpanish))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        '
        'Label253
        '
        Me.Label253.Top = 0.45!
        Me.Label253.Width = 0.8020833!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "SectionVIIEligibilityAccepted"
        Me.CheckBox7.Height = 0.177!
        Me.CheckBox7.Left = 0.9580001!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.417!
        Me.CheckBox7.Width = 0.1669999!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "SectionVIIEligibilityDenied"
        Me.CheckBox8.Height = 0.177!
        Me.CheckBox8.Left = 1.74!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0.417!
        Me.CheckBox8.Width = 0.1669999!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.2959999!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageBytes = Nothing
        Me.SignImage.Left = 0!
        Me.SignImage.LineWeight = 4!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.682!
        Me.SignImage.Width = 3.125!
        '
        'txtSignatureDate
        '
        Me.txtSignatureDate.DataField = "SignatureDate"
        Me.txtSignatureDate.DistinctField = ""
        Me.txtSignatureDate.Height = 0.2146667!
        Me.txtSignatureDate.Left = 6.74!
        Me.txtSignatureDate.Name = "txtSignatureDate"
        Me.txtSignatureDate.OutputFormat = "M/d/yyyy"
        Me.txtSignatureDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtSignatureDate.SummaryGroup = ""
        Me.txtSignatureDate.Tag = "SignatureDate"
        Me.txtSignatureDate.Text = "SignatureDate"
        Me.txtSignatureDate.Top = 0.7920001!
        Me.txtSignatureDate.Width = 1.176!
        '
        'MELRATIA9600ReportSpanish
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\jdoe\De"& _ 
    "sktop\CARE2003_512.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9600]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.PrimaryParentEmploymentSchoolHeader)
        Me.Sections.Add(Me.SecondaryParentEmploymentSchoolHeader)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-"& _ 
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Headi"& _ 
            "ng2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCity,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label257,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label259,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryParent,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryParent,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryOtherPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryHomePhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryOtherPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryHomePhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtZipCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFIPSCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtState,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label181,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text182,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCaseNumber,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtInitialServiceDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label236,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label250,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label266,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkInitial,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkRecertification,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label77,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label222,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryParentName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label210,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label211,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label212,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label213,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label214,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label215,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label218,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label220,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label221,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label223,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label225,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label274,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label276,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFTCheckMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label187,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblPTCheckMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label188,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblPartTimeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblSpecificsFTMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label186,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label139,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFTFeeDaily,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label189,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFTFeeHourly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPTFeeDaily,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label190,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPTFeeHourly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRateTypeCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFTFeeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblTypeOfFeeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFTFeeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblPTFeeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblSpecificsPTMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFlatRateMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFullTimeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPTFeeMonthly,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chckFTFee,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chckPTFee,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyFeeType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFTFamilyFeeProjection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPTFamilyFeeProjection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label255,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label167,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label168,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Picture1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Picture2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label246,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblSigClauseSpanish1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblSigClauseSpanish2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label244,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label245,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label247,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label248,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Picture3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtActiveGuard_Yes,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label267,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyIncome,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label172,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label106,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilySize,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label112,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label173,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label174,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label175,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtActiveArmy_No,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtActiveArmy_Yes,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtActiveGuard_No,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblPage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label194,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label94,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label97,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label176,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label177,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label178,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label195,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label196,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label197,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label198,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label199,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCashAidTermDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label200,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStage1Date,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStage3Date,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStage2Date,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtActivity,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDiversion,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label254,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label143,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label142,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label145,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label147,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label148,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label149,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label150,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label151,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label152,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label153,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label154,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label155,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label156,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label157,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label158,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label159,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFirstEnrolled,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTermDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblEffectiveDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyPhoneExtension,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label253,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SignImage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSignatureDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub

End Class
