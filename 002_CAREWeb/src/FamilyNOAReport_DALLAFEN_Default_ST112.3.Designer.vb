Partial Class FamilyNOAReport_DALLAFEN_Default_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST112))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Line11.Width = 0.0001659393!
        Me.Line11.X1 = 5.794167!
        Me.Line11.X2 = 5.794001!
        Me.Line11.Y1 = 8.332!
        Me.Line11.Y2 = 8.582!
        Me.Line12.Height = 0.25!
        Me.Line12.Left = 2.801999!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 8.332!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 2.801999!
        Me.Line12.X2 = 2.801999!
        Me.Line12.Y1 = 8.332!
        Me.Line12.Y2 = 8.582!
        Me.Line135.Height = 0.0!
        Me.Line135.Left = 0.182!
        Me.Line135.LineWeight = 0.0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 8.332!
        Me.Line135.Width = 7.636333!
        Me.Line135.X1 = 0.182!
        Me.Line135.X2 = 7.818333!
        Me.Line135.Y1 = 8.332!
        Me.Line135.Y2 = 8.332!
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 0.182!
        Me.Line133.LineWeight = 0.0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 8.082!
        Me.Line133.Width = 7.636333!
        Me.Line133.X1 = 0.182!
        Me.Line133.X2 = 7.818333!
        Me.Line133.Y1 = 8.082!
        Me.Line133.Y2 = 8.082!
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.584!
        Me.Box11.Left = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.1683333!
        Me.Box11.Width = 4.208001!
        Me.Label55.Height = 1.137667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 4.265!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 5.725!
        Me.Label55.Width = 3.533!
        Me.Label50.Height = 0.524666!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.248!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when you ask for it."
        Me.Label50.Top = 5.124!
        Me.Label50.Width = 3.544!
        Me.Label48.Height = 1.392!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.234!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 3.732!
        Me.Label48.Width = 3.558!
        Me.Label7.Height = 1.224333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.46!
        Me.Label7.Width = 4.125333!
        Me.Label304.Height = 0.25!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.04166668!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "YOUR HEARING RIGHTS"
        Me.Label304.Top = 0.21!
        Me.Label304.Width = 2.458333!
        Me.Label305.Height = 0.4330001!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "If you ask for a hearing____________ an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, CalFresh, or Child Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label305.Top = 1.886333!
        Me.Label305.Width = 4.166667!
        Me.Label306.Height = 0.3333333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.1666667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label306.Top = 2.319334!
        Me.Label306.Width = 3.5!
        Me.Label307.Height = 0.3333333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.167!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label307.Top = 2.710333!
        Me.Label307.Width = 3.5!
        Me.Label17.Height = 0.6250001!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.167!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your CalFresh benefits will stay the same until the hearing or the end of your cer" &
    "tification period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 3.107334!
        Me.Label17.Width = 3.5!
        Me.Label18.Height = 0.3333333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 2.319334!
        Me.Label18.Width = 0.1666667!
        Me.Label19.Height = 0.3333333!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 2.710333!
        Me.Label19.Width = 0.1666667!
        Me.Label20.Height = 0.3333333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0003333241!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 3.107334!
        Me.Label20.Width = 0.1666667!
        Me.Label308.Height = 0.6049998!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any extra Cash Aid," &
    " CalFresh or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 3.815333!
        Me.Label308.Width = 3.875!
        Me.Label309.Height = 0.411!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "                 To let us lower or stop your benefits before the hearing, check below:"
        Me.Label309.Top = 4.154334!
        Me.Label309.Width = 3.908!
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 4.670333!
        Me.Label23.Width = 1.558!
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 1.95!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Cash Aid"
        Me.Label310.Top = 4.670333!
        Me.Label310.Width = 0.958667!
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.075!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "CalFresh"
        Me.Label27.Top = 4.670333!
        Me.Label27.Width = 0.8333333!
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.955!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child Care"
        Me.Label29.Top = 4.936334!
        Me.Label29.Width = 1.37!
        Me.Label30.Height = 0.2580001!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "While You Wait for a Hearing Decision for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.Top = 5.352334!
        Me.Label30.Width = 4.166667!
        Me.Label31.Height = 0.259!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 5.786!
        Me.Label31.Width = 4.166667!
        Me.Label32.Height = 0.2500002!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.026!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "You do not have to take part in the activities."
        Me.Label32.Top = 6.045333!
        Me.Label32.Width = 4.0!
        Me.Label33.Height = 0.533666!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.2086667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "To get those supportive services, you must go to the activity the county told you t" &
    "o attend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 8.045668!
        Me.Label33.Width = 3.791667!
        Me.Label311.Height = 0.775!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 4.477!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label311.Tag = ""
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " &
    "decision is not enough to allow you to participate, you can stop going to the ac" &
    "tivity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 0.274!
        Me.Label311.Width = 3.375667!
        Me.Label287.Height = 0.3333333!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.042!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label287.Tag = ""
        Me.Label287.Text = "*"
        Me.Label287.Top = 8.045668!
        Me.Label287.Width = 0.1666667!
        Me.Label288.Height = 0.5!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.31!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "*"
        Me.Label288.Top = 0.274!
        Me.Label288.Width = 0.1666665!
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 4.31!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline; ddo-char-set: 1"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label289.Top = 1.189333!
        Me.Label289.Width = 4.166667!
        Me.Label38.Height = 0.4080001!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.477!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve you" &
    "."
        Me.Label38.Top = 1.478!
        Me.Label38.Width = 3.283333!
        Me.Label290.Height = 0.5266671!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 4.477!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label290.Tag = ""
        Me.Label290.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label290.Top = 1.955!
        Me.Label290.Width = 3.268!
        Me.Label291.Height = 0.3333333!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 4.310333!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label291.Tag = ""
        Me.Label291.Text = "*"
        Me.Label291.Top = 1.524333!
        Me.Label291.Width = 0.1666667!
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.310333!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 1.955333!
        Me.Label41.Width = 0.1666667!
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 4.223!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label292.Tag = ""
        Me.Label292.Text = "OTHER INFORMATION"
        Me.Label292.Top = 2.572333!
        Me.Label292.Width = 4.166667!
        Me.Label312.Height = 0.2286667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 4.248!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Medi-Cal Managed Care Plan Members:"
        Me.Label312.Top = 2.815333!
        Me.Label312.Width = 2.778666!
        Me.Label45.Height = 1.308333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.248!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 2.815!
        Me.Label45.Width = 3.608!
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 4.265!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Child and/or Medical Support:"
        Me.Label313.Top = 3.732334!
        Me.Label313.Width = 2.058!
        Me.Label49.Height = 0.227667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.248!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Family Planning:"
        Me.Label49.Top = 5.124333!
        Me.Label49.Width = 1.293!
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.248!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Hearing File:"
        Me.Label52.Top = 5.724333!
        Me.Label52.Width = 1.021!
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.301!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = " (W&I Code Sections 10850 and 10950.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 6.862!
        Me.Label58.Width = 3.83!
        Me.Label59.Height = 0.425!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.026!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by t" &
    "he county before this notice."
        Me.Label59.Top = 6.353333!
        Me.Label59.Width = 4.0!
        Me.Label60.Height = 0.5409997!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.042!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "If we told you your other supportive services payments will stop, you will not get " &
    "any more payments, even if you go to your activity."
        Me.Label60.Top = 6.862334!
        Me.Label60.Width = 4.0!
        Me.Label61.Height = 0.5080002!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.026!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "If we told you we will pay your other supportive services, they will be paid in the" &
    " amount and in the way we told you in this notice."
        Me.Label61.Top = 7.537333!
        Me.Label61.Width = 4.0!
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 1.727!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Top = 4.670333!
        Me.CheckBox6.Width = 0.1806!
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 2.866!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.Top = 4.670333!
        Me.CheckBox7.Width = 0.1806!
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 1.727!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.Top = 4.936334!
        Me.CheckBox8.Width = 0.1806!
        Me.Label3.Height = 0.1569998!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.684!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "before"
        Me.Label3.Top = 1.886333!
        Me.Label3.Width = 0.608!
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfoPageCnt, Me.ReportInfoPageNum, Me.lblFront, Me.lblBack_2, Me.lblback_1, Me.Label10, Me.lblPageNum, Me.ReportInfo2})
        Me.PageFooter1.Height = 0.3413334!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfoPageCnt
        '
        Me.ReportInfoPageCnt.FormatString = "{PageCount}"
        Me.ReportInfoPageCnt.Height = 0.2!
        Me.ReportInfoPageCnt.Left = 5.254!
        Me.ReportInfoPageCnt.Name = "ReportInfoPageCnt"
        Me.ReportInfoPageCnt.Style = ""
        Me.ReportInfoPageCnt.Top = 0.0!
        Me.ReportInfoPageCnt.Visible = False
        Me.ReportInfoPageCnt.Width = 1.489!
        '
        'ReportInfoPageNum
        '
        Me.ReportInfoPageNum.FormatString = "{PageNumber}"
        Me.ReportInfoPageNum.Height = 0.2!
        Me.ReportInfoPageNum.Left = 5.227!
        Me.ReportInfoPageNum.Name = "ReportInfoPageNum"
        Me.ReportInfoPageNum.Style = ""
        Me.ReportInfoPageNum.Top = 0.0!
        Me.ReportInfoPageNum.Visible = False
        Me.ReportInfoPageNum.Width = 1.489!
        '
        'lblFront
        '
        Me.lblFront.Height = 0.1700013!
        Me.lblFront.Left = 0.125!
        Me.lblFront.Name = "lblFront"
        Me.lblFront.Style = "font-size: 9.75pt; text-decoration: none; ddo-char-set: 1"
        Me.lblFront.Text = "NA 832 (3/20) Required Form - Substitutes Permitted"
        Me.lblFront.Top = 0.0!
        Me.lblFront.Width = 5.958!
        '
        'lblBack_2
        '
        Me.lblBack_2.Height = 0.3400002!
        Me.lblBack_2.HyperLink = Nothing
        Me.lblBack_2.Left = 0.135!
        Me.lblBack_2.Name = "lblBack_2"
        Me.lblBack_2.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.lblBack_2.Tag = ""
        Me.lblBack_2.Text = "                         (Replaces NA BACK 8 And EP 5) (Revised 2/19)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required Form - No Substitute Permitted"
        Me.lblBack_2.Top = 0.0!
        Me.lblBack_2.Visible = False
        Me.lblBack_2.Width = 4.113001!
        '
        'lblback_1
        '
        Me.lblback_1.Height = 0.1830006!
        Me.lblback_1.HyperLink = Nothing
        Me.lblback_1.Left = 0.135!
        Me.lblback_1.Name = "lblback_1"
        Me.lblback_1.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblback_1.Tag = ""
        Me.lblback_1.Text = "NA BACK 9"
        Me.lblback_1.Top = 0.0!
        Me.lblback_1.Visible = False
        Me.lblback_1.Width = 0.8670001!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.97!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorat" &
    "ion: none"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Page"
        Me.Label10.Top = 0.0!
        Me.Label10.Visible = False
        Me.Label10.Width = 0.4170001!
        '
        'lblPageNum
        '
        Me.lblPageNum.Height = 0.1569998!
        Me.lblPageNum.HyperLink = Nothing
        Me.lblPageNum.Left = 7.387001!
        Me.lblPageNum.Name = "lblPageNum"
        Me.lblPageNum.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorat" &
    "ion: none"
        Me.lblPageNum.Tag = ""
        Me.lblPageNum.Text = ""
        Me.lblPageNum.Top = 0.0!
        Me.lblPageNum.Visible = False
        Me.lblPageNum.Width = 0.4170001!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 6.851!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 1.042!
        '
        'GroupReportHeader1
        '
        Me.GroupReportHeader1.Height = 0.0!
        Me.GroupReportHeader1.Name = "GroupReportHeader1"
        '
        'GroupReportFooter1
        '
        Me.GroupReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label45, Me.Box11, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label304, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label287, Me.Label288, Me.Label289, Me.Label38, Me.Label290, Me.Label291, Me.Label41, Me.Label292, Me.Label312, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.Label3})
        Me.GroupReportFooter1.Height = 9.981668!
        Me.GroupReportFooter1.Name = "GroupReportFooter1"
        '
        'Page_3Header
        '
        Me.Page_3Header.Height = 0.0!
        Me.Page_3Header.Name = "Page_3Header"
        '
        'Page_3Footer
        '
        Me.Page_3Footer.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label13, Me.Label24, Me.Line13, Me.Label36, Me.Label37, Me.Label39, Me.Line14, Me.Label40, Me.Line16, Me.Line18})
        Me.Page_3Footer.Height = 10.14!
        Me.Page_3Footer.Name = "Page_3Footer"
        '
        'Label13
        '
        Me.Label13.Height = 2.034!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.084!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Arial; font-weight: normal; text-align: left; ddo-char" &
    "-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.Top = 2.788!
        Me.Label13.Width = 7.691!
        '
        'Label24
        '
        Me.Label24.Height = 0.8346652!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.083!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.Top = 5.173001!
        Me.Label24.Width = 7.662!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.026!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 2.044!
        Me.Line13.Width = 7.749334!
        Me.Line13.X1 = 0.026!
        Me.Line13.X2 = 7.775334!
        Me.Line13.Y1 = 2.044!
        Me.Line13.Y2 = 2.044!
        '
        'Label36
        '
        Me.Label36.Height = 0.387!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.084!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Arial; font-size: 16.2pt; font-weight: bold; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "REMINDERS"
        Me.Label36.Top = 2.241!
        Me.Label36.Width = 3.958333!
        '
        'Label37
        '
        Me.Label37.Height = 0.856!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.04200006!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Arial; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = resources.GetString("Label37.Text")
        Me.Label37.Top = 1.009!
        Me.Label37.Width = 7.75!
        '
        'Label39
        '
        Me.Label39.Height = 0.337!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.0!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Arial; font-size: 16.2pt; font-weight: bold; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label39.Tag = ""
        Me.Label39.Text = "NOTICE"
        Me.Label39.Top = 0.605!
        Me.Label39.Width = 3.958333!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.084!
        Me.Line14.LineWeight = 4.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 5.022001!
        Me.Line14.Width = 7.708!
        Me.Line14.X1 = 0.084!
        Me.Line14.X2 = 7.792!
        Me.Line14.Y1 = 5.022001!
        Me.Line14.Y2 = 5.022001!
        '
        'Label40
        '
        Me.Label40.Height = 0.235!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.042!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label40.Top = 0.0!
        Me.Label40.Width = 7.903!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.2350001!
        Me.Line16.Width = 7.917!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 7.917!
        Me.Line16.Y1 = 0.2350001!
        Me.Line16.Y2 = 0.2350001!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.0!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.27!
        Me.Line18.Width = 7.917!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 7.917!
        Me.Line18.Y1 = 0.27!
        Me.Line18.Y2 = 0.27!
        '
        'FamilyNOAReport_DALLAFEN_Default_ST112
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ST112]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = CType(0.4!, Single)
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = CType(0.4!, Single)
        Me.PageSettings.PaperHeight = CType(11.0!, Single)
        Me.PageSettings.PaperWidth = CType(8.5!, Single)
        Me.PrintWidth = 7.945!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupReportHeader1)
        Me.Sections.Add(Me.Page_3Header)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.Page_3Footer)
        Me.Sections.Add(Me.GroupReportFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
    End Sub

End Class
