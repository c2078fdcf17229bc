Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designer Code"

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST114))
        Me.Label304.Width = 2.458333!
        Me.Label305.Height = 0.4330001!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.083!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "If you ask for a hearing____________ an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, CalFresh, " &
    "or Child Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label305.Top = 1.718!
        Me.Label305.Width = 4.166667!
        '
        'Label306
        '
        Me.Label306.Height = 0.3333333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.2496667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label306.Top = 2.151001!
        Me.Label306.Width = 3.5!
        '
        'Label307
        '
        Me.Label307.Height = 0.3333333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.25!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label307.Top = 2.542!
        Me.Label307.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.6250001!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.25!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your CalFresh benefits will stay the same until the hearing or the end of your cer" &
    "tification period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.939001!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.3333333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.083!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 2.151001!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.3333333!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.083!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 2.542!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.3333333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.08333333!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.939001!
        Me.Label20.Width = 0.1666667!
        '
        'Label308
        '
        Me.Label308.Height = 0.6049998!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.083!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any extra Cash Aid" &
    ", CalFresh or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 3.647!
        Me.Label308.Width = 3.875!
        '
        'Label309
        '
        Me.Label309.Height = 0.411!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.083!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "                 To let us lower or stop your benefits before the hearing, check b" &
    "elow:"
        Me.Label309.Top = 3.986001!
        Me.Label309.Width = 3.908!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.083!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 4.501999!
        Me.Label23.Width = 1.558!
        '
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 2.033!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Cash Aid"
        Me.Label310.Top = 4.501999!
        Me.Label310.Width = 0.9586667!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.158!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "CalFresh"
        Me.Label27.Top = 4.501999!
        Me.Label27.Width = 0.8333333!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.038!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child Care"
        Me.Label29.Top = 4.768001!
        Me.Label29.Width = 1.37!
        '
        'Label30
        '
        Me.Label30.Height = 0.2580001!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.083!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "While You Wait for a Hearing Decision for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.Top = 5.184001!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.2593347!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.083!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 5.617666!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.2500002!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.109!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "You do not have to take part in the activities."
        Me.Label32.Top = 5.877!
        Me.Label32.Width = 4.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.5336661!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.2916667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "To get those supportive services, you must go to the activity the county told you" &
    " to attend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 7.877334!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.775!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 4.56!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label311.Tag = ""
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " &
    "decision is not enough to allow you to participate, you can stop going to the ac" &
    "tivity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 0.1056667!
        Me.Label311.Width = 3.375667!
        '
        'Label287
        '
        Me.Label287.Height = 0.3333333!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.125!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label287.Tag = ""
        Me.Label287.Text = "*"
        Me.Label287.Top = 7.877334!
        Me.Label287.Width = 0.1666667!
        '
        'Label288
        '
        Me.Label288.Height = 0.5!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.384!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "*"
        Me.Label288.Top = 0.106!
        Me.Label288.Width = 0.1666667!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 4.393!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 1"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label289.Top = 1.020999!
        Me.Label289.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.4080001!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.56!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve yo" &
    "u."
        Me.Label38.Top = 1.309667!
        Me.Label38.Width = 3.283333!
        '
        'Label290
        '
        Me.Label290.Height = 0.5266671!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 4.56!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label290.Tag = ""
        Me.Label290.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label290.Top = 1.786667!
        Me.Label290.Width = 3.268!
        '
        'Label291
        '
        Me.Label291.Height = 0.3793332!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 4.393333!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label291.Tag = ""
        Me.Label291.Text = "*"
        Me.Label291.Top = 1.31!
        Me.Label291.Width = 0.1666665!
        '
        'Label41
        '
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.393333!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 1.786999!
        Me.Label41.Width = 0.1666667!
        '
        'Label292
        '
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 4.306!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label292.Tag = ""
        Me.Label292.Text = "OTHER INFORMATION"
        Me.Label292.Top = 2.404!
        Me.Label292.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.2286667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 4.331!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
        Me.Label312.Top = 2.646999!
        Me.Label312.Width = 2.778666!
        '
        'Label313
        '
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 4.348!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Child and/or Medical Support:"
        Me.Label313.Top = 3.564001!
        Me.Label313.Width = 2.058!
        '
        'Label49
        '
        Me.Label49.Height = 0.227667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.331!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Family Planning:"
        Me.Label49.Top = 4.956!
        Me.Label49.Width = 1.293!
        '
        'Label52
        '
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.331!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Hearing File:"
        Me.Label52.Top = 5.556!
        Me.Label52.Width = 1.021!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.384!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = " (W&I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 6.693666!
        Me.Label58.Width = 3.83!
        '
        'Label59
        '
        Me.Label59.Height = 0.425!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.109!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by " &
    "the county before this notice."
        Me.Label59.Top = 6.184999!
        Me.Label59.Width = 4.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.5409997!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.125!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get" &
    " any more payments, even if you go to your activity."
        Me.Label60.Top = 6.694!
        Me.Label60.Width = 4.0!
        '
        'Label61
        '
        Me.Label61.Height = 0.5080003!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.109!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in th" &
    "e amount and in the way we told you in this notice."
        Me.Label61.Top = 7.368999!
        Me.Label61.Width = 4.0!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 1.81!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox6"
        Me.CheckBox1.Top = 4.501999!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 2.949!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox7"
        Me.CheckBox9.Top = 4.501999!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 1.81!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox8"
        Me.CheckBox10.Top = 4.768001!
        Me.CheckBox10.Width = 0.1806!
        '
        'Label3
        '
        Me.Label3.Height = 0.1569998!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.767!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "before"
        Me.Label3.Top = 1.718!
        Me.Label3.Width = 0.608!
        '
        'Page_3Header
        '
        Me.Page_3Header.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Text0, Me.TextBox19, Me.Label89, Me.TextBox11, Me.Label91, Me.TextBox13, Me.TextBox15, Me.txtPrimaryParentName, Me.Label43, Me.Label315, Me.Label0, Me.Label2, Me.Line5, Me.Line6, Me.Label6, Me.Line7, Me.Line9, Me.Label14, Me.Label16, Me.Label21, Me.Label25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Text295, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Text236, Me.txtPrimaryParentAddress, Me.txtPrimaryParentCityStateZip, Me.Line298, Me.Label302, Me.Label303, Me.Label327, Me.Line328, Me.Label300, Me.Text335, Me.Label4, Me.Label301, Me.Line15, Me.Line17, Me.Line53, Me.Label9, Me.Label11, Me.Label35, Me.Label271, Me.Label273, Me.Label24, Me.Label293, Me.Label294, Me.Label296, Me.Label298, Me.Label42, Me.Label62, Me.Label82, Me.Label85, Me.Label87, Me.Label93, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox11, Me.CheckBox16, Me.CheckBox17, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.TextBox2, Me.TextBox9, Me.TextBox10, Me.TextBox12, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox20, Me.Children, Me.Label22, Me.TextBox8, Me.TextBox14, Me.Line18})
        Me.Page_3Header.Height = 9.621!
        Me.Page_3Header.KeepTogether = True
        Me.Page_3Header.Name = "Page_3Header"
        '
        'Label34
        '
        Me.Label34.Height = 1.025!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.06350027!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "As of_______________ the child care for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "is changed for the following reason:"
        Me.Label34.Top = 4.115!
        Me.Label34.Width = 3.75!
        '
        'Text0
        '
        Me.Text0.CanShrink = True
        Me.Text0.DataField = "ChildName"
        Me.Text0.Height = 0.2336661!
        Me.Text0.Left = 0.08250026!
        Me.Text0.Name = "Text0"
        Me.Text0.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; white-s" &
    "pace: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.Text0.Tag = ""
        Me.Text0.Text = "ChildName"
        Me.Text0.Top = 4.481!
        Me.Text0.Width = 3.444!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "RateTypeNew"
        Me.TextBox19.Height = 0.2!
        Me.TextBox19.Left = 3.0835!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox19.Text = "RateTypeNew"
        Me.TextBox19.Top = 5.515332!
        Me.TextBox19.Width = 0.5379996!
        '
        'Label89
        '
        Me.Label89.Height = 0.199501!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 2.849834!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "per _______ ."
        Me.Label89.Top = 5.515499!
        Me.Label89.Width = 1.000666!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "StopDate"
        Me.TextBox11.Height = 0.1350004!
        Me.TextBox11.Left = 0.1675003!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = "M/d/yyyy"
        Me.TextBox11.Style = "font-family: Arial; font-size: 10.2pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox11.Text = "OldProviderPayDate"
        Me.TextBox11.Top = 7.275001!
        Me.TextBox11.Width = 0.755!
        '
        'Label91
        '
        Me.Label91.Height = 1.046!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.01650027!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = resources.GetString("Label91.Text")
        Me.Label91.Top = 5.952!
        Me.Label91.Width = 3.791667!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ReimbursementMethodNew"
        Me.TextBox13.Height = 0.2!
        Me.TextBox13.Left = 2.5355!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox13.Text = "ReimbursementMethodNew"
        Me.TextBox13.Top = 6.298!
        Me.TextBox13.Width = 0.9910002!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "ReimbursementMethod"
        Me.TextBox15.Height = 0.1999995!
        Me.TextBox15.Left = 1.2805!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox15.Text = "ReimbursementMethod"
        Me.TextBox15.Top = 6.298!
        Me.TextBox15.Width = 0.9730003!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1566668!
        Me.txtPrimaryParentName.Left = 5.083333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.7083333!
        Me.txtPrimaryParentName.Width = 2.583333!
        '
        'Label43
        '
        Me.Label43.Height = 1.2!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.0395!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 8.326!
        Me.Label43.Width = 3.708333!
        '
        'Label315
        '
        Me.Label315.Height = 0.1853333!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 4.476999!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label315.Tag = ""
        Me.Label315.Text = "State Hearing:"
        Me.Label315.Top = 2.398!
        Me.Label315.Width = 0.9166665!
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
        Me.Label2.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Notice Date:"
        Me.Label2.Top = 0.5420002!
        Me.Label2.Width = 1.192!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.041666!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.6979167!
        Me.Line5.Width = 2.75!
        Me.Line5.X1 = 5.041666!
        Me.Line5.X2 = 7.791666!
        Me.Line5.Y1 = 0.6979167!
        Me.Line5.Y2 = 0.6979167!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 5.041666!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.8645833!
        Me.Line6.Width = 2.75!
        Me.Line6.X1 = 5.041666!
        Me.Line6.X2 = 7.791666!
        Me.Line6.Y1 = 0.8645833!
        Me.Line6.Y2 = 0.8645833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.808!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Case  Number:"
        Me.Label6.Top = 0.875!
        Me.Label6.Width = 1.192!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 5.041666!
        Me.Line7.LineWeight = 0.0!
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
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 5.041666!
        Me.Line9.LineWeight = 0.0!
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
        Me.Label14.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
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
        Me.Label16.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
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
        Me.Label21.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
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
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 2.042!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 0.2916667!
        Me.Line26.X2 = 0.2916667!
        Me.Line26.Y1 = 2.042!
        Me.Line26.Y2 = 2.333666!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.2916667!
        Me.Line27.LineWeight = 0.0!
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
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 2.542!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 0.2916667!
        Me.Line28.X2 = 0.2916667!
        Me.Line28.Y1 = 2.542!
        Me.Line28.Y2 = 2.833666!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.2916667!
        Me.Line29.LineWeight = 0.0!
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
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 2.532!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 4.0!
        Me.Line30.X2 = 4.0!
        Me.Line30.Y1 = 2.532!
        Me.Line30.Y2 = 2.823666!
        '
        'Line31
        '
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 3.708333!
        Me.Line31.LineWeight = 0.0!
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
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.042!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 4.0!
        Me.Line32.X2 = 4.0!
        Me.Line32.Y1 = 2.042!
        Me.Line32.Y2 = 2.333666!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 3.708333!
        Me.Line33.LineWeight = 0.0!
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
        Me.Text295.OutputFormat = "MM/dd/yyyy"
        Me.Text295.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text295.Tag = ""
        Me.Text295.Text = "NOADate"
        Me.Text295.Top = 0.5416666!
        Me.Text295.Width = 2.583333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1347222!
        Me.txtFamilyID.Left = 5.083333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.875!
        Me.txtFamilyID.Width = 2.583333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1767497!
        Me.txtSpecialist.Left = 5.083333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.042!
        Me.txtSpecialist.Width = 2.583333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1669999!
        Me.txtAgencyPhone.Left = 5.125!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        Me.txtAgencyPhone.Top = 1.375!
        Me.txtAgencyPhone.Width = 2.583333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.171333!
        Me.txtAgencyAddress.Left = 5.083333!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.541667!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.2009999!
        Me.txtAgencyCityStateZip.Left = 5.083!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 1.75!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        '
        'Text236
        '
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.3333334!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 2.083666!
        Me.Text236.Width = 3.625!
        '
        'txtPrimaryParentAddress
        '
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.3333334!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
    End Sub

#End Region
End Class
