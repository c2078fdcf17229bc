Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultWindowSpanish))
        '
        'CheckBox12
        '
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.Top = 1.2083!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "EligibleHomeless"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.0833!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.Top = 1.625!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NeedCPS"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 4.0833!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox14"
        Me.CheckBox14.Top = 0.6042!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "NeedRisk"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 4.083!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox15.Top = 0.7708!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NeedHousing"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 4.0833!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 1.0938!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedTraining"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 4.0833!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox17.Top = 1.2917!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "NeedEmployment"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 4.0833!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Top = 1.4792!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "NeedIncapacitated"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 4.0833!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Top = 1.6667!
        Me.CheckBox19.Width = 0.1806!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 1.916667!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 0!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label377.Tag = ""
        Me.Label377.Text = "  "
        Me.Label377.Top = 0!
        Me.Label377.Width = 3.916667!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = false
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReason, Me.Label227, Me.Label228})
        Me.GroupHeader5.Height = 0.4791667!
        Me.GroupHeader5.KeepTogether = true
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'txtReason
        '
        Me.txtReason.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtReason.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtReason.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtReason.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.txtReason.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.DataField = "NOAText"
        Me.txtReason.Height = 0.4583333!
        Me.txtReason.Left = 0!
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; vertical-align: bottom; white-space: inherit"
        Me.txtReason.Tag = "Source=NOAText"
        Me.txtReason.Text = Global.Microsoft.VisualBasic.ChrW(61) & """" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [NOAText]"
        Me.txtReason.Top = 0!
        Me.txtReason.Width = 8!
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.042!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "7. Motivo de la resolución:"
        Me.Label227.Top = 0.001!
        Me.Label227.Width = 1.78125!
        '
        'Label228
        '
        Me.Label228.Height = 0.2083333!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 1.833666!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Describa los motivos específicos por los cuales se negaron, modificaron o finaliza" &
    "ron los servicios."
        Me.Label228.Top = 0.001!
        Me.Label228.Width = 6!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        Me.GroupFooter5.Visible = false
        '
        'txtJustificationGroup
        '
        Me.txtJustificationGroup.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text367, Me.Label368, Me.txtActionJustification})
        Me.txtJustificationGroup.DataField = ""
        Me.txtJustificationGroup.Height = 0.4687834!
        Me.txtJustificationGroup.KeepTogether = true
        Me.txtJustificationGroup.Name = "txtJustificationGroup"
        '
        'Text367
        '
        Me.Text367.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Text367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.DataField = "ActionJustification"
        Me.Text367.Height = 0.438!
        Me.Text367.Left = 0!
        Me.Text367.Name = "Text367"
        Me.Text367.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; vertical-align: top"
        Me.Text367.Tag = "Source=NOAText"
        Me.Text367.Text = Global.Microsoft.VisualBasic.ChrW(61) & """" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [ActionJustification]"
        Me.Text367.Top = 0!
        Me.Text367.Width = 8!
        '
        'Label368
        '
        Me.Label368.Height = 0.2083333!
        Me.Label368.HyperLink = "ActionJustification"
        Me.Label368.Left = 0.042!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = "Justificación de la Acción"
        Me.Label368.Top = 0.011!
        Me.Label368.Width = 2.5!
        '
        'txtActionJustification
        '
        Me.txtActionJustification.DataField = "ActionJustification"
        Me.txtActionJustification.Height = 0.1666667!
        Me.txtActionJustification.Left = 6.958333!
        Me.txtActionJustification.Name = "txtActionJustification"
        Me.txtActionJustification.Style = "background-color: Red; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtActionJustification.Tag = ""
        Me.txtActionJustification.Text = "ActionJustification"
        Me.txtActionJustification.Top = 0.04166668!
        Me.txtActionJustification.Visible = false
        Me.txtActionJustification.Width = 1!
        '
        'GroupFooter5_25
        '
        Me.GroupFooter5_25.Height = 0.0!
        Me.GroupFooter5_25.Name = "GroupFooter5_25"
        Me.GroupFooter5_25.Visible = false
        '
        'GroupHeader5_5
        '
        Me.GroupHeader5_5.CanGrow = false
        Me.GroupHeader5_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text270, Me.Label264, Me.Label265, Me.Label266, Me.Line267, Me.Line268, Me.Line269, Me.Text272, Me.Label274, Me.Label432, Me.txtFamilyID, Me.SignImage})
        Me.GroupHeader5_5.Height = 1.166667!
        Me.GroupHeader5_5.KeepTogether = true
        Me.GroupHeader5_5.Name = "GroupHeader5_5"
        Me.GroupHeader5_5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Text270
        '
        Me.Text270.DataField = "AgencyName"
        Me.Text270.Height = 0.1666667!
        Me.Text270.Left = 3.458333!
        Me.Text270.Name = "Text270"
        Me.Text270.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text270.Tag = ""
        Me.Text270.Text = "AgencyName"
        Me.Text270.Top = 0.02083333!
        Me.Text270.Width = 4.5!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166668!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "8. Nombre de la agencia"
        Me.Label264.Top = 0!
        Me.Label264.Width = 3.375!
        '
        'Label265
        '
        Me.Label265.Height = 0.1979167!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0.04166668!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "9. Nombre/Cargo del representante de la agencia"
        Me.Label265.Top = 0.25!
        Me.Label265.Width = 3.375!
        '
        'Label266
        '
        Me.Label266.Height = 0.1979167!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166668!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "10. Firma del representante de la agencia"
        Me.Label266.Top = 0.5!
        Me.Label266.Width = 3.375!
        '
        'Line267
        '
        Me.Line267.Height = 0.0!
        Me.Line267.Left = 3.458333!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.1979167!
        Me.Line267.Width = 4.541667!
        Me.Line267.X1 = 3.458333!
        Me.Line267.X2 = 8.0!
        Me.Line267.Y1 = 0.1979167!
        Me.Line267.Y2 = 0.1979167!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 3.458333!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.4166667!
        Me.Line268.Width = 4.541667!
        Me.Line268.X1 = 3.458333!
        Me.Line268.X2 = 8.0!
        Me.Line268.Y1 = 0.4166667!
        Me.Line268.Y2 = 0.4166667!
        '
        'Line269
        '
        Me.Line269.Height = 0.0!
        Me.Line269.Left = 3.458333!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.6666667!
        Me.Line269.Width = 4.541667!
        Me.Line269.X1 = 3.458333!
        Me.Line269.X2 = 8.0!
        Me.Line269.Y1 = 0.6666667!
        Me.Line269.Y2 = 0.6666667!
        '
        'Text272
        '
        Me.Text272.DataField = "Specialist"
        Me.Text272.Height = 0.1666667!
        Me.Text272.Left = 3.458333!
        Me.Text272.Name = "Text272"
        Me.Text272.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text272.Tag = ""
        Me.Text272.Text = "Specialist"
        Me.Text272.Top = 0.2395833!
        Me.Text272.Width = 4.5!
        '
        'Label274
        '
        Me.Label274.Height = 0.15625!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 1.504861!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": center"
        Me.Label274.Tag = ""
        Me.Label274.Text = "La agencia debe completar la información al reverso antes de que se emita el Avis" &
    "o de Resolución."
        Me.Label274.Top = 0.75!
        Me.Label274.Width = 5.208333!
        '
        'Label432
        '
        Me.Label432.Height = 0.1666667!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 6.666667!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label432.Tag = ""
        Me.Label432.Text = "Family ID:"
        Me.Label432.Top = 1!
        Me.Label432.Width = 0.59375!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 7.270833!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 1!
        Me.txtFamilyID.Width = 0.7083333!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.25!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageData = Nothing
        Me.SignImage.Left = 3.426!
        Me.SignImage.LineWeight = 4.0!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.406!
        Me.SignImage.Width = 4.532!
        '
        'GroupFooter5_5
        '
        Me.GroupFooter5_5.Height = 0.0!
        Me.GroupFooter5_5.Name = "GroupFooter5_5"
        Me.GroupFooter5_5.Visible = false
        '
        'GroupHeader6
        '
        Me.GroupHeader6.CanGrow = false
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label277, Me.Label278, Me.Label279})
        Me.GroupHeader6.Height = 1.125!
        Me.GroupHeader6.KeepTogether = true
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "NOTICE OF ACTION"
        Me.Label277.Top = 0!
        Me.Label277.Width = 3.083333!
        '
        'Label278
        '
        Me.Label278.Height = 0.15625!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "CD-7617 (Rev. 06/14) (REVERSE)"
        Me.Label278.Top = 0.25!
        Me.Label278.Width = 1.697917!
        '
        'Label279
        '
        Me.Label279.Height = 0.5625!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.5416667!
        Me.Label279.Width = 7.875!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        Me.GroupFooter6.Visible = false
        '
        'GroupHeader6_5
        '
        Me.GroupHeader6_5.CanGrow = false
        Me.GroupHeader6_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.txtAgencyPhoneExt, Me.Label388, Me.Label383, Me.Label385, Me.Label381, Me.Label384, Me.Label280, Me.Label281, Me.Label283, Me.Line284, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Line293, Me.Label294, Me.Label295, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label303, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.txtAgency, Me.txtAgencyStreetAddress, Me.Text403, Me.txtAgencyContact, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Line313, Me.Label380, Me.Label382, Me.Label386, Me.Label387, Me.txtAgencyPhone, Me.Label390, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader6_5.Height = 9.364667!
        Me.GroupHeader6_5.KeepTogether = true
        Me.GroupHeader6_5.Name = "GroupHeader6_5"
        '
        'Shape1
        '
        Me.Shape1.Height = 1.427083!
        Me.Shape1.Left = 0.5420001!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!,Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 4.791667!
        Me.Shape1.Width = 7.436!
        '
        'txtAgencyPhoneExt
        '
        Me.txtAgencyPhoneExt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhoneExt.DataField = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.DistinctField = ""
        Me.txtAgencyPhoneExt.Height = 0.1666667!
        Me.txtAgencyPhoneExt.Left = 7.015!
        Me.txtAgencyPhoneExt.Name = "txtAgencyPhoneExt"
        Me.txtAgencyPhoneExt.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtAgencyPhoneExt.SummaryGroup = ""
        Me.txtAgencyPhoneExt.Tag = ""
        Me.txtAgencyPhoneExt.Text = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.Top = 5.864667!
        Me.txtAgencyPhoneExt.Width = 0.875!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.5!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 6.416667!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "  "
        Me.Label388.Top = 3.958333!
        Me.Label388.Width = 1.5625!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.3333333!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 6.375!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "  "
        Me.Label383.Top = 0.5416667!
        Me.Label383.Width = 1.604167!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 3.083333!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 0!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "  "
        Me.Label385.Top = 0.875!
        Me.Label385.Width = 7.979167!
        '
        'Label381
        '
        Me.Label381.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Height = 0.3333333!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 0!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label381.Tag = ""
        Me.Label381.Text = "  "
        Me.Label381.Top = 0.5416667!
        Me.Label381.Width = 4.208333!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.3333333!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 4.958333!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = "  "
        Me.Label384.Top = 0.2083333!
        Me.Label384.Width = 3.020833!
        '
        'Label280
        '
        Me.Label280.Height = 0.1979167!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Paso 1:"
        Me.Label280.Top = 0!
        Me.Label280.Width = 0.5520833!
        '
        'Label281
        '
        Me.Label281.Height = 0.1666667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.5416667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Complete la siguiente información de apelación para solicitar una audiencia local" &
    ":"
        Me.Label281.Top = 0.02083333!
        Me.Label281.Width = 4.333333!
        '
        'Label283
        '
        Me.Label283.Height = 0.15625!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04166668!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Nombre del padre/madre/cuidador(a)"
        Me.Label283.Top = 0.2083333!
        Me.Label283.Width = 2.104167!
        '
        'Line284
        '
        Me.Line284.Height = 0.0!
        Me.Line284.Left = 0!
        Me.Line284.LineWeight = 0.0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 0.5416667!
        Me.Line284.Width = 7.989583!
        Me.Line284.X1 = 0!
        Me.Line284.X2 = 7.989583!
        Me.Line284.Y1 = 0.5416667!
        Me.Line284.Y2 = 0.5416667!
        '
        'Label285
        '
        Me.Label285.Height = 0.15625!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.04166668!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Domicilio"
        Me.Label285.Top = 0.5416667!
        Me.Label285.Width = 0.5104167!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 5!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "N.º de teléfono"
        Me.Label287.Top = 0.2083333!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.25!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Ciudad"
        Me.Label288.Top = 0.5416667!
        Me.Label288.Width = 0.5833333!
        '
        'Label289
        '
        Me.Label289.Height = 0.15625!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.416667!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Código postal"
        Me.Label289.Top = 0.5416667!
        Me.Label289.Width = 0.7291667!
        '
        'Line293
        '
        Me.Line293.Height = 0.0!
        Me.Line293.Left = 0!
        Me.Line293.LineWeight = 0.0!
        Me.Line293.Name = "Line293"
        Me.Line293.Tag = ""
        Me.Line293.Top = 3.958333!
        Me.Line293.Width = 7.989583!
        Me.Line293.X1 = 0!
        Me.Line293.X2 = 7.989583!
        Me.Line293.Y1 = 3.958333!
        Me.Line293.Y2 = 3.958333!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 2.166667!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Firma de la persona que solicita una audiencia local"
        Me.Label294.Top = 3.958333!
        Me.Label294.Width = 3.458333!
        '
        'Label295
        '
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 6.416667!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Fecha"
        Me.Label295.Top = 3.958333!
        Me.Label295.Width = 0.5833333!
        '
        'Label297
        '
        Me.Label297.Height = 0.4583333!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.125!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Marque la casilla si necesita un intérprete en la audiencia local:"
        Me.Label297.Top = 4!
        Me.Label297.Width = 1.583333!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.1666667!
        Me.Box298.Left = 1.75!
        Me.Box298.LineWeight = 0.0!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!,Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 4.125!
        Me.Box298.Width = 0.1666667!
        '
        'Label300
        '
        Me.Label300.Height = 0.1979167!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Paso 2:"
        Me.Label300.Top = 4.458!
        Me.Label300.Width = 0.5520833!
        '
        'Label301
        '
        Me.Label301.Height = 0.15625!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5833333!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Envíe por correo o entregue la solicitud de audiencia local dentro de los 14 días " &
    "posteriores a la recepción de este aviso a:"
        Me.Label301.Top = 4.458!
        Me.Label301.Width = 6.125!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.582639!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label303.Tag = ""
        Me.Label303.Text = "La agencia debe completar esta sección antes de entregar este aviso"
        Me.Label303.Top = 4.624667!
        Me.Label303.Width = 4.229167!
        '
        'Label305
        '
        Me.Label305.Height = 0.2083333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.5833333!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "A. Nombre de la agencia"
        Me.Label305.Top = 4.833!
        Me.Label305.Width = 1.958333!
        '
        'Label306
        '
        Me.Label306.Height = 0.1875!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.5833333!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "B. Dirección de la agencia"
        Me.Label306.Top = 5.083!
        Me.Label306.Width = 1.957639!
        '
        'Label307
        '
        Me.Label307.Height = 0.1979167!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.5833333!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "C. Ciudad/estado/código  postal"
        Me.Label307.Top = 5.333!
        Me.Label307.Width = 2.145833!
        '
        'Label308
        '
        Me.Label308.Height = 0.1979167!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.5833333!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "D. Nombre del contacto de la agencia"
        Me.Label308.Top = 5.583!
        Me.Label308.Width = 2.5!
        '
        'Label309
        '
        Me.Label309.Height = 0.1979167!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.5833333!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "E. Número de teléfono de la agencia"
        Me.Label309.Top = 5.833!
        Me.Label309.Width = 2.416667!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "HearingAgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 3.125!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "HearingAgencyName"
        Me.txtAgency.Top = 4.833!
        Me.txtAgency.Width = 4.833333!
        '
        'txtAgencyStreetAddress
        '
        Me.txtAgencyStreetAddress.DataField = "HearingAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Height = 0.1666667!
        Me.txtAgencyStreetAddress.Left = 3.125!
        Me.txtAgencyStreetAddress.Name = "txtAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyStreetAddress.Tag = ""
        Me.txtAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Top = 5.083!
        Me.txtAgencyStreetAddress.Width = 4.833333!
        '
        'Text403
        '
        Me.Text403.DataField = "HearingAgencyCityState"
        Me.Text403.Height = 0.1666667!
        Me.Text403.Left = 3.125!
        Me.Text403.Name = "Text403"
        Me.Text403.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text403.Tag = ""
        Me.Text403.Text = "=[HearingAgencyCityState] & "" "" & FormatField([HearingAgencyZip],""ZipCode"")"
        Me.Text403.Top = 5.333!
        Me.Text403.Width = 4.833333!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 3.125!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 5.583!
        Me.txtAgencyContact.Width = 4.833333!
        '
        'Label321
        '
        Me.Label321.Height = 0.1979167!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Paso 3:"
        Me.Label321.Top = 6.208!
        Me.Label321.Width = 0.5520833!
        '
        'Label322
        '
        Me.Label322.Height = 0.4791667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.5833333!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 6.208!
        Me.Label322.Width = 7.395833!
        '
        'Label323
        '
        Me.Label323.Height = 0.1979167!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Paso 4:"
        Me.Label323.Top = 6.687!
        Me.Label323.Width = 0.5520833!
        '
        'Label324
        '
        Me.Label324.Height = 0.1666667!

    End Sub

End Class
