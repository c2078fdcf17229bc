Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115))
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label11.Top = 1.416667!
        Me.Label11.Width = 3.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1666667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label2.Top = 1.75!
        Me.Label2.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.3333333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your Food Stamps will stay the same until the hearing or the end of your certifica" &
    "tion period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.083333!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.3333333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 1.416667!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.3333333!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 1.75!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.3333333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.083333!
        Me.Label20.Width = 0.1666667!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "If the hearing decision says we are right, you will owe us for any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "extra Cash Aid, Food Stamps o" &
    "r Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 2.541667!
        Me.Label3.Width = 3.875!
        '
        'Label309
        '
        Me.Label309.Height = 0.1666667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.0!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "To let us lower or stop your benefits before the hearing, check below:"
        Me.Label309.Top = 2.875!
        Me.Label309.Width = 4.166667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 3.041667!
        Me.Label23.Width = 1.125!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.333333!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Cash Aid"
        Me.Label4.Top = 3.041667!
        Me.Label4.Width = 0.5833333!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.166667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Food Stamps"
        Me.Label27.Top = 3.041667!
        Me.Label27.Width = 0.8333333!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.25!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child Care"
        Me.Label29.Top = 3.041667!
        Me.Label29.Width = 0.6666667!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "While You Wait for a Hearing Decision for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.Top = 3.333333!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 3.5!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "You do not have to take part in the activities."
        Me.Label32.Top = 3.75!
        Me.Label32.Width = 4.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.3333333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.1666667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "To get those supportive services, you must go to the activity the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county told you to atte" &
    "nd." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 5.166667!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.5!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.1666667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " &
    "decision is not enough to allow you to participate, you can stop going to the act" &
    "ivity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 5.5!
        Me.Label311.Width = 3.791667!
        '
        'Label35
        '
        Me.Label35.Height = 0.3333333!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "*"
        Me.Label35.Top = 5.166667!
        Me.Label35.Width = 0.1666667!
        '
        'Label36
        '
        Me.Label36.Height = 0.5!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 5.5!
        Me.Label36.Width = 0.1666667!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label37.Top = 6.083334!
        Me.Label37.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.3333333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve you" &
    "."
        Me.Label38.Top = 6.25!
        Me.Label38.Width = 3.583333!
        '
        'Label39
        '
        Me.Label39.Height = 0.3333333!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.1666667!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label39.Top = 6.583334!
        Me.Label39.Width = 3.583333!
        '
        'Label40
        '
        Me.Label40.Height = 0.3333333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label40.Tag = ""
        Me.Label40.Text = "*"
        Me.Label40.Top = 6.25!
        Me.Label40.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 6.583334!
        Me.Label41.Width = 0.1666667!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.0!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "OTHER INFORMATION"
        Me.Label42.Top = 7.041667!
        Me.Label42.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0.0!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
        Me.Label312.Top = 7.291667!
        Me.Label312.Width = 2.208333!
        '
        'Label45
        '
        Me.Label45.Height = 0.4583333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 7.291667!
        Me.Label45.Width = 4.041667!
        '
        'Label313
        '
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 0.0!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Child and/or Medical Support:"
        Me.Label313.Top = 7.833333!
        Me.Label313.Width = 1.666667!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Family Planning:"
        Me.Label49.Top = 8.666667!
        Me.Label49.Width = 0.9583333!
        '
        'Label52
        '
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Hearing File:"
        Me.Label52.Top = 9.041667!
        Me.Label52.Width = 0.7916667!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.0!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = "                                                                                                   (W&I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 9.546528!
        Me.Label58.Width = 4.125!
        '
        'Label59
        '
        Me.Label59.Height = 0.3333333!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.0!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by " &
    "the county before this notice."
        Me.Label59.Top = 4.0!
        Me.Label59.Width = 4.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.3333333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.0!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get " &
    "any more payments, even if you go to your activity."
        Me.Label60.Top = 4.416667!
        Me.Label60.Width = 4.0!
        '
        'Label61
        '
        Me.Label61.Height = 0.3333333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in the" &
    " amount and in the way we told you in this notice."
        Me.Label61.Top = 4.833334!
        Me.Label61.Width = 4.0!
        '
        'Label62
        '
        Me.Label62.Height = 0.25!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.25!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "TO ASK FOR A HEARING:"
        Me.Label62.Top = 0.04166673!
        Me.Label62.Width = 3.75!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.416667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Fill out this page."
        Me.Label63.Top = 0.3333334!
        Me.Label63.Width = 3.583333!
        '
        'Label66
        '
        Me.Label66.Height = 0.3333333!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.416667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Make a copy of the front and back of this page for your records.  If you ask, you" &
    "r worker will get you a copy of this page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label66.Top = 0.5!
        Me.Label66.Width = 3.583333!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.416667!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Send or take this page to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label67.Top = 0.8333333!
        Me.Label67.Width = 3.583333!
        '
        'Label68
        '
        Me.Label68.Height = 0.5!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.416667!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call toll free: 1-800-952-5253 or for hearing or speech" &
    " impaired who use TDD, 1-800-952-8349."
        Me.Label68.Top = 1.583333!
        Me.Label68.Width = 3.583333!
        '
        'Label69
        '
        Me.Label69.Height = 0.625!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.25!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = resources.GetString("Label69.Text")
        Me.Label69.Top = 2.125!
        Me.Label69.Width = 3.75!
        '
        'Label72
        '
        Me.Label72.Height = 0.3333333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.25!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone " &
    "with you."
        Me.Label72.Top = 3.333333!
        Me.Label72.Width = 3.75!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.25!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.3333334!
        Me.Label73.Width = 0.1666667!
        '
        'Label74
        '
        Me.Label74.Height = 0.3333333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.25!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "*"
        Me.Label74.Top = 0.5!
        Me.Label74.Width = 0.1666667!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.25!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.8333333!
        Me.Label75.Width = 0.1666667!
        '
        'Label76
        '
        Me.Label76.Height = 0.3333333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.25!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "*"
        Me.Label76.Top = 1.75!
        Me.Label76.Width = 0.1666667!
        '
        'Label78
        '
        Me.Label78.Height = 0.1666667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.25!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "HEARING REQUEST"
        Me.Label78.Top = 3.708333!
        Me.Label78.Width = 3.75!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.25!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "I want a hearing due to an action by the Welfare Department of"
        Me.Label79.Top = 3.916667!
        Me.Label79.Width = 3.75!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 6.958333!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "County about my:"
        Me.Label82.Top = 4.083334!
        Me.Label82.Width = 1.041667!
        '
        'Line83
        '
        Me.Line83.Height = 0.0!
        Me.Line83.Left = 4.25!
        Me.Line83.LineWeight = 0.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 4.25!
        Me.Line83.Width = 2.625!
        Me.Line83.X1 = 4.25!
        Me.Line83.X2 = 6.875!
        Me.Line83.Y1 = 4.25!
        Me.Line83.Y2 = 4.25!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.416667!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Cash Aid"
        Me.Label85.Top = 4.291667!
        Me.Label85.Width = 0.5833333!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.25!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label87.Tag = ""
        Me.Label87.Text = "Food Stamps"
        Me.Label87.Top = 4.291667!
        Me.Label87.Width = 0.8333333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 6.333334!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Medi-Cal"
        Me.Label89.Top = 4.291667!
        Me.Label89.Width = 0.6666667!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.416667!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Other (list)"
        Me.Label91.Top = 4.5!
        Me.Label91.Width = 0.6666667!
        '
        'Line92
        '
        Me.Line92.Height = 0.0!
        Me.Line92.Left = 5.166667!
        Me.Line92.LineWeight = 0.0!
        Me.Line92.Name = "Line92"
        Me.Line92.Tag = ""
        Me.Line92.Top = 4.666667!
        Me.Line92.Width = 2.833333!
        Me.Line92.X1 = 5.166667!
        Me.Line92.X2 = 8.0!
        Me.Line92.Y1 = 4.666667!
        Me.Line92.Y2 = 4.666667!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 4.25!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = "Here's Why:"
        Me.Label93.Top = 4.791667!
        Me.Label93.Width = 0.7916667!
        '
        'Line94
        '
        Me.Line94.Height = 0.0!
        Me.Line94.Left = 5.125!
        Me.Line94.LineWeight = 0.0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 4.958334!
        Me.Line94.Width = 2.875!
        Me.Line94.X1 = 5.125!
        Me.Line94.X2 = 8.0!
        Me.Line94.Y1 = 4.958334!
        Me.Line94.Y2 = 4.958334!
        '
        'Line95
        '
        Me.Line95.Height = 0.0!
        Me.Line95.Left = 4.25!
        Me.Line95.LineWeight = 0.0!
        Me.Line95.Name = "Line95"
        Me.Line95.Tag = ""
        Me.Line95.Top = 5.166667!
        Me.Line95.Width = 3.75!
        Me.Line95.X1 = 4.25!
        Me.Line95.X2 = 8.0!
        Me.Line95.Y1 = 5.166667!
        Me.Line95.Y2 = 5.166667!
        '
        'Line96
        '
        Me.Line96.Height = 0.0!
        Me.Line96.Left = 4.25!
        Me.Line96.LineWeight = 0.0!
        Me.Line96.Name = "Line96"
        Me.Line96.Tag = ""
        Me.Line96.Top = 5.375!
        Me.Line96.Width = 3.75!
        Me.Line96.X1 = 4.25!
        Me.Line96.X2 = 8.0!
        Me.Line96.Y1 = 5.375!
        Me.Line96.Y2 = 5.375!
        '
        'Line97
        '
        Me.Line97.Height = 0.0!
        Me.Line97.Left = 4.25!
        Me.Line97.LineWeight = 0.0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = ""
        Me.Line97.Top = 5.583334!
        Me.Line97.Width = 3.75!
        Me.Line97.X1 = 4.25!
        Me.Line97.X2 = 8.0!
        Me.Line97.Y1 = 5.583334!
        Me.Line97.Y2 = 5.583334!
        '
        'Line98
        '
        Me.Line98.Height = 0.0!
        Me.Line98.Left = 4.25!
        Me.Line98.LineWeight = 0.0!
        Me.Line98.Name = "Line98"
        Me.Line98.Tag = ""
        Me.Line98.Top = 5.791667!
        Me.Line98.Width = 3.75!
        Me.Line98.X1 = 4.25!
        Me.Line98.X2 = 8.0!
        Me.Line98.Y1 = 5.791667!
        Me.Line98.Y2 = 5.791667!
        '
        'Line99
        '
        Me.Line99.Height = 0.0!
        Me.Line99.Left = 4.25!
        Me.Line99.LineWeight = 0.0!
        Me.Line99.Name = "Line99"
        Me.Line99.Tag = ""
        Me.Line99.Top = 6.0!
        Me.Line99.Width = 3.75!
        Me.Line99.X1 = 4.25!
        Me.Line99.X2 = 8.0!
        Me.Line99.Y1 = 6.0!
        Me.Line99.Y2 = 6.0!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 4.416667!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "If you need more space, check here and add a page."
        Me.Label102.Top = 6.041667!
        Me.Label102.Width = 3.583333!
        '
        'Label104
        '
        Me.Label104.Height = 0.3333333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 4.416667!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "I need the state to provide me with an interpreter at no cost to me.  (A relative " &
    "or friend cannot interpret for you at the hearing.)"
        Me.Label104.Top = 6.291667!
        Me.Label104.Width = 3.583333!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 4.416667!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "My language or dialect is:"
        Me.Label105.Top = 6.625!
        Me.Label105.Width = 1.5!
        '
        'Line106
        '
        Me.Line106.Height = 0.0!
        Me.Line106.Left = 5.958334!
        Me.Line106.LineWeight = 0.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.791667!
        Me.Line106.Width = 2.041666!
        Me.Line106.X1 = 5.958334!
        Me.Line106.X2 = 8.0!
        Me.Line106.Y1 = 6.791667!
        Me.Line106.Y2 = 6.791667!
        '
        'Line107
        '
        Me.Line107.Height = 0.0!
        Me.Line107.Left = 4.25!
        Me.Line107.LineWeight = 0.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.875!
        Me.Line107.Width = 3.75!
        Me.Line107.X1 = 4.25!
        Me.Line107.X2 = 8.0!
        Me.Line107.Y1 = 6.875!
        Me.Line107.Y2 = 6.875!
        '
        'Label110
        '
        Me.Label110.Height = 0.125!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.291667!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label110.Tag = ""
        Me.Label110.Text = "BIRTH DATE"
        Me.Label110.Top = 7.125!
        Me.Label110.Width = 1.0!
        '
        'Line111
        '
        Me.Line111.Height = 0.0!
        Me.Line111.Left = 4.25!
        Me.Line111.LineWeight = 0.0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 7.125!
        Me.Line111.Width = 3.75!
        Me.Line111.X1 = 4.25!
        Me.Line111.X2 = 8.0!
        Me.Line111.Y1 = 7.125!
        Me.Line111.Y2 = 7.125!
        '
        'Line112
        '
        Me.Line112.Height = 0.25!
        Me.Line112.Left = 6.75!
        Me.Line112.LineWeight = 0.0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 7.125!
        Me.Line112.Width = 0.0!
        Me.Line112.X1 = 6.75!
        Me.Line112.X2 = 6.75!
        Me.Line112.Y1 = 7.125!
        Me.Line112.Y2 = 7.375!
        '
        'Line113
        '
        Me.Line113.Height = 0.0!
        Me.Line113.Left = 4.25!
        Me.Line113.LineWeight = 0.0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 7.375!
        Me.Line113.Width = 3.75!
        Me.Line113.X1 = 4.25!
        Me.Line113.X2 = 8.0!
        Me.Line113.Y1 = 7.375!
        Me.Line113.Y2 = 7.375!
        '
        'Line114
        '
        Me.Line114.Height = 0.0!
        Me.Line114.Left = 4.25!
        Me.Line114.LineWeight = 0.0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.625!
        Me.Line114.Width = 3.75!
        Me.Line114.X1 = 4.25!
        Me.Line114.X2 = 8.0!
        Me.Line114.Y1 = 7.625!
        Me.Line114.Y2 = 7.625!
        '
        'Line115
        '
        Me.Line115.Height = 0.0!
        Me.Line115.Left = 4.25!
        Me.Line115.LineWeight = 0.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.875!
        Me.Line115.Width = 3.75!
        Me.Line115.X1 = 4.25!
        Me.Line115.X2 = 8.0!
        Me.Line115.Y1 = 7.875!
        Me.Line115.Y2 = 7.875!
        '
        'Line116
        '
        Me.Line116.Height = 0.0!
        Me.Line116.Left = 4.25!
        Me.Line116.LineWeight = 0.0!
        Me.Line116.Name = "Line116"
        Me.Line116.Tag = ""
        Me.Line116.Top = 8.125!
        Me.Line116.Width = 3.75!
        Me.Line116.X1 = 4.25!
        Me.Line116.X2 = 8.0!
        Me.Line116.Y1 = 8.125!
        Me.Line116.Y2 = 8.125!
        '
        'Line117
        '
        Me.Line117.Height = 0.0!
        Me.Line117.Left = 4.25!
        Me.Line117.LineWeight = 0.0!
        Me.Line117.Name = "Line117"
        Me.Line117.Tag = ""
        Me.Line117.Top = 8.375!
        Me.Line117.Width = 3.75!
        Me.Line117.X1 = 4.25!
        Me.Line117.X2 = 8.0!
        Me.Line117.Y1 = 8.375!
        Me.Line117.Y2 = 8.375!
        '
        'Line118
        '
        Me.Line118.Height = 0.25!
        Me.Line118.Left = 6.75!
        Me.Line118.LineWeight = 0.0!
        Me.Line118.Name = "Line118"
        Me.Line118.Tag = ""
        Me.Line118.Top = 8.125!
        Me.Line118.Width = 0.0!
        Me.Line118.X1 = 6.75!
        Me.Line118.X2 = 6.75!
        Me.Line118.Y1 = 8.125!
        Me.Line118.Y2 = 8.375!
        '
        'Line119
        '
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 6.75!
        Me.Line119.LineWeight = 0.0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 7.875!
        Me.Line119.Width = 0.0!
        Me.Line119.X1 = 6.75!
        Me.Line119.X2 = 6.75!
        Me.Line119.Y1 = 7.875!
        Me.Line119.Y2 = 8.125!
        '
        'Label120
        '
        Me.Label120.Height = 0.125!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 6.791667!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label120.Tag = ""
        Me.Label120.Text = "PHONE NUMBER"
        Me.Label120.Top = 7.125!
        Me.Label120.Width = 1.0!
        '
        'Label121
        '
        Me.Label121.Height = 0.125!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.291667!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label121.Tag = ""
        Me.Label121.Text = "STREET ADDRESS"
        Me.Label121.Top = 7.375!
        Me.Label121.Width = 1.0!
        '
        'Label122
        '
        Me.Label122.Height = 0.125!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.291667!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label122.Tag = ""
        Me.Label122.Text = "CITY"
        Me.Label122.Top = 7.625!
        Me.Label122.Width = 1.0!
        '
        'Label123
        '
        Me.Label123.Height = 0.125!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 6.791667!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label123.Tag = ""
        Me.Label123.Text = "STATE"
        Me.Label123.Top = 7.625!
        Me.Label123.Width = 0.3333333!
        '
        'Label124
        '
        Me.Label124.Height = 0.125!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 7.5!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label124.Tag = ""
        Me.Label124.Text = "ZIP CODE"
        Me.Label124.Top = 7.625!
    End Sub

End Class
