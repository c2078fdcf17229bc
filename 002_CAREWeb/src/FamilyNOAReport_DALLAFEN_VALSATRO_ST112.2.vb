Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_VALSATRO_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

	''' <summary> 
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_VALSATRO_ST112))
        '
        'Label151
        '
        Me.Label151.Left = 0.1605009!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Rate Per Week:"
        Me.Label151.Top = 5.762!
        Me.Label151.Width = 0.729!
        '
        'Label152
        '
        Me.Label152.Height = 0.125!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 2.015501!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label152.Tag = ""
        Me.Label152.Text = "Rate Per Month:"
        Me.Label152.Top = 5.762!
        Me.Label152.Width = 0.812!
        '
        'Line48
        '
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 0.1405009!
        Me.Line48.LineWeight = 0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 5.543!
        Me.Line48.Width = 3.625!
        Me.Line48.X1 = 0.1405009!
        Me.Line48.X2 = 3.765501!
        Me.Line48.Y1 = 5.543!
        Me.Line48.Y2 = 5.543!
        '
        'Line49
        '
        Me.Line49.Height = 0.009999275!
        Me.Line49.Left = 0.1408334!
        Me.Line49.LineWeight = 0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 5.877001!
        Me.Line49.Width = 3.614!
        Me.Line49.X1 = 0.1408334!
        Me.Line49.X2 = 3.754833!
        Me.Line49.Y1 = 5.877001!
        Me.Line49.Y2 = 5.887!
        '
        'Line50
        '
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 0.1508334!
        Me.Line50.LineWeight = 0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 5.293!
        Me.Line50.Width = 3.614583!
        Me.Line50.X1 = 0.1508334!
        Me.Line50.X2 = 3.765416!
        Me.Line50.Y1 = 5.293!
        Me.Line50.Y2 = 5.293!
        '
        'Label153
        '
        Me.Label153.Height = 0.125!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 1.598833!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label153.Tag = ""
        Me.Label153.Text = "Provider Name:"
        Me.Label153.Top = 5.877001!
        Me.Label153.Width = 0.7083333!
        '
        'Label154
        '
        Me.Label154.Height = 0.125!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 0.1501664!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label154.Tag = ""
        Me.Label154.Text = "Rate Per Hour:"
        Me.Label154.Top = 6.241!
        Me.Label154.Width = 0.6966674!
        '
        'Label155
        '
        Me.Label155.Height = 0.125!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 0.1508334!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label155.Tag = ""
        Me.Label155.Text = "Care Hours:"
        Me.Label155.Top = 6.127001!
        Me.Label155.Width = 0.6669999!
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = False
        Me.TextBox57.DataField = "ProviderName3"
        Me.TextBox57.Height = 0.125!
        Me.TextBox57.Left = 1.598833!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox57.Tag = ""
        Me.TextBox57.Text = "ProviderName"
        Me.TextBox57.Top = 6.002001!
        Me.TextBox57.Width = 2.115!
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = False
        Me.TextBox58.DataField = "ChildCareHours3"
        Me.TextBox58.Height = 0.125!
        Me.TextBox58.Left = 1.108833!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox58.Tag = ""
        Me.TextBox58.Text = "ChildCareHours"
        Me.TextBox58.Top = 6.127001!
        Me.TextBox58.Width = 2.595!
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = False
        Me.TextBox59.DataField = "HourRate3"
        Me.TextBox59.Height = 0.125!
        Me.TextBox59.Left = 0.8798334!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox59.Tag = ""
        Me.TextBox59.Text = "HourRate"
        Me.TextBox59.Top = 6.241!
        Me.TextBox59.Width = 1.043!
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = False
        Me.TextBox60.DataField = "DayRate3"
        Me.TextBox60.Height = 0.125!
        Me.TextBox60.Left = 2.776167!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox60.Tag = ""
        Me.TextBox60.Text = "DayRate"
        Me.TextBox60.Top = 6.251!
        Me.TextBox60.Width = 0.9806674!
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = False
        Me.TextBox61.DataField = "WeekRate3"
        Me.TextBox61.Height = 0.125!
        Me.TextBox61.Left = 0.8798334!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox61.Tag = ""
        Me.TextBox61.Text = "WeekRate"
        Me.TextBox61.Top = 6.366!
        Me.TextBox61.Width = 1.126!
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = False
        Me.TextBox62.DataField = "MonthRate3"
        Me.TextBox62.Height = 0.125!
        Me.TextBox62.Left = 2.776167!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox62.Tag = ""
        Me.TextBox62.Text = "MonthRate"
        Me.TextBox62.Top = 6.356!
        Me.TextBox62.Width = 0.9796667!
        '
        'Label156
        '
        Me.Label156.Height = 0.125!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 2.005833!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label156.Tag = ""
        Me.Label156.Text = "Rate Per Day:"
        Me.Label156.Top = 6.241!
        Me.Label156.Width = 0.6966674!
        '
        'Label157
        '
        Me.Label157.Height = 0.125!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 0.1508334!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label157.Tag = ""
        Me.Label157.Text = "Rate Per Week:"
        Me.Label157.Top = 6.356!
        Me.Label157.Width = 0.729!
        '
        'Label158
        '
        Me.Label158.Height = 0.125!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 2.005833!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label158.Tag = ""
        Me.Label158.Text = "Rate Per Month:"
        Me.Label158.Top = 6.356!
        Me.Label158.Width = 0.812!
        '
        'Line51
        '
        Me.Line51.Height = 0.0!
        Me.Line51.Left = 0.1405008!
        Me.Line51.LineWeight = 0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 6.127001!
        Me.Line51.Width = 3.625!
        Me.Line51.X1 = 0.1405008!
        Me.Line51.X2 = 3.765501!
        Me.Line51.Y1 = 6.127001!
        Me.Line51.Y2 = 6.127001!
        '
        'Line52
        '
        Me.Line52.Height = 0.0!
        Me.Line52.Left = 0.1398335!
        Me.Line52.LineWeight = 0!
        Me.Line52.Name = "Line52"
        Me.Line52.Tag = ""
        Me.Line52.Top = 6.252001!
        Me.Line52.Width = 3.625999!
        Me.Line52.X1 = 0.1398335!
        Me.Line52.X2 = 3.765833!
        Me.Line52.Y1 = 6.252001!
        Me.Line52.Y2 = 6.252001!
        '
        'Line54
        '
        Me.Line54.Height = 0.0!
        Me.Line54.Left = 0.1508334!
        Me.Line54.LineWeight = 0!
        Me.Line54.Name = "Line54"
        Me.Line54.Tag = ""
        Me.Line54.Top = 5.877001!
        Me.Line54.Width = 3.614582!
        Me.Line54.X1 = 0.1508334!
        Me.Line54.X2 = 3.765415!
        Me.Line54.Y1 = 5.877001!
        Me.Line54.Y2 = 5.877001!
        '
        'Line55
        '
        Me.Line55.Height = 0.25!
        Me.Line55.Left = 1.494833!
        Me.Line55.LineWeight = 0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 4.656!
        Me.Line55.Width = 0.0!
        Me.Line55.X1 = 1.494833!
        Me.Line55.X2 = 1.494833!
        Me.Line55.Y1 = 4.656!
        Me.Line55.Y2 = 4.906!
        '
        'Line56
        '
        Me.Line56.Height = 0.25!
        Me.Line56.Left = 1.494833!
        Me.Line56.LineWeight = 0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 5.293!
        Me.Line56.Width = 0.0!
        Me.Line56.X1 = 1.494833!
        Me.Line56.X2 = 1.494833!
        Me.Line56.Y1 = 5.293!
        Me.Line56.Y2 = 5.543!
        '
        'Line57
        '
        Me.Line57.Height = 0.25!
        Me.Line57.Left = 1.494833!
        Me.Line57.LineWeight = 0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 5.877001!
        Me.Line57.Width = 0.0!
        Me.Line57.X1 = 1.494833!
        Me.Line57.X2 = 1.494833!
        Me.Line57.Y1 = 5.877001!
        Me.Line57.Y2 = 6.127001!
        '
        'Line58
        '
        Me.Line58.Height = 0.0!
        Me.Line58.Left = 0.1398335!
        Me.Line58.LineWeight = 0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 6.481!
        Me.Line58.Width = 3.625999!
        Me.Line58.X1 = 0.1398335!
        Me.Line58.X2 = 3.765833!
        Me.Line58.Y1 = 6.481!
        Me.Line58.Y2 = 6.481!
        '
        'Line59
        '
        Me.Line59.Height = 0.0!
        Me.Line59.Left = 0.1408334!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 5.647001!
        Me.Line59.Width = 3.626!
        Me.Line59.X1 = 0.1408334!
        Me.Line59.X2 = 3.766833!
        Me.Line59.Y1 = 5.647001!
        Me.Line59.Y2 = 5.647001!
        '
        'NOAHeader
        '
        Me.NOAHeader.Height = 0.0!
        Me.NOAHeader.Name = "NOAHeader"
        '
        'NOAFooter
        '
        Me.NOAFooter.CanGrow = False
        Me.NOAFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label304, Me.Box11, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label2, Me.Label3, Me.Label41, Me.Label42, Me.Label312, Me.Label45, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label9, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
        Me.NOAFooter.Height = 10.16667!
        Me.NOAFooter.Name = "NOAFooter"
        '
        'Label109
        '
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.291667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "NAME OF PERSON WHOSE BENEFITS WERE DENIED, CHANGED OR STOPPED"
        Me.Label109.Top = 6.875!
        Me.Label109.Width = 3.708333!
        '
        'Label55
        '
        Me.Label55.Height = 0.75!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 9.041667!
        Me.Label55.Width = 4.125!
        '
        'Label50
        '
        Me.Label50.Height = 0.2916667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when you " &
    "ask for it."
        Me.Label50.Top = 8.666667!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 7.833333!
        Me.Label48.Width = 3.958333!
        '
        'Label7
        '
        Me.Label7.Height = 0.6666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.2916667!
        Me.Label7.Width = 4.083333!
        '
        'Label304
        '
        Me.Label304.Height = 0.25!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.04166668!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "YOUR HEARING RIGHTS"
        Me.Label304.Top = 0.04166668!
        Me.Label304.Width = 2.458333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.0!
        Me.Box11.Left = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.166667!
        '
        'Label305
        '
        Me.Label305.Height = 0.3333333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.0!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "If you ask for a hearing before an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, Food Stamps, or Ch" &
    "ild Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label305.Top = 1.083333!
        Me.Label305.Width = 4.166667!
        '
        'Label306
        '
        Me.Label306.Height = 0.3333333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.1666667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label306.Top = 1.416667!
        Me.Label306.Width = 3.5!
        '
        'Label307
        '
        Me.Label307.Height = 0.3333333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.1666667!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label307.Top = 1.75!
        Me.Label307.Width = 3.5!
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
        'Label308
        '
        Me.Label308.Height = 0.3333333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.0!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "extra Cash Aid, Food Stamp" &
    "s or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 2.541667!
        Me.Label308.Width = 3.875!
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
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 1.333333!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Cash Aid"
        Me.Label310.Top = 3.041667!
        Me.Label310.Width = 0.5833333!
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
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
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
        Me.Label33.Text = "To get those supportive services, you must go to the activity the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county told you to atten" &
    "d." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.Label37.Top = 6.083333!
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
        'Label2
        '
        Me.Label2.Height = 0.3333333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1666667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.Top = 6.583333!
        Me.Label2.Width = 3.583333!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "*"
        Me.Label3.Top = 6.25!
        Me.Label3.Width = 0.1666667!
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
        Me.Label41.Top = 6.583333!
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
        Me.Label59.Text = "You may receive child care payments for employment and for activities approved by t" &
    "he county before this notice."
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
        Me.Label61.Top = 4.833333!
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
        Me.Label62.Top = 0.04166668!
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
        Me.Label63.Top = 0.3333333!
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
        Me.Label68.Text = "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Call toll free: 1-800-952-5253 or for hearing or speech impaire" &
    "d who use TDD, 1-800-952-8349."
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
        Me.Label72.Text = "If you do not want to go to the hearing alone, you can bring a friend or someone w" &
    "ith you."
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
        Me.Label73.Top = 0.3333333!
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
    End Sub
End Class
