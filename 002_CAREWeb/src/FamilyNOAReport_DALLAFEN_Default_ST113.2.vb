Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST113))
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "YOUR HEARING RIGHTS"
        Me.Label304.Top = 0.04166669!
        Me.Label304.Width = 2.458333!
        Me.Label305.Height = 0.4330001!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.08400001!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "If you ask for a hearing____________ an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, CalFresh, or Child Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label305.Top = 1.718!
        Me.Label305.Width = 4.166667!
        Me.Label306.Height = 0.3333333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.2506667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label306.Top = 2.151001!
        Me.Label306.Width = 3.5!
        Me.Label307.Height = 0.3333333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.251!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label307.Top = 2.542!
        Me.Label307.Width = 3.5!
        Me.Label17.Height = 0.6250001!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.251!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your CalFresh benefits will stay the same until the hearing or the end of your cer" & _
            "tification period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.939001!
        Me.Label17.Width = 3.5!
        Me.Label308.Height = 0.6049998!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.08400001!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " & _
            "1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any extra Cash Aid," & _
            " CalFresh or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 3.647!
        Me.Label308.Width = 3.875!
        Me.Label309.Height = 0.411!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.08400001!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "                 To let us lower or stop your benefits before the hearing, check bel" & _
            "ow:"
        Me.Label309.Top = 3.986001!
        Me.Label309.Width = 3.908!
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.08400001!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 4.501998!
        Me.Label23.Width = 1.558!
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 2.034!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Cash Aid"
        Me.Label310.Top = 4.501998!
        Me.Label310.Width = 0.9586667!
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.159!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "CalFresh"
        Me.Label27.Top = 4.501998!
        Me.Label27.Width = 0.8333333!
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.039!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child Care"
        Me.Label29.Top = 4.768001!
        Me.Label29.Width = 1.37!
        Me.Label30.Height = 0.2580001!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.08400001!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " & _
            "1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "While You Wait for a Hearing Decision for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.Top = 5.184001!
        Me.Label30.Width = 4.166667!
        Me.Label31.Height = 0.259!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.08400001!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 5.617666!
        Me.Label31.Width = 4.166667!
        Me.Label32.Height = 0.2500002!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.11!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "You do not have to take part in the activities."
        Me.Label32.Top = 5.877!
        Me.Label32.Width = 4.0!
        Me.Label33.Height = 0.5336661!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.2926667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "To get those supportive services, you must go to the activity the county told you " & _
            "to attend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 7.877334!
        Me.Label33.Width = 3.791667!
        Me.Label311.Height = 0.775!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 4.561!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label311.Tag = ""
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " & _
            "decision is not enough to allow you to participate, you can stop going to the ac" & _
            "tivity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 0.1056668!
        Me.Label311.Width = 3.375667!
        Me.Label288.Height = 0.5!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.385!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "*"
        Me.Label288.Top = 0.106!
        Me.Label288.Width = 0.1666667!
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.394!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline; ddo-char-set: 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label35.Top = 1.020999!
        Me.Label35.Width = 3.546!
        Me.Label38.Height = 0.4080001!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.561!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve you" & _
            "."
        Me.Label38.Top = 1.309667!
        Me.Label38.Width = 3.283333!
        Me.Label290.Height = 0.5266671!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 4.561!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label290.Tag = ""
        Me.Label290.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label290.Top = 1.786667!
        Me.Label290.Width = 3.268!
        Me.Label36.Height = 0.3333333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 4.394333!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 1.356!
        Me.Label36.Width = 0.1666667!
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.394333!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 1.786999!
        Me.Label41.Width = 0.1666667!
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 4.307!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label292.Tag = ""
        Me.Label292.Text = "OTHER INFORMATION"
        Me.Label292.Top = 2.404!
        Me.Label292.Width = 3.633!
        Me.Label312.Height = 0.2286667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 4.332!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " & _
            "1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
        Me.Label312.Top = 2.646999!
        Me.Label312.Width = 2.778666!
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 4.349!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " & _
            "1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Child and/or Medical Support:"
        Me.Label313.Top = 3.564001!
        Me.Label313.Width = 2.058!
        Me.Label49.Height = 0.227667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.332!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " & _
            "1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Family Planning:"
        Me.Label49.Top = 4.956!
        Me.Label49.Width = 1.293!
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.332!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " & _
            "1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Hearing File:"
        Me.Label52.Top = 5.556!
        Me.Label52.Width = 1.021!
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.385!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = " (W&I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 6.693667!
        Me.Label58.Width = 3.555001!
        Me.Label59.Height = 0.425!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.11!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by " & _
            "the county before this notice."
        Me.Label59.Top = 6.185!
        Me.Label59.Width = 4.0!
        Me.Label60.Height = 0.5409997!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.126!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get" & _
            " any more payments, even if you go to your activity."
        Me.Label60.Top = 6.694!
        Me.Label60.Width = 4.0!
        Me.Label61.Height = 0.5080003!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.11!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in the" & _
            " amount and in the way we told you in this notice."
        Me.Label61.Top = 7.369001!
        Me.Label61.Width = 4.0!
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 1.811!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox6"
        Me.CheckBox10.Top = 4.501998!
        Me.CheckBox10.Width = 0.1806!
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 2.95!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox7"
        Me.CheckBox11.Top = 4.501998!
        Me.CheckBox11.Width = 0.1806!
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 1.811!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox8"
        Me.CheckBox12.Top = 4.768001!
        Me.CheckBox12.Width = 0.1806!
        Me.Label37.Height = 0.1569998!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.768!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline; ddo-char-set: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "before"
        Me.Label37.Top = 1.718!
        Me.Label37.Width = 0.608!
        Me.Label75.Height = 0.3333333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.09200001!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 2.542!
        Me.Label75.Width = 0.1666667!
        Me.Label76.Height = 0.3333333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.09200001!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "*"
        Me.Label76.Top = 2.151!
        Me.Label76.Width = 0.1666667!
        Me.Label78.Height = 0.3333333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.09200001!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "*"
        Me.Label78.Top = 2.939!
        Me.Label78.Width = 0.1666667!
        Me.Label79.Height = 0.3333333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.134!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label79.Tag = ""
        Me.Label79.Text = "*"
        Me.Label79.Top = 7.877!
        Me.Label79.Width = 0.1666667!
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label72, Me.TextBox17, Me.Label44, Me.Label56, Me.Label57, Me.txtEffectiveDate, Me.TextBox18, Me.Line53, Me.Label244, Me.Label279, Me.Label281, Me.Label283, Me.Label287, Me.Label296, Me.Label316, Me.Label318, Me.Label321, Me.Label323, Me.Label325, Me.Label327, Me.Label329, Me.CheckBox4, Me.CheckBox3, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox16, Me.CheckBox17, Me.CheckBox19, Me.CheckBox18, Me.Label24, Me.Label26, Me.Label54, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Line44, Me.Line45, Me.Label315, Me.Label0, Me.Label39, Me.Line28, Me.Line29, Me.Label40, Me.Line30, Me.Line31, Me.Label42, Me.Label62, Me.Label63, Me.Text295, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Line298, Me.Label302, Me.Label303, Me.Label66, Me.Line328, Me.Label300, Me.Text335, Me.Label67, Me.Label301, Me.Line36, Me.Line37, Me.txtPrimaryParentCityStateZip, Me.Label28, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line38, Me.Line39, Me.Text236, Me.txtPrimaryParentAddress, Me.Line40, Me.Line41, Me.Label43, Me.Label73, Me.CheckBox5, Me.CheckBox1, Me.CheckBox2, Me.CheckBox9, Me.CheckBox13, Me.TextBox9, Me.Label34, Me.Label68, Me.Label291, Me.CheckBox14, Me.TextBox4, Me.Line7, Me.Line8, Me.Line19})
        Me.Header1.Height = 9.197!
        Me.Header1.Name = "Header1"
        Me.Label72.Height = 0.1729999!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.057!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" & _
            "-set: 0"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Date"
        Me.Label72.Top = 4.675!
        Me.Label72.Width = 0.6610004!
        Me.TextBox17.DataField = "AuthorizationExpiring12MonthEffectiveDate"
        Me.TextBox17.Height = 0.1499999!
        Me.TextBox17.Left = 0.849!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" & _
            "-set: 0"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "EffectiveDate"
        Me.TextBox17.Top = 4.525!
        Me.TextBox17.Width = 1.345!
        Me.Label44.Height = 0.75!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.301!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-alig" & _
            "n: left; ddo-char-set: 0"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Your 12-month child care authorization will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "end on _________________. Please contact your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county worker to renew your authorization."
        Me.Label44.Top = 4.36!
        Me.Label44.Width = 3.5!
        Me.Label56.Height = 0.2210002!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 1.043!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Name of Child"
        Me.Label56.Top = 3.345!
        Me.Label56.Width = 1.195!
        Me.Label57.Height = 0.75!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.311!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-alig" & _
            "n: left; ddo-char-set: 0"
        Me.Label57.Tag = ""
        Me.Label57.Text = "You have met your county’s defnition of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stable and will be transferred to Stage Two" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Care as of __________________."
        Me.Label57.Top = 5.218!
        Me.Label57.Width = 3.5!
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1890002!
        Me.txtEffectiveDate.Left = 0.9260001!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" & _
            "-set: 0"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 3.646!
        Me.txtEffectiveDate.Width = 1.345!
        Me.TextBox18.DataField = "ProgramTransferEffectiveDate"
        Me.TextBox18.Height = 0.1829994!
        Me.TextBox18.Left = 1.414!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" & _
            "-set: 0"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "EffectiveDate"
        Me.TextBox18.Top = 5.529!
        Me.TextBox18.Width = 1.345!
        Me.Line53.Height = 6.188667!
        Me.Line53.Left = 3.892583!
        Me.Line53.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line53.LineWeight = 6.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 2.913333!
        Me.Line53.Width = 0.01041722!
        Me.Line53.X1 = 3.892583!
        Me.Line53.X2 = 3.903!
        Me.Line53.Y1 = 2.913333!
        Me.Line53.Y2 = 9.102!
        Me.Label244.Height = 0.2083333!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.059!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-align" & _
            ": left; ddo-char-set: 0"
        Me.Label244.Tag = ""
        Me.Label244.Text = "HERE'S WHY:"
        Me.Label244.Top = 4.109!
        Me.Label244.Width = 2.677333!
        Me.Label279.Height = 0.3798673!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 4.233!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Your child care provider is a member of your CalWORKs/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cal-Learn assistance unit."
        Me.Label279.Top = 5.261!
        Me.Label279.Width = 3.649333!
        Me.Label281.Height = 0.720867!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 4.256!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Your income is $_______________ which is more than the 85 percent of the State me" & _
            "dian income limit. State law limits eligibility to this income amount."
        Me.Label281.Top = 6.433001!
        Me.Label281.Width = 3.265!
        Me.Label283.Height = 0.7209996!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.293!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label283.Tag = ""
        Me.Label283.Text = "You have failed to submit documents required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to renew child care. If you are still in need of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "child care services, please contact your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "worker."
        Me.Label283.Top = 6.454!
        Me.Label283.Width = 3.5!
        Me.Label287.Height = 0.5254658!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 4.277667!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Your child is 13 years old or older, and we do not have information that shows you" & _
            "r child is disabled or under court supervision to keep getting child care."
        Me.Label287.Top = 4.206!
        Me.Label287.Width = 3.604334!
        Me.Label296.Height = 0.2366669!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 4.168!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label296.Tag = ""
        Me.Label296.Text = "  You asked that your child care reimbursements stop."
        Me.Label296.Top = 3.969!
        Me.Label296.Width = 3.708333!
        Me.Label316.Height = 0.3668669!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 4.259!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label316.Tag = ""
        Me.Label316.Text = "You are no longer eligible for post aid child care services" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "because"
        Me.Label316.Top = 7.154!
        Me.Label316.Width = 3.6!
        Me.Label318.Height = 0.5399987!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.293!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label318.Tag = ""
        Me.Label318.Text = "You do not have to go to the approved county welfare-to-work activity/program righ" & _
            "t now and have chosen not to participate as a volunteer."
        Me.Label318.Top = 7.279!
        Me.Label318.Width = 3.541333!
        Me.Label321.Height = 0.3753335!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.293!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label321.Tag = ""
        Me.Label321.Text = "You did not meet the CalWORKs program requirements.(See notes)."
        Me.Label321.Top = 7.911!
        Me.Label321.Width = 3.535333!
        Me.Label323.Height = 0.6099998!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.293!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label323.Tag = ""
        Me.Label323.Text = "You went oﬀ CalWORKs cash aid. You may be eligible for Stage Two Child Care. Pleas" & _
            "e call the Child Care Resource and Referral agency listed on page two."
        Me.Label323.Top = 8.345!
        Me.Label323.Width = 3.535333!
        Me.Label325.Height = 0.4878675!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 4.317667!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Your child(ren) no longer need(s) child care because "
        Me.Label325.Top = 4.773133!
        Me.Label325.Width = 3.539333!
        Me.Label327.Height = 0.694867!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 4.233!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" & _
            "gn: left; ddo-char-set: 0"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Your child care provider ________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "his/her application for TrustLine, denied, or closed, or revoked."
        Me.Label327.Top = 5.691!
        Me.Label327.Width = 3.683!
        Me.Label329.Height = 0.2538674!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 5.905!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-s" & _
            "et: 0"
        Me.Label329.Tag = ""
        Me.Label329.Text = "Name of Provider"
        Me.Label329.Top = 5.837!
        Me.Label329.Width = 1.347334!
        Me.CheckBox4.DataField = "NotInWelfareToWorkProgram"
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 0.102!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Top = 7.3!
        Me.CheckBox4.Width = 0.1806!
        Me.CheckBox3.DataField = "CalWORKsRequirementNotMet"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 0.102!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Top = 7.911!
        Me.CheckBox3.Width = 0.1806!
        Me.CheckBox6.DataField = "RequestedStopReimbursement"
        Me.CheckBox6.Height = 0.125!
        Me.CheckBox6.Left = 4.07!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox9"
        Me.CheckBox6.Top = 3.984!
        Me.CheckBox6.Width = 0.1806!
        Me.CheckBox7.DataField = "OverAgeLimit"
        Me.CheckBox7.Height = 0.125!
        Me.CheckBox7.Left = 4.07!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox6"
        Me.CheckBox7.Top = 4.206!
        Me.CheckBox7.Width = 0.1806!
        Me.CheckBox8.DataField = "NotEligibileForChildCare"
        Me.CheckBox8.Height = 0.125!
        Me.CheckBox8.Left = 4.07!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox7"
        Me.CheckBox8.Top = 4.781!
        Me.CheckBox8.Width = 0.1806!
        Me.CheckBox16.DataField = "ProviderCalWORKsAssistance"
        Me.CheckBox16.Height = 0.125!
        Me.CheckBox16.Left = 4.07!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 5.261!
        Me.CheckBox16.Width = 0.1806!
        Me.CheckBox17.DataField = "TrustLineDenied"
        Me.CheckBox17.Height = 0.125!
        Me.CheckBox17.Left = 4.07!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox8"
        Me.CheckBox17.Top = 5.712!
        Me.CheckBox17.Width = 0.1806!
        Me.CheckBox19.DataField = "IncomeExceed"
        Me.CheckBox19.Height = 0.125!
        Me.CheckBox19.Left = 4.07!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Top = 6.454!
        Me.CheckBox19.Width = 0.1806!
        Me.CheckBox18.DataField = "PostAidIneligibility"
        Me.CheckBox18.Height = 0.125!
        Me.CheckBox18.Left = 4.07!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Top = 7.175!
        Me.CheckBox18.Width = 0.1806!
        Me.Label24.Height = 0.9020008!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.094!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.Top = 8.178!
        Me.Label24.Width = 3.708333!
        Me.Label26.Height = 0.1670001!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.11!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text" & _
            "-align: center; text-decoration: underline; ddo-char-set: 0"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Rules:"
        Me.Label26.Top = 8.178!
        Me.Label26.Width = 0.3750007!
        Me.Label54.Height = 0.158!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.232!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char" & _
            "-set: 0"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Date"
        Me.Label54.Top = 3.893!
        Me.Label54.Width = 0.6610004!
        Me.TextBox5.DataField = "PostAidIneligibilityReason"
        Me.TextBox5.Height = 0.310867!
        Me.TextBox5.Left = 4.268334!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; text-decor" & _
            "ation: none; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "PostAidIneligibilityReason"
        Me.TextBox5.Top = 7.521!
        Me.TextBox5.Width = 3.589!
        Me.TextBox6.DataField = "IncomeExceedAmount"
        Me.TextBox6.Height = 0.1886665!
        Me.TextBox6.Left = 5.422334!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-spac" & _
            "e: nowrap; ddo-char-set: 0"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "IncomeExceedAmount"
        Me.TextBox6.Top = 6.400867!
        Me.TextBox6.Width = 0.9530001!
        Me.TextBox7.DataField = "TrustlineDeniedProvider"
        Me.TextBox7.Height = 0.1666666!
        Me.TextBox7.Left = 5.792334!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-spac" & _
            "e: nowrap; ddo-char-set: 0"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "TrustlineDeniedProvider"
        Me.TextBox7.Top = 5.659868!
        Me.TextBox7.Width = 1.72!
        Me.TextBox8.DataField = "NotEligibileForChildCareDescription"
        Me.TextBox8.Height = 0.3118674!
        Me.TextBox8.Left = 4.318667!
        Me.TextBox8.Name = "TextBox8"
    End Sub
End Class
