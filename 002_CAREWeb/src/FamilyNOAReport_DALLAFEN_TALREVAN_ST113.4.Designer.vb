Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST113))
        '
        'Label312
        '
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
        Me.Label58.Text = "                                                                                                   (W&" &
    "I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.Label62.Left = 4.250001!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "TO ASK FOR A HEARING:"
        Me.Label62.Top = 0.04166674!
        Me.Label62.Width = 3.749999!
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
        Me.Label66.Text = "Make a copy of the front and back of this page for your records.  If you ask, your" &
    " worker will get you a copy of this page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.Label68.Text = "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call toll free: 1-800-952-5253 or for hearing or speech impaired who use TDD, 1-8" &
    "00-952-8349."
        Me.Label68.Top = 1.583333!
        Me.Label68.Width = 3.583333!
        '
        'Label69
        '
        Me.Label69.Height = 0.625!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.250001!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = resources.GetString("Label69.Text")
        Me.Label69.Top = 2.125!
        Me.Label69.Width = 3.749999!
        '
        'Label72
        '
        Me.Label72.Height = 0.3333333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.250001!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone " &
    "with you."
        Me.Label72.Top = 3.333333!
        Me.Label72.Width = 3.761!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.250001!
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
        Me.Label74.Left = 4.250001!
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
        Me.Label75.Left = 4.250001!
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
        Me.Label76.Left = 4.250001!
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
        Me.Label78.Left = 4.250001!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "HEARING REQUEST"
        Me.Label78.Top = 3.708333!
        Me.Label78.Width = 3.749999!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.250001!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "I want a hearing due to an action by the Welfare Department of"
        Me.Label79.Top = 3.916667!
        Me.Label79.Width = 3.749999!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 6.928!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "County about my:"
        Me.Label82.Top = 4.083!
        Me.Label82.Width = 1.072!
        '
        'Line83
        '
        Me.Line83.Height = 0.0!
        Me.Line83.Left = 4.250001!
        Me.Line83.LineWeight = 0.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 4.25!
        Me.Line83.Width = 2.625!
        Me.Line83.X1 = 4.250001!
        Me.Line83.X2 = 6.875001!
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
        Me.Label87.Left = 5.250001!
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
        Me.Label93.Left = 4.250001!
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
        Me.Line94.Left = 5.125001!
        Me.Line94.LineWeight = 0.0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 4.958334!
        Me.Line94.Width = 2.874999!
        Me.Line94.X1 = 5.125001!
        Me.Line94.X2 = 8.0!
        Me.Line94.Y1 = 4.958334!
        Me.Line94.Y2 = 4.958334!
        '
        'Line95
        '
        Me.Line95.Height = 0.0!
        Me.Line95.Left = 4.250001!
        Me.Line95.LineWeight = 0.0!
        Me.Line95.Name = "Line95"
        Me.Line95.Tag = ""
        Me.Line95.Top = 5.166667!
        Me.Line95.Width = 3.749999!
        Me.Line95.X1 = 4.250001!
        Me.Line95.X2 = 8.0!
        Me.Line95.Y1 = 5.166667!
        Me.Line95.Y2 = 5.166667!
        '
        'Line96
        '
        Me.Line96.Height = 0.0!
        Me.Line96.Left = 4.250001!
        Me.Line96.LineWeight = 0.0!
        Me.Line96.Name = "Line96"
        Me.Line96.Tag = ""
        Me.Line96.Top = 5.375!
        Me.Line96.Width = 3.749999!
        Me.Line96.X1 = 4.250001!
        Me.Line96.X2 = 8.0!
        Me.Line96.Y1 = 5.375!
        Me.Line96.Y2 = 5.375!
        '
        'Line97
        '
        Me.Line97.Height = 0.0!
        Me.Line97.Left = 4.250001!
        Me.Line97.LineWeight = 0.0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = ""
        Me.Line97.Top = 5.583334!
        Me.Line97.Width = 3.749999!
        Me.Line97.X1 = 4.250001!
        Me.Line97.X2 = 8.0!
        Me.Line97.Y1 = 5.583334!
        Me.Line97.Y2 = 5.583334!
        '
        'Line98
        '
        Me.Line98.Height = 0.0!
        Me.Line98.Left = 4.250001!
        Me.Line98.LineWeight = 0.0!
        Me.Line98.Name = "Line98"
        Me.Line98.Tag = ""
        Me.Line98.Top = 5.791667!
        Me.Line98.Width = 3.749999!
        Me.Line98.X1 = 4.250001!
        Me.Line98.X2 = 8.0!
        Me.Line98.Y1 = 5.791667!
        Me.Line98.Y2 = 5.791667!
        '
        'Line99
        '
        Me.Line99.Height = 0.0!
        Me.Line99.Left = 4.250001!
        Me.Line99.LineWeight = 0.0!
        Me.Line99.Name = "Line99"
        Me.Line99.Tag = ""
        Me.Line99.Top = 6.0!
        Me.Line99.Width = 3.749999!
        Me.Line99.X1 = 4.250001!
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
        Me.Label104.Top = 6.282667!
        Me.Label104.Width = 3.583333!
        '
        'Label105
        '
        Me.Label105.Height = 0.2079999!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 4.417!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "My language or dialect is:"
        Me.Label105.Top = 6.605!
        Me.Label105.Width = 1.5!
        '
        'Line106
        '
        Me.Line106.Height = 0.0!
        Me.Line106.Left = 5.958!
        Me.Line106.LineWeight = 0.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.762!
        Me.Line106.Width = 2.042!
        Me.Line106.X1 = 5.958!
        Me.Line106.X2 = 8.0!
        Me.Line106.Y1 = 6.762!
        Me.Line106.Y2 = 6.762!
        '
        'Line107
        '
        Me.Line107.Height = 0.0!
        Me.Line107.Left = 4.250001!
        Me.Line107.LineWeight = 0.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.875!
        Me.Line107.Width = 3.749999!
        Me.Line107.X1 = 4.250001!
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
        Me.Line111.Left = 4.250001!
        Me.Line111.LineWeight = 0.0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 7.125!
        Me.Line111.Width = 3.749999!
        Me.Line111.X1 = 4.250001!
        Me.Line111.X2 = 8.0!
        Me.Line111.Y1 = 7.125!
        Me.Line111.Y2 = 7.125!
        '
        'Line112
        '
        Me.Line112.Height = 0.25!
        Me.Line112.Left = 6.750001!
        Me.Line112.LineWeight = 0.0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 7.125!
        Me.Line112.Width = 0.0!
        Me.Line112.X1 = 6.750001!
        Me.Line112.X2 = 6.750001!
        Me.Line112.Y1 = 7.125!
        Me.Line112.Y2 = 7.375!
        '
        'Line113
        '
        Me.Line113.Height = 0.0!
        Me.Line113.Left = 4.250001!
        Me.Line113.LineWeight = 0.0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 7.375!
        Me.Line113.Width = 3.749999!
        Me.Line113.X1 = 4.250001!
        Me.Line113.X2 = 8.0!
        Me.Line113.Y1 = 7.375!
        Me.Line113.Y2 = 7.375!
        '
        'Line114
        '
        Me.Line114.Height = 0.0!
        Me.Line114.Left = 4.250001!
        Me.Line114.LineWeight = 0.0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.625!
        Me.Line114.Width = 3.749999!
        Me.Line114.X1 = 4.250001!
        Me.Line114.X2 = 8.0!
        Me.Line114.Y1 = 7.625!
        Me.Line114.Y2 = 7.625!
        '
        'Line115
        '
        Me.Line115.Height = 0.0!
        Me.Line115.Left = 4.250001!
        Me.Line115.LineWeight = 0.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.875!
        Me.Line115.Width = 3.749999!
        Me.Line115.X1 = 4.250001!
        Me.Line115.X2 = 8.0!
        Me.Line115.Y1 = 7.875!
        Me.Line115.Y2 = 7.875!
        '
        'Line116
        '
        Me.Line116.Height = 0.0!
        Me.Line116.Left = 4.250001!
        Me.Line116.LineWeight = 0.0!
        Me.Line116.Name = "Line116"
        Me.Line116.Tag = ""
        Me.Line116.Top = 8.125!
        Me.Line116.Width = 3.749999!
        Me.Line116.X1 = 4.250001!
        Me.Line116.X2 = 8.0!
        Me.Line116.Y1 = 8.125!
        Me.Line116.Y2 = 8.125!
        '
        'Line117
        '
        Me.Line117.Height = 0.0!
        Me.Line117.Left = 4.250001!
        Me.Line117.LineWeight = 0.0!
        Me.Line117.Name = "Line117"
        Me.Line117.Tag = ""
        Me.Line117.Top = 8.375!
        Me.Line117.Width = 3.749999!
        Me.Line117.X1 = 4.250001!
        Me.Line117.X2 = 8.0!
        Me.Line117.Y1 = 8.375!
        Me.Line117.Y2 = 8.375!
        '
        'Line118
        '
        Me.Line118.Height = 0.25!
        Me.Line118.Left = 6.750001!
        Me.Line118.LineWeight = 0.0!
        Me.Line118.Name = "Line118"
        Me.Line118.Tag = ""
        Me.Line118.Top = 8.125!
        Me.Line118.Width = 0.0!
        Me.Line118.X1 = 6.750001!
        Me.Line118.X2 = 6.750001!
        Me.Line118.Y1 = 8.125!
        Me.Line118.Y2 = 8.375!
        '
        'Line119
        '
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 6.750001!
        Me.Line119.LineWeight = 0.0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 7.875!
        Me.Line119.Width = 0.0!
        Me.Line119.X1 = 6.750001!
        Me.Line119.X2 = 6.750001!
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
        Me.Label124.Left = 7.47!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label124.Tag = ""
        Me.Label124.Text = "ZIP CODE"
        Me.Label124.Top = 7.625!
        Me.Label124.Width = 0.53!
        '
        'Label125
        '
        Me.Label125.Height = 0.125!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 4.291667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "SIGNATURE"
        Me.Label125.Top = 7.875!
        Me.Label125.Width = 1.0!
        '
        'Label126
        '
        Me.Label126.Height = 0.125!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.291667!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = "NAME OF PERSON COMPLETING THIS FORM"
        Me.Label126.Top = 8.125!
        Me.Label126.Width = 2.187333!
        '
        'Label127
        '
        Me.Label127.Height = 0.125!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 6.791667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "DATE"
        Me.Label127.Top = 7.875!
        Me.Label127.Width = 1.0!
        '
        'Label128
        '
        Me.Label128.Height = 0.125!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 6.791667!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label128.Tag = ""
        Me.Label128.Text = "PHONE NUMBER"
        Me.Label128.Top = 8.125!
        Me.Label128.Width = 1.0!
        '
        'Label131
        '
        Me.Label131.Height = 0.625!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.416667!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 8.416667!
        Me.Label131.Width = 3.583333!
        '
        'Label132
        '
        Me.Label132.Height = 0.125!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.291667!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "NAME"
        Me.Label132.Top = 9.083333!
        Me.Label132.Width = 1.0!
        '
        'Line133
        '
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 4.250001!
        Me.Line133.LineWeight = 0.0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 9.083333!
        Me.Line133.Width = 3.749999!
        Me.Line133.X1 = 4.250001!
        Me.Line133.X2 = 8.0!
        Me.Line133.Y1 = 9.083333!
        Me.Line133.Y2 = 9.083333!
        '
        'Line134
        '
        Me.Line134.Height = 0.25!
        Me.Line134.Left = 6.750001!
        Me.Line134.LineWeight = 0.0!
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 9.083333!
        Me.Line134.Width = 0.0!
        Me.Line134.X1 = 6.750001!
        Me.Line134.X2 = 6.750001!
        Me.Line134.Y1 = 9.083333!
        Me.Line134.Y2 = 9.333333!
        '
        'Line135
        '
        Me.Line135.Height = 0.0!
        Me.Line135.Left = 4.250001!
        Me.Line135.LineWeight = 0.0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 9.333333!
        Me.Line135.Width = 3.749999!
        Me.Line135.X1 = 4.250001!
        Me.Line135.X2 = 8.0!
        Me.Line135.Y1 = 9.333333!
        Me.Line135.Y2 = 9.333333!
        '
        'Line136
        '
        Me.Line136.Height = 0.0!
        Me.Line136.Left = 4.250001!
        Me.Line136.LineWeight = 0.0!
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 9.583333!
        Me.Line136.Width = 3.749999!
        Me.Line136.X1 = 4.250001!
        Me.Line136.X2 = 8.0!
        Me.Line136.Y1 = 9.583333!
        Me.Line136.Y2 = 9.583333!
        '
        'Label137
        '
        Me.Label137.Height = 0.125!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 6.791667!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "PHONE NUMBER"
        Me.Label137.Top = 9.083333!
        Me.Label137.Width = 1.0!
        '
        'Label138
        '
        Me.Label138.Height = 0.125!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 4.291667!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label138.Tag = ""
        Me.Label138.Text = "STREET ADDRESS"
        Me.Label138.Top = 9.333333!
        Me.Label138.Width = 1.0!
        '
        'Label139
        '
        Me.Label139.Height = 0.125!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 4.291667!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label139.Tag = ""
        Me.Label139.Text = "CITY"
        Me.Label139.Top = 9.583333!
        Me.Label139.Width = 1.0!
        '
        'Label140
        '
        Me.Label140.Height = 0.125!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 6.791667!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label140.Tag = ""
        Me.Label140.Text = "STATE"
        Me.Label140.Top = 9.583333!
        Me.Label140.Width = 0.3333333!
        '
        'Label141
        '
        Me.Label141.Height = 0.125!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 7.47!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "ZIP CODE"
        Me.Label141.Top = 9.583!
        Me.Label141.Width = 0.53!
        '
        'Line142
        '
        Me.Line142.Height = 0.0!
        Me.Line142.Left = 4.250001!
        Me.Line142.LineWeight = 0.0!
        Me.Line142.Name = "Line142"
        Me.Line142.Tag = ""
        Me.Line142.Top = 9.833333!
        Me.Line142.Width = 3.749999!
        Me.Line142.X1 = 4.250001!
        Me.Line142.X2 = 8.0!
        Me.Line142.Y1 = 9.833333!
        Me.Line142.Y2 = 9.833333!
        '
        'txtHearingAddress1
        '
        Me.txtHearingAddress1.CanGrow = False
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 4.500001!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1.041667!
        Me.txtHearingAddress1.Width = 3.499999!
        '
        'txtHearingAddress2
        '
        Me.txtHearingAddress2.CanGrow = False
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 4.500001!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.208333!
        Me.txtHearingAddress2.Width = 3.499999!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 4.500001!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 1.375!
        Me.txtHearingCityStateZipCode.Width = 3.499999!
        '
        'txtLocalLegalAidAddress1
        '
        Me.txtLocalLegalAidAddress1.CanGrow = False
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 4.500001!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 2.792!
        Me.txtLocalLegalAidAddress1.Width = 3.499999!
        '
        'txtLocalLegalAidAddress
        '
        Me.txtLocalLegalAidAddress.CanGrow = False
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 4.500001!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 2.958333!
        Me.txtLocalLegalAidAddress.Width = 3.499999!
        '
        'txtLocalLegalAidCityStateZipCode
        '
        Me.txtLocalLegalAidCityStateZipCode.CanGrow = False
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 4.500001!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])"
        Me.txtLocalLegalAidCityStateZipCode.Top = 3.125!
        Me.txtLocalLegalAidCityStateZipCode.Width = 3.499999!
        '
        'Label314
        '
        Me.Label314.Height = 0.125!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 0.0!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "NA BACK 9"
        Me.Label314.Top = 10.04167!
        Me.Label314.Width = 0.5!
        '
        'Label13
        '
        Me.Label13.Height = 0.125!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5000001!
        Me.Label13.Name = "Label13"
    End Sub
End Class
