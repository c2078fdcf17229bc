Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST111))
        '
        'Label41
        '
        Me.Label41.Width = 0.1666667!
        '
        'Label292
        '
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 4.223!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label292.Tag = ""
        Me.Label292.Text = "OTHER INFORMATION"
        Me.Label292.Top = 2.436!
        Me.Label292.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.2286667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 4.248!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
            " 1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
        Me.Label312.Top = 2.678999!
        Me.Label312.Width = 2.778666!
        '
        'Label313
        '
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 4.265!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
            " 1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Child and/or Medical Support:"
        Me.Label313.Top = 3.596001!
        Me.Label313.Width = 2.058!
        '
        'Label49
        '
        Me.Label49.Height = 0.227667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.248!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
            " 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Family Planning:"
        Me.Label49.Top = 4.988!
        Me.Label49.Width = 1.293!
        '
        'Label52
        '
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.248!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
            " 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Hearing File:"
        Me.Label52.Top = 5.588!
        Me.Label52.Width = 1.021!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.301!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = " (W&I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 6.725667!
        Me.Label58.Width = 3.83!
        '
        'Label59
        '
        Me.Label59.Height = 0.425!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.026!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
            "t: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by " &
            "the county before this notice."
        Me.Label59.Top = 6.217!
        Me.Label59.Width = 4.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.5409997!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.042!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get " &
            "any more payments, even if you go to your activity."
        Me.Label60.Top = 6.726!
        Me.Label60.Width = 4.0!
        '
        'Label61
        '
        Me.Label61.Height = 0.5080003!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.026!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in th" &
            "e amount and in the way we told you in this notice."
        Me.Label61.Top = 7.401!
        Me.Label61.Width = 4.0!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 1.727!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox6"
        Me.CheckBox10.Top = 4.533999!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 2.866!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox7"
        Me.CheckBox11.Top = 4.533999!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 1.727!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox8"
        Me.CheckBox12.Top = 4.800001!
        Me.CheckBox12.Width = 0.1806!
        '
        'Label37
        '
        Me.Label37.Height = 0.1569998!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.684!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" &
            "n: underline; ddo-char-set: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "before"
        Me.Label37.Top = 1.75!
        Me.Label37.Width = 0.608!
        '
        'Label12
        '
        Me.Label12.Height = 0.5!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.01799989!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "*"
        Me.Label12.Top = 7.909!
        Me.Label12.Width = 0.1666667!
        '
        'Label24
        '
        Me.Label24.Height = 0.3333333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label24.Tag = ""
        Me.Label24.Text = "*"
        Me.Label24.Top = 2.971!
        Me.Label24.Width = 0.1666667!
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label281, Me.CheckBox9, Me.Label57, Me.txtEffectiveDate, Me.TextBox7, Me.txtPrimaryParentCityStateZip, Me.Label277, Me.Label43, Me.TextBox6, Me.Label318, Me.Label244, Me.Label271, Me.Label275, Me.Label279, Me.Label289, Me.Label291, Me.Label328, Me.Label332, Me.CheckBox7, Me.CheckBox16, Me.CheckBox8, Me.CheckBox19, Me.CheckBox18, Me.CheckBox17, Me.CheckBox3, Me.CheckBox5, Me.Label10, Me.Label321, Me.Label15, Me.Label47, Me.Label51, Me.Label53, Me.CheckBox25, Me.Label56, Me.CheckBox26, Me.TextBox1, Me.TextBox4, Me.TextBox8, Me.TextBox9, Me.Label315, Me.Label0, Me.Label2, Me.Line3, Me.Line5, Me.Label6, Me.Line7, Me.Line9, Me.Label14, Me.Label16, Me.Label21, Me.Label25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Text295, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Text236, Me.txtPrimaryParentAddress, Me.Line298, Me.Label302, Me.Label303, Me.Label327, Me.Line328, Me.Label300, Me.Text335, Me.Label4, Me.Label301, Me.Line15, Me.Line17, Me.Line53, Me.Line44, Me.Line45, Me.Label22, Me.Line2, Me.Line8, Me.Line19})
        Me.Header1.Height = 9.520333!
        Me.Header1.Name = "Header1"
        '
        'Label281
        '
        Me.Label281.Height = 0.7739995!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 4.075034!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "     Your license-exempt child care provider," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "    ___________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "had their application for TrustLine denied, closed, or revoked."
        Me.Label281.Top = 4.756833!
        Me.Label281.Width = 3.874001!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "NotWTWApprovedParent"
        Me.CheckBox9.Height = 0.125!
        Me.CheckBox9.Left = 3.275252E-05!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.Top = 5.460868!
        Me.CheckBox9.Width = 0.1806!
        '
        'Label57
        '
        Me.Label57.Height = 0.1969998!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 5.014034!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Name of Provider"
        Me.Label57.Top = 5.087833!
        Me.Label57.Width = 1.22!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1458333!
        Me.txtEffectiveDate.Left = 0.893!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 3.575!
        Me.txtEffectiveDate.Width = 0.9840001!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "TrustLineDeniedProvider"
        Me.TextBox7.Height = 0.2058332!
        Me.TextBox7.Left = 4.313034!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
            ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderName"
        Me.TextBox7.Top = 4.881833!
        Me.TextBox7.Width = 3.028!
        '
        'txtPrimaryParentCityStateZip
        '
        Me.txtPrimaryParentCityStateZip.DataField = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.HyperLink = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Left = 0.3333334!
        Me.txtPrimaryParentCityStateZip.Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
            "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentCityStateZip.Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        Me.txtPrimaryParentCityStateZip.Top = 2.583666!
        Me.txtPrimaryParentCityStateZip.Width = 3.625!
        '
        'Label277
        '
        Me.Label277.Height = 1.060998!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.06699944!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "     You did not provide the proof that we asked" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "you to give us on ______________________ that shows " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your aided child age 13 or old" &
            "er has a physical or mental condition."
        Me.Label277.Top = 7.139003!
        Me.Label277.Width = 3.708333!
        '
        'Label43
        '
        Me.Label43.Height = 1.083!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.019!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 8.302!
        Me.Label43.Width = 3.708333!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ChildSpecialNeedProofRequestDate"
        Me.TextBox6.Height = 0.1458333!
        Me.TextBox6.Left = 1.208!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ChildSpecialNeedProofRequestDate"
        Me.TextBox6.Top = 7.317!
        Me.TextBox6.Width = 1.6!
        '
        'Label318
        '
        Me.Label318.Height = 1.058333!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.058!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Starting on ________________ the child care " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "for _______________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is denied ."
        Me.Label318.Top = 3.575!
        Me.Label318.Width = 3.749666!
        '
        'Label244
        '
        Me.Label244.Height = 0.2083333!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.04699943!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-align" &
            ": left; ddo-char-set: 0"
        Me.Label244.Tag = ""
        Me.Label244.Text = "HERE'S WHY WE ARE DENYING YOUR REQUEST:"
        Me.Label244.Top = 4.463!
        Me.Label244.Width = 3.75!
        '
        'Label271
        '
        Me.Label271.Height = 0.5988333!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 4.084!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label271.Tag = ""
        Me.Label271.Text = "     You are exempt from Welfare-to-Work, are not currently participating in any a" &
            "ctivity, and do not intend to participate at this time."
        Me.Label271.Top = 4.063!
        Me.Label271.Width = 3.71875!
        '
        'Label275
        '
        Me.Label275.Height = 0.7093332!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = -2.328306E-10!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label275.Tag = ""
        Me.Label275.Text = "     Your child___________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  is 13 years old or o" &
            "lder and is not disabled or under court supervision."
        Me.Label275.Top = 6.321667!
        Me.Label275.Width = 3.708333!
        '
        'Label279
        '
        Me.Label279.Height = 0.6799991!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.07099944!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "     The child care provider is your child’s parent, legal guardian, or a member o" &
            "f your CalWORKs/Cal-Learn assistance unit."
        Me.Label279.Top = 8.369!
        Me.Label279.Width = 3.708333!
        '
        'Label289
        '
        Me.Label289.Height = 0.7618669!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 4.079!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "     You  are no longer eligible for post aid child care services because "
        Me.Label289.Top = 6.153!
        Me.Label289.Width = 3.719332!
        '
        'Label291
        '
        Me.Label291.Height = 0.2301663!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 4.052034!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label291.Tag = ""
        Me.Label291.Text = "     Other : ____________________________________"
        Me.Label291.Top = 7.608834!
        Me.Label291.Width = 3.831966!
        '
        'Label328
        '
        Me.Label328.Height = 0.5660002!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.2139994!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label328.Tag = ""
        Me.Label328.Text = "You are already getting the most the county can reimburse based on your area’s chi" &
            "ld care costs, the age of your children, and type of child care provider."
        Me.Label328.Top = 4.776!
        Me.Label328.Width = 3.583!
        '
        'Label332
        '
        Me.Label332.Height = 0.7430002!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 0.214!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left; ddo-char-set: 1"
        Me.Label332.Tag = ""
        Me.Label332.Text = "The child’s other parent is in the home and is able and available to provide care." &
            " This parent is not in an activity or does not have a condition that impairs the" &
            "ir ability to care for the child."
        Me.Label332.Top = 5.41!
        Me.Label332.Width = 3.565!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "OverAgeLimit"
        Me.CheckBox7.Height = 0.125!
        Me.CheckBox7.Left = 3.333378E-05!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.Top = 6.342467!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NoChildSpecialNeedProof"
        Me.CheckBox16.Height = 0.2276664!
        Me.CheckBox16.Left = 0.06699944!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 7.089001!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "ProviderAsParentGuardian"
        Me.CheckBox8.Height = 0.125!
        Me.CheckBox8.Left = 0.07103277!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.Top = 8.389801!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "TrustLineDenied"
        Me.CheckBox19.Height = 0.125!
        Me.CheckBox19.Left = 4.075034!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Top = 4.756833!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "IneligibleForPostAidChildCare"
        Me.CheckBox18.Height = 0.125!
        Me.CheckBox18.Left = 4.084!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Top = 6.153!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "Other"
        Me.CheckBox17.Height = 0.125!
        Me.CheckBox17.Left = 4.084!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox17.Top = 7.637001!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "NotApprovedCalWORKsProgram"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 4.084!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Top = 4.063!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "OverCountyReimbursement"
        Me.CheckBox5.Height = 0.125!
        Me.CheckBox5.Left = 0.04699943!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.Top = 4.776!
        Me.CheckBox5.Width = 0.1806!
        '
        'Label10
        '
        Me.Label10.Height = 0.1899999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.042!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-align" &
            ": center; text-decoration: underline; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Rules:"
        Me.Label10.Top = 8.281!
        Me.Label10.Width = 0.562!
        '
        'Label321
        '
        Me.Label321.Height = 0.1960004!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.9589999!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" &
            "-set: 0"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Date"
        Me.Label321.Top = 3.721!
        Me.Label321.Width = 0.5985835!
        '
        'Label15
        '
        Me.Label15.Height = 0.1870001!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.156!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" &
            "-set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Name of Child"
        Me.Label15.Top = 4.091001!
        Me.Label15.Width = 1.136!
        '
        'Label47
        '
        Me.Label47.Height = 0.1458333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.9163333!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Name of Child"
        Me.Label47.Top = 6.467667!
        Me.Label47.Width = 2.407666!
        '
        'Label51
        '
        Me.Label51.Height = 0.1458333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 1.584!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Date"
        Me.Label51.Top = 7.481!
        Me.Label51.Width = 0.3229167!
        '
        'Label53
        '
        Me.Label53.Height = 0.5998672!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.098!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "      You have good cause for not participating in your Welfare- to-Work activiti" &
            "es and have chosen not to participate as a volunteer. (See notes)."
        Me.Label53.Top = 7.009!
        Me.Label53.Width = 3.719332!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "NoParticipationInWelfarToWorkActivity"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 4.075!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = "CheckBox18"
        Me.CheckBox25.Top = 7.014!
        Me.CheckBox25.Width = 0.1806!
        '
        'Label56
        '
        Me.Label56.Height = 0.3250005!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.065033!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
            "gn: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "    You did not return completed Health and  Safety forms."
        Me.Label56.Top = 5.772834!
        Me.Label56.Width = 3.71875!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "NoHeathAndSaftyForm"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 4.065067!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = "CheckBox6"
        Me.CheckBox26.Top = 5.793668!
        Me.CheckBox26.Width = 0.1806!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildName"
        Me.TextBox1.Height = 0.1458333!
        Me.TextBox1.Left = 0.268!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-spa" &
            "ce: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ChildName"
        Me.TextBox1.Top = 3.917!
        Me.TextBox1.Width = 2.827!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "OverAgeLimitChildName"
        Me.TextBox4.Height = 0.1458333!
        Me.TextBox4.Left = 0.9159995!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space:" &
            " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "OverAgeLimitChildName"
        Me.TextBox4.Top = 6.322001!
        Me.TextBox4.Width = 2.727666!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "IneligibleForPostAidChildCareReason"
        Me.TextBox8.Height = 0.2918336!
        Me.TextBox8.Left = 4.098!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-size: 7.8pt; font-weight: normal; text-align: left; text-decor" &
            "ation: none; white-space: inherit; ddo-wrap-mode: inherit"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Reason"
        Me.TextBox8.Top = 6.484!
        Me.TextBox8.Width = 3.629!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "OtherDescription"
        Me.TextBox9.Height = 0.202!
        Me.TextBox9.Left = 4.709!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; text-deco" &
            "ration: none; ddo-char-set: 0"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 7.627!
        Me.TextBox9.Width = 3.144!
        '
        'Label315
        '
        Me.Label315.Height = 0.1853333!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 4.476999!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-align" &
            ": left"
        Me.Label315.Tag = ""
        Me.Label315.Text = "State Hearing:"
        Me.Label315.Top = 2.398!
        Me.Label315.Width = 1.155001!
        '
        'Label0
        '
        Me.Label0.Height = 0.2909999!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "NOTICE OF ACTION"
        Me.Label0.Top = 0.292!
        Me.Label0.Width = 3.43!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.808!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align:" &
            " left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Notice Date:"
        Me.Label2.Top = 0.5420002!
        Me.Label2.Width = 1.192!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 5.041666!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.6979167!
        Me.Line3.Width = 2.75!
        Me.Line3.X1 = 5.041666!
        Me.Line3.X2 = 7.791666!
        Me.Line3.Y1 = 0.6979167!
        Me.Line3.Y2 = 0.6979167!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 5.041666!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.8645833!
        Me.Line5.Width = 2.75!
        Me.Line5.X1 = 5.041666!
        Me.Line5.X2 = 7.791666!
        Me.Line5.Y1 = 0.8645833!
        Me.Line5.Y2 = 0.8645833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.808!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align:" &
            " left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Case  Number:"
        Me.Label6.Top = 0.875!
        Me.Label6.Width = 1.192!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 5.041666!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.03125!
        Me.Line7.Width = 2.75!
        Me.Line7.X1 = 5.041666!
        Me.Line7.X2 = 7.791666!
        Me.Line7.Y1 = 1.03125!
        Me.Line7.Y2 = 1.03125!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 5.041666!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.208333!
        Me.Line9.Width = 2.75!
        Me.Line9.X1 = 5.041666!
        Me.Line9.X2 = 7.791666!
        Me.Line9.Y1 = 1.208333!
        Me.Line9.Y2 = 1.208333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1670001!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.808!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align:" &
            " left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Telephone Number:"
        Me.Label14.Top = 1.375!
        Me.Label14.Width = 1.192!
        '
        'Label16
        '
        Me.Label16.Height = 0.2290001!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.808!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align:" &
            " left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Address:"
        Me.Label16.Top = 1.521!
        Me.Label16.Width = 1.192!
        '
        'Label21
        '
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.416999!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align:" &
            " left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Questions?  Ask your Worker."
        Me.Label21.Top = 2.19!
        Me.Label21.Width = 2.833333!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.125!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 1.792!
        Me.Label25.Width = 1.166667!
        '
        'Line26
        '
        Me.Line26.Height = 0.291666!
        Me.Line26.Left = 0.2916667!
        Me.Line26.LineWeight = 0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 2.042!
        Me.Line26.Width = 0!
        Me.Line26.X1 = 0.2916667!
        Me.Line26.X2 = 0.2916667!
        Me.Line26.Y1 = 2.042!
        Me.Line26.Y2 = 2.333666!
        '
        'Line27
        '
        Me.Line27.Height = 0!
        Me.Line27.Left = 0.2916667!
        Me.Line27.LineWeight = 0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 2.042!
        Me.Line27.Width = 0.2916663!
        Me.Line27.X1 = 0.2916667!
        Me.Line27.X2 = 0.583333!
        Me.Line27.Y1 = 2.042!
        Me.Line27.Y2 = 2.042!
        '
        'Line28
        '
        Me.Line28.Height = 0.291666!
        Me.Line28.Left = 0.2916667!
        Me.Line28.LineWeight = 0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 2.542!
        Me.Line28.Width = 0!
        Me.Line28.X1 = 0.2916667!
        Me.Line28.X2 = 0.2916667!
        Me.Line28.Y1 = 2.542!
        Me.Line28.Y2 = 2.833666!
        '
        'Line29
        '
        Me.Line29.Height = 0!
        Me.Line29.Left = 0.2916667!
        Me.Line29.LineWeight = 0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 2.82325!
        Me.Line29.Width = 0.2916663!
        Me.Line29.X1 = 0.2916667!
        Me.Line29.X2 = 0.583333!
        Me.Line29.Y1 = 2.82325!
        Me.Line29.Y2 = 2.82325!
        '
        'Line30
        '
        Me.Line30.Height = 0.291666!
        Me.Line30.Left = 4.0!
        Me.Line30.LineWeight = 0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 2.532!
        Me.Line30.Width = 0!
        Me.Line30.X1 = 4.0!
        Me.Line30.X2 = 4.0!
        Me.Line30.Y1 = 2.532!
        Me.Line30.Y2 = 2.823666!
        '
        'Line31
        '
        Me.Line31.Height = 0!
        Me.Line31.Left = 3.708333!
        Me.Line31.LineWeight = 0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 2.82325!
        Me.Line31.Width = 0.291667!
        Me.Line31.X1 = 3.708333!
        Me.Line31.X2 = 4.0!
        Me.Line31.Y1 = 2.82325!
        Me.Line31.Y2 = 2.82325!
        '
        'Line32
        '
        Me.Line32.Height = 0.291666!
        Me.Line32.Left = 4.0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.042!
        Me.Line32.Width = 0!
        Me.Line32.X1 = 4.0!
        Me.Line32.X2 = 4.0!
        Me.Line32.Y1 = 2.042!
        Me.Line32.Y2 = 2.333666!
        '
        'Line33
        '
        Me.Line33.Height = 0!
        Me.Line33.Left = 3.708333!
        Me.Line33.LineWeight = 0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 2.042!
        Me.Line33.Width = 0.291667!
        Me.Line33.X1 = 3.708333!
        Me.Line33.X2 = 4.0!
        Me.Line33.Y1 = 2.042!
        Me.Line33.Y2 = 2.042!
        '
        'Text295
        '
        Me.Text295.DataField = "NOADate"
        Me.Text295.Height = 0.1673335!
        Me.Text295.Left = 5.083333!
        Me.Text295.Name = "Text295"
        Me.Text295.OutputFormat = resources.GetString("Text295.OutputFormat")
        Me.Text295.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
            " 1"
        Me.Text295.Tag = ""
        Me.Text295.Text = "NOADate"
        Me.Text295.Top = 0.5416666!
        Me.Text295.Width = 2.583333!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666668!
        Me.txtPrimaryParentName.Left = 5.083333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
            ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.7083333!
        Me.txtPrimaryParentName.Width = 2.583333!

    End Sub
End Class
