Partial Public Class FamilyNOAReport_ZENROVEX_Default_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.txtAppealsContact.Top = 8.776!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.989!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 9.292999!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.979!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 8.408!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.979!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 8.592!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.989!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 9.622!
        Me.TextBox16.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.989!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
            "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 9.474!
        Me.TextBox26.Width = 3.5!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'FamilyNOAReport_ZENROVEX_Default_DelinquentFees
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label370,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label414,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label371,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label157,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label158,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label169,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label176,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtEffectiveDateActions,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label205,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label206,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label207,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label208,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label209,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label210,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStreetAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrimaryHomePhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label423,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label481,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label482,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label483,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label265,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label266,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSpecialist,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label499,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label506,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label507,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label508,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label545,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label589,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgencyCityStateZip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CityStateZip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgencyPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text621,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrograms,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label656,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label657,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label632,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label635,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label638,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label641,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label644,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label647,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label650,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label653,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label658,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label659,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label662,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label665,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChild8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label668,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDOB8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label671,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label230,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label339,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label341,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label345,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label347,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label443,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label549,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label590,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label591,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label592,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label593,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label594,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label595,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPScDay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DelinqFeesPolicy,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNotice,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtUnpaidFees,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDelinquencyPeriod,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyID_FeeHeader,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtEffectiveDate_FeeHeader,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label227,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NOAText,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label264,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label432,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label425,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label372,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTrackingNumber,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label183,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label198,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label182,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label186,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label489,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label490,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label491,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label492,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chckMail,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GivenDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MailedDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label474,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label277,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label279,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label447,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label448,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label449,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label450,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label451,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label452,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label453,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label389,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label280,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label281,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label283,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label285,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label287,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label288,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label289,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label297,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label300,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label301,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label305,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label306,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label307,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label308,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label309,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text315,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text317,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AppealsContactPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label321,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label322,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label323,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label324,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label325,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label326,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label327,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label328,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text332,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label334,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label365,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label383,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label384,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label385,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label386,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label387,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label388,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label390,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyContact,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label434,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text435,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label454,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label455,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label456,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label457,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label458,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label460,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label461,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label463,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label464,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label465,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label466,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label467,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label468,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label469,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label470,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label471,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label472,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label473,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label475,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label476,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label477,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label478,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label480,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label530,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label531,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label532,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label540,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Text616,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.HearingAgencyZip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AppealsFax,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AppealsEmail,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AppealDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.HearingAgencyStreetAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHearingCityStateZipCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAppealsContact,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHearingPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub

End Class
