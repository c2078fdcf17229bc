<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label348 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line370 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line376 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line385 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text388 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line393 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label394 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label396 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.SpecialistPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text411 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text412 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialistPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.2292!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.4111!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Confirmación de Recibo de su Solicitud de Cuidado Infantil de CalWORKs"
        Me.Label1.Top = 0!
        Me.Label1.Width = 5.9167!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label340, Me.Label348, Me.Label351, Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label357, Me.Label358, Me.Label359, Me.Label360, Me.Label361, Me.Label362, Me.Label363, Me.Label364, Me.Label366, Me.Label367, Me.Label368, Me.Line369, Me.Line370, Me.Line376, Me.Label379, Me.Label380, Me.Label381, Me.Label382, Me.Label383, Me.Label384, Me.Line385, Me.Line386, Me.Text388, Me.Label389, Me.Label390, Me.Line393, Me.Label394, Me.Label396, Me.SpecialistPhone, Me.Label335, Me.Label403, Me.Label404, Me.Label408, Me.Label409, Me.Text411, Me.Text412, Me.AgencyName, Me.TextBox1})
        Me.GroupFooter1.Height = 9.99!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label340
        '
        Me.Label340.Height = 0.2083333!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 0.3854167!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label340.Tag = ""
        Me.Label340.Text = "Si usted y su proveedor resultan ser elegibles, se le enviará una Notificación de " & _
            "Acción de"
        Me.Label340.Top = 0.96875!
        Me.Label340.Width = 6.15625!
        '
        'Label348
        '
        Me.Label348.Height = 0.9166667!
        Me.Label348.HyperLink = Nothing
        Me.Label348.Left = 0.07291666!
        Me.Label348.Name = "Label348"
        Me.Label348.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label348.Tag = ""
        Me.Label348.Text = resources.GetString("Label348.Text")
        Me.Label348.Top = 2.802083!
        Me.Label348.Width = 6.385417!
        '
        'Label351
        '
        Me.Label351.Height = 0.21875!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 1.5!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline"
        Me.Label351.Tag = ""
        Me.Label351.Text = "Aprobación"
        Me.Label351.Top = 1.145833!
        Me.Label351.Width = 0.90625!
        '
        'Label352
        '
        Me.Label352.Height = 0.2083333!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 0.3854167!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label352.Tag = ""
        Me.Label352.Text = "cuidado infantil,"
        Me.Label352.Top = 1.145833!
        Me.Label352.Width = 1.125!
        '
        'Label353
        '
        Me.Label353.Height = 0.2291667!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 0.3854167!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label353.Tag = ""
        Me.Label353.Text = "arreglos para pagarle a su proveedor de cuidado infantil por sus servicios."
        Me.Label353.Top = 1.322917!
        Me.Label353.Width = 6.072917!
        '
        'Label354
        '
        Me.Label354.Height = 0.21875!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 0.375!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label354.Tag = ""
        Me.Label354.Text = "Si usted o su proveedor no son elegibles, se le enviará una Notificación de Acció" & _
            "n,"
        Me.Label354.Top = 1.708333!
        Me.Label354.Width = 6.083333!
        '
        'Label355
        '
        Me.Label355.Height = 0.21875!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 0.375!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline"
        Me.Label355.Tag = ""
        Me.Label355.Text = "Negación"
        Me.Label355.Top = 1.875!
        Me.Label355.Width = 0.7916667!
        '
        'Label357
        '
        Me.Label357.Height = 0.2083333!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 5.5!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label357.Tag = ""
        Me.Label357.Text = "de Servicios"
        Me.Label357.Top = 1.875!
        Me.Label357.Width = 0.9583333!
        '
        'Label358
        '
        Me.Label358.Height = 0.21875!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.75!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "Negación"
        Me.Label358.Top = 1.875!
        Me.Label358.Width = 0.75!
        '
        'Label359
        '
        Me.Label359.Height = 0.2083333!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 1.166667!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label359.Tag = ""
        Me.Label359.Text = "de Servicios de Cuidado Infantil. Si usted recibe una"
        Me.Label359.Top = 1.885417!
        Me.Label359.Width = 3.583333!
        '
        'Label360
        '
        Me.Label360.Height = 0.2083333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 0.375!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "de Cuidado Infantil y no está de acuerdo con la negación o que no le aprobamos la " & _
            ""
        Me.Label360.Top = 2.0625!
        Me.Label360.Width = 6.083333!
        '
        'Label361
        '
        Me.Label361.Height = 0.2083333!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 0.375!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label361.Tag = ""
        Me.Label361.Text = "cantidad correcta por las horas de cuidado infantil, tiene el "
        Me.Label361.Top = 2.229167!
        Me.Label361.Width = 4.052083!
        '
        'Label362
        '
        Me.Label362.Height = 0.21875!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.427083!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline"
        Me.Label362.Tag = ""
        Me.Label362.Text = "DERECHO DE APELAR"
        Me.Label362.Top = 2.229167!
        Me.Label362.Width = 2.03125!
        '
        'Label363
        '
        Me.Label363.Height = 0.2083333!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 0.375!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "la"
        Me.Label363.Top = 2.541667!
        Me.Label363.Width = 0.2083333!
        '
        'Label364
        '
        Me.Label364.Height = 0.2083333!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 0.5520833!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Negación."
        Me.Label364.Top = 2.541667!
        Me.Label364.Width = 0.7916667!
        '
        'Label366
        '
        Me.Label366.Height = 0.2083333!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 2.333333!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label366.Tag = ""
        Me.Label366.Text = "para solicitar referencias de cuidado infantil con licencia."
        Me.Label366.Top = 4.614583!
        Me.Label366.Width = 4.083333!
        '
        'Label367
        '
        Me.Label367.Height = 0.2395833!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.07291666!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label367.Tag = ""
        Me.Label367.Text = "Si necesita ayuda para encontrar un proveedor de cuidado infantil, por favor comun" & _
            "íquese con"
        Me.Label367.Top = 3.8125!
        Me.Label367.Width = 6.46875!
        '
        'Label368
        '
        Me.Label368.Height = 0.2395833!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 3.145833!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = ", a"
        Me.Label368.Top = 4.125!
        Me.Label368.Width = 0.2916667!
        '
        'Line369
        '
        Me.Line369.Height = 0!
        Me.Line369.Left = 3.4375!
        Me.Line369.LineWeight = 0!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 4.28125!
        Me.Line369.Width = 3.03125!
        Me.Line369.X1 = 3.4375!
        Me.Line369.X2 = 6.46875!
        Me.Line369.Y1 = 4.28125!
        Me.Line369.Y2 = 4.28125!
        '
        'Line370
        '
        Me.Line370.Height = 0!
        Me.Line370.Left = 0.05208333!
        Me.Line370.LineWeight = 0!
        Me.Line370.Name = "Line370"
        Me.Line370.Tag = ""
        Me.Line370.Top = 4.28125!
        Me.Line370.Width = 3.072917!
        Me.Line370.X1 = 0.05208333!
        Me.Line370.X2 = 3.125!
        Me.Line370.Y1 = 4.28125!
        Me.Line370.Y2 = 4.28125!
        '
        'Line376
        '
        Me.Line376.Height = 0!
        Me.Line376.Left = 0.04166668!
        Me.Line376.LineWeight = 0!
        Me.Line376.Name = "Line376"
        Me.Line376.Tag = ""
        Me.Line376.Top = 4.833333!
        Me.Line376.Width = 2.25!
        Me.Line376.X1 = 0.04166668!
        Me.Line376.X2 = 2.291667!
        Me.Line376.Y1 = 4.833333!
        Me.Line376.Y2 = 4.833333!
        '
        'Label379
        '
        Me.Label379.Height = 0.2083333!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 0.07291666!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label379.Tag = ""
        Me.Label379.Text = "[Staff Name]"
        Me.Label379.Top = 4.291667!
        Me.Label379.Width = 3.072917!
        '
        'Label380
        '
        Me.Label380.Height = 0.2083333!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 4.34375!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label380.Tag = ""
        Me.Label380.Text = "[Child Care Agency]"
        Me.Label380.Top = 4.291667!
        Me.Label380.Width = 1.416667!
        '
        'Label381
        '
        Me.Label381.Height = 0.2083333!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 0.6770833!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label381.Tag = ""
        Me.Label381.Text = "[Phone #]"
        Me.Label381.Top = 4.875!
        Me.Label381.Width = 0.7083333!
        '
        'Label382
        '
        Me.Label382.Height = 0.2083333!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 0.07291666!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "Gracias."
        Me.Label382.Top = 5.4375!
        Me.Label382.Width = 0.9270833!
        '
        'Label383
        '
        Me.Label383.Height = 0.2083333!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 0.07291666!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "Sinceramente,"
        Me.Label383.Top = 5.78125!
        Me.Label383.Width = 1.041667!
        '
        'Label384
        '
        Me.Label384.Height = 0.2395833!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 6.333333!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = ", "
        Me.Label384.Top = 6.208333!
        Me.Label384.Width = 0.1145833!
        '
        'Line385
        '
        Me.Line385.Height = 0!
        Me.Line385.Left = 3.395833!
        Me.Line385.LineWeight = 0!
        Me.Line385.Name = "Line385"
        Me.Line385.Tag = ""
        Me.Line385.Top = 6.427083!
        Me.Line385.Width = 2.9375!
        Me.Line385.X1 = 3.395833!
        Me.Line385.X2 = 6.333333!
        Me.Line385.Y1 = 6.427083!
        Me.Line385.Y2 = 6.427083!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 0.05208333!
        Me.Line386.LineWeight = 0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 6.427083!
        Me.Line386.Width = 3.072917!
        Me.Line386.X1 = 0.05208333!
        Me.Line386.X2 = 3.125!
        Me.Line386.Y1 = 6.427083!
        Me.Line386.Y2 = 6.427083!
        '
        'Text388
        '
        Me.Text388.CanGrow = False
        Me.Text388.DataField = "SpecialistName"
        Me.Text388.Height = 0.2076389!
        Me.Text388.Left = 0.07291666!
        Me.Text388.Name = "Text388"
        Me.Text388.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center; ddo-char-set: 1"
        Me.Text388.Tag = ""
        Me.Text388.Text = "SpecialistName"
        Me.Text388.Top = 6.1875!
        Me.Text388.Width = 3.072917!
        '
        'Label389
        '
        Me.Label389.Height = 0.2083333!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.07291666!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" & _
            "t: 1"
        Me.Label389.Tag = ""
        Me.Label389.Text = "[Staff Name]"
        Me.Label389.Top = 6.46875!
        Me.Label389.Width = 3.072917!
        '
        'Label390
        '
        Me.Label390.Height = 0.2083333!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 4.78125!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-" & _
            "set: 1"
        Me.Label390.Tag = ""
        Me.Label390.Text = "[Title]"
        Me.Label390.Top = 6.468056!
        Me.Label390.Width = 0.4375!
        '
        'Line393
        '
        Me.Line393.Height = 0!
        Me.Line393.Left = 0.07291666!
        Me.Line393.LineWeight = 0!
        Me.Line393.Name = "Line393"
        Me.Line393.Tag = ""
        Me.Line393.Top = 6.979167!
        Me.Line393.Width = 3.072916!
        Me.Line393.X1 = 0.07291666!
        Me.Line393.X2 = 3.145833!
        Me.Line393.Y1 = 6.979167!
        Me.Line393.Y2 = 6.979167!
        '
        'Label394
        '
        Me.Label394.Height = 0.2083333!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 1.109722!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; ddo-char-" & _
            "set: 1"
        Me.Label394.Tag = ""
        Me.Label394.Text = "[Telephone #]"
        Me.Label394.Top = 7.020833!
        Me.Label394.Width = 0.9895833!
        '
        'Label396
        '
        Me.Label396.Height = 0.2083333!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 0.375!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label396.Tag = ""
        Me.Label396.Text = "la decisión. Al reverso de la Notificación de Acción está la información sobre com" & _
            "o apelar "
        Me.Label396.Top = 2.395833!
        Me.Label396.Width = 6.083333!
        '
        'SpecialistPhone
        '
        Me.SpecialistPhone.CanGrow = False
        Me.SpecialistPhone.DataField = "SpecialistPhone"
        Me.SpecialistPhone.Height = 0.2076389!
        Me.SpecialistPhone.Left = 0.08333334!
        Me.SpecialistPhone.Name = "SpecialistPhone"
        Me.SpecialistPhone.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" & _
            "t-align: center; ddo-char-set: 1"
        Me.SpecialistPhone.Tag = ""
        Me.SpecialistPhone.Text = "SpecialistPhone"
        Me.SpecialistPhone.Top = 6.75!
        Me.SpecialistPhone.Width = 3.083333!
        '
        'Label335
        '
        Me.Label335.Height = 0.5104167!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 0.07291666!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label335.Tag = ""
        Me.Label335.Text = "Una vez que tengamos la información necesaria de usted, su niños y su proveedor de" & _
            " cuidado infantil, tenemos diez días para tomar una decisión sobre su elegibilid" & _
            "ad."
        Me.Label335.Top = 0.3645833!
        Me.Label335.Width = 6.385417!
        '
        'Label403
        '
        Me.Label403.Height = 0.2083333!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 2.40625!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label403.Tag = ""
        Me.Label403.Text = "de Servicios de Cuidado Infantil y nuestra oficina hará los"
        Me.Label403.Top = 1.145833!
        Me.Label403.Width = 4.052083!
        '
        'Label404
        '
        Me.Label404.Height = 0.2291667!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 0.411111!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decorat" & _
            "ion: underline"
        Me.Label404.Tag = ""
        Me.Label404.Text = "Confirmación de Recibo de su Solicitud de Cuidado Infantil de CalWORKs"
        Me.Label404.Top = 0.03125!
        Me.Label404.Width = 5.916667!
        '
        'Label408
        '
        Me.Label408.Height = 0.2395833!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 0.04166668!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: right"
        Me.Label408.Tag = ""
        Me.Label408.Text = " *"
        Me.Label408.Top = 0.96875!
        Me.Label408.Width = 0.2916667!
        '
        'Label409
        '
        Me.Label409.Height = 0.2395833!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0.04166668!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: right"
        Me.Label409.Tag = ""
        Me.Label409.Text = " *"
        Me.Label409.Top = 1.708333!
        Me.Label409.Width = 0.2916667!
        '
        'Text411
        '
        Me.Text411.CanGrow = False
        Me.Text411.DataField = "SpecialistName"
        Me.Text411.Height = 0.2076389!
        Me.Text411.Left = 0.0625!
        Me.Text411.Name = "Text411"
        Me.Text411.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center"
        Me.Text411.Tag = ""
        Me.Text411.Text = "SpecialistName"
        Me.Text411.Top = 4.052083!
        Me.Text411.Width = 3.072917!
        '
        'Text412
        '
        Me.Text412.CanGrow = False
        Me.Text412.DataField = "SpecialistPhone"
        Me.Text412.Height = 0.2076389!
        Me.Text412.Left = 0.0625!
        Me.Text412.Name = "Text412"
        Me.Text412.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center"
        Me.Text412.Tag = ""
        Me.Text412.Text = "SpecialistPhone"
        Me.Text412.Top = 4.583333!
        Me.Text412.Width = 2.229167!
        '
        'AgencyName
        '
        Me.AgencyName.CanGrow = False
        Me.AgencyName.DataField = "AgencyName"
        Me.AgencyName.Height = 0.2076389!
        Me.AgencyName.Left = 3.5!
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center"
        Me.AgencyName.Tag = ""
        Me.AgencyName.Text = "AgencyName"
        Me.AgencyName.Top = 4.052083!
        Me.AgencyName.Width = 2.916667!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "SpecialistTitle"
        Me.TextBox1.Height = 0.2076389!
        Me.TextBox1.Left = 3.396!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SpecialistTitle"
        Me.TextBox1.Top = 6.187!
        Me.TextBox1.Width = 2.875!
        '
        'Header2
        '
        Me.Header2.Height = 0!
        Me.Header2.Name = "Header2"
        Me.Header2.Visible = False
        '
        'Footer2
        '
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label37})
        Me.Footer2.Height = 0.1875!
        Me.Footer2.Name = "Footer2"
        Me.Footer2.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Line1, Me.Label6, Me.Line2, Me.Label7, Me.Line4, Me.Line6, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Label8, Me.Label9, Me.Line7, Me.TextBox6, Me.Label10, Me.Line8, Me.Label11, Me.Label12, Me.Label13, Me.Shape1, Me.Label14, Me.Label15, Me.Label17, Me.Label18, Me.Label19, Me.Line9, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.TextBox7, Me.Label26, Me.Label27, Me.TextBox8, Me.Label2, Me.Shape2, Me.Label4, Me.Label16, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36})
        Me.GroupHeader2.Height = 9.40625!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label5
        '
        Me.Label5.Height = 0.1979167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.744792!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "[Date]"
        Me.Label5.Top = 0.01041675!
        Me.Label5.Width = 0.75!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.02604175!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.2291667!
        Me.Line1.Width = 2.666666!
        Me.Line1.X1 = 0.02604175!
        Me.Line1.X2 = 2.692708!
        Me.Line1.Y1 = 0.2291667!
        Me.Line1.Y2 = 0.2291667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1875!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.744792!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "[Case Name]"
        Me.Label6.Top = 0.2812501!
        Me.Label6.Width = 1.229167!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.02604175!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.4895834!
        Me.Line2.Width = 2.666666!
        Me.Line2.X1 = 0.02604175!
        Me.Line2.X2 = 2.692708!
        Me.Line2.Y1 = 0.4895834!
        Me.Line2.Y2 = 0.4895834!
        '
        'Label7
        '
        Me.Label7.Height = 0.1875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.744792!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "[Address]"
        Me.Label7.Top = 0.5416667!
        Me.Label7.Width = 0.9791667!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.02604175!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.7500001!
        Me.Line4.Width = 2.666666!
        Me.Line4.X1 = 0.02604175!
        Me.Line4.X2 = 2.692708!
        Me.Line4.Y1 = 0.7500001!
        Me.Line4.Y2 = 0.7500001!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.02604175!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.020833!
        Me.Line6.Width = 2.666666!
        Me.Line6.X1 = 0.02604175!
        Me.Line6.X2 = 2.692708!
        Me.Line6.Y1 = 1.020833!
        Me.Line6.Y2 = 1.020833!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "NOADate"
        Me.TextBox2.Height = 0.2076389!
        Me.TextBox2.Left = 0.06770842!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "NOADate"
        Me.TextBox2.Top = 1.490116E-08!
        Me.TextBox2.Width = 2.583333!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "FamilyName"
        Me.TextBox3.Height = 0.2076389!
        Me.TextBox3.Left = 0.06770842!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FamilyName"
        Me.TextBox3.Top = 0.2604167!
        Me.TextBox3.Width = 2.583333!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "StreetAddress"
        Me.TextBox4.Height = 0.2076389!
        Me.TextBox4.Left = 0.06770842!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "StreetAddress"
        Me.TextBox4.Top = 0.5208334!
        Me.TextBox4.Width = 2.586111!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "FamCityStateZipCode"
        Me.TextBox5.Height = 0.2076389!
        Me.TextBox5.Left = 0.06770842!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.TextBox5.Top = 0.7812501!
        Me.TextBox5.Width = 2.586111!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.04687508!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Estimado(a)"
        Me.Label8.Top = 1.208333!
        Me.Label8.Width = 0.8854167!
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.609375!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = ", [Participant's Name]"
        Me.Label9.Top = 1.1875!
        Me.Label9.Width = 1.53125!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.9322917!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.4375!
        Me.Line7.Width = 2.666666!
        Me.Line7.X1 = 0.9322917!
        Me.Line7.X2 = 3.598958!
        Me.Line7.Y1 = 1.4375!
        Me.Line7.Y2 = 1.4375!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "FamilyName"
        Me.TextBox6.Height = 0.2076389!
        Me.TextBox6.Left = 0.9635417!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "FamilyName"
        Me.TextBox6.Top = 1.208333!
        Me.TextBox6.Width = 2.583333!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.04687508!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Hemos recibido su solicitud para servicios de Cuidado Infantil de CalWORKs Etapa " & _
            "1 en"
        Me.Label10.Top = 1.5!
        Me.Label10.Width = 6.427083!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.02604175!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.885417!
        Me.Line8.Width = 1.09375!
        Me.Line8.X1 = 0.02604175!
        Me.Line8.X2 = 1.119792!
        Me.Line8.Y1 = 1.885417!
        Me.Line8.Y2 = 1.885417!
        '
        'Label11
        '
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.119792!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "[Date]."
        Me.Label11.Top = 1.708333!
        Me.Label11.Width = 0.5625!
        '
        'Label12
        '
        Me.Label12.Height = 0.7395833!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.04687508!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.Top = 1.958333!
        Me.Label12.Width = 6.260417!
        '
        'Label13
        '
        Me.Label13.Height = 0.9166667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.04687508!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.Top = 2.791667!
        Me.Label13.Width = 6.270833!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 1.052083!
        Me.Shape1.Left = 0.3177084!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 3.864583!
        Me.Shape1.Width = 5.65625!
        '
        'Label14
        '
        Me.Label14.Height = 0.21875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.3385417!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Por favor, asegúrese de entregar"
        Me.Label14.Top = 4.114583!
        Me.Label14.Width = 2.302083!
        '
        'Label15
        '
        Me.Label15.Height = 0.21875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.3281251!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "IMPORTANTE:"
        Me.Label15.Top = 3.885417!
        Me.Label15.Width = 1.145833!
        '
        'Label17
        '
        Me.Label17.Height = 0.21875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.640625!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline"
        Me.Label17.Tag = ""
        Me.Label17.Text = "TODA"
        Me.Label17.Top = 4.114583!
        Me.Label17.Width = 0.5416667!
        '
        'Label18
        '
        Me.Label18.Height = 0.21875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.182292!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "la información que se le ha pedido a "
        Me.Label18.Top = 4.114583!
        Me.Label18.Width = 2.708333!
        '
        'Label19
        '
        Me.Label19.Height = 0.21875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.307292!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "[Due Date]"
        Me.Label19.Top = 4.34375!
        Me.Label19.Width = 0.7604167!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 1.348958!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 4.572917!
        Me.Line9.Width = 0.958334!
        Me.Line9.X1 = 1.348958!
        Me.Line9.X2 = 2.307292!
        Me.Line9.Y1 = 4.572917!
        Me.Line9.Y2 = 4.572917!
        '
        'Label20
        '
        Me.Label20.Height = 0.21875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.3385417!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "más tardar el "
        Me.Label20.Top = 4.34375!
        Me.Label20.Width = 0.96875!
        '
        'Label21
        '
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.04687508!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Los dos formularios más importantes con esta carta son:"
        Me.Label21.Top = 4.979167!
        Me.Label21.Width = 6.427083!
        '
        'Label22
        '
        Me.Label22.Height = 0.3958333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.2968751!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Por favor, complete y envíe la Solicitud del Participante-Proveedor de Servicios d" & _
            "e Cuidado Infantil de CalWORKs Etapa 1."
        Me.Label22.Top = 5.6875!
        Me.Label22.Width = 6.177083!
        '
        'Label23
        '
        Me.Label23.Height = 0.3958333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.2343751!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "1. Solicitud del Participante-Proveedor de Servicios de Cuidado Infantil de CalWO" & _
            "RKs Etapa 1 (ST1-05):"
        Me.Label23.Top = 5.25!
        Me.Label23.Width = 5.489583!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.2343751!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "2. Lista del Participante (ST1-10A):"
        Me.Label24.Top = 6.177083!
        Me.Label24.Width = 6.239583!
        '
        'Label25
        '
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.744792!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "[City, State, Zip Code]"
        Me.Label25.Top = 0.8020834!
        Me.Label25.Width = 1.729167!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "EffectiveDateDisplay"
        Me.TextBox7.Height = 0.1875!
        Me.TextBox7.Left = 0.1197917!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "EffectiveDateDisplay"
        Me.TextBox7.Top = 1.6875!
        Me.TextBox7.Width = 0.8958333!
        '
        'Label26
        '
        Me.Label26.Height = 0.21875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.078125!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "para así poder decidir su elegibilidad"
        Me.Label26.Top = 4.34375!
        Me.Label26.Width = 2.8125!
        '
        'Label27
        '
        Me.Label27.Height = 0.21875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.3385417!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "para Cuidado Infantil de CalWORKs Etapa 1."
        Me.Label27.Top = 4.572917!
        Me.Label27.Width = 5.552083!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "EffectiveDate"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 1.390625!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: center"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "EffectiveDate"
        Me.TextBox8.Top = 4.375!
        Me.TextBox8.Width = 0.875!
        '
        'Label2
        '
        Me.Label2.Height = 0.3958333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.219!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Por favor, revise la Lista del Participante para ver cuáles puntos están marcados." & _
            " Los ÚNICOS formularios y documentos que necesitará entregar a nuestra oficina s" & _
            "on aquellos "
        Me.Label2.Top = 6.531!
        Me.Label2.Width = 6.1875!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 1.114583!
        Me.Shape2.Left = 0.2495555!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 7.270583!
        Me.Shape2.Width = 5.645833!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.447472!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "¡Es importante que nos proporcione la información de "
        Me.Label4.Top = 7.281!
        Me.Label4.Width = 4.375!
        '
        'Label16
        '
        Me.Label16.Height = 0.21875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.2599722!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "IMPORTANTE:"
        Me.Label16.Top = 7.281!
        Me.Label16.Width = 1.145833!
        '
        'Label28
        '
        Me.Label28.Height = 0.21875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.405806!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoratio" & _
            "n: underline"
        Me.Label28.Tag = ""
        Me.Label28.Text = "TODA"
        Me.Label28.Top = 7.49975!
        Me.Label28.Width = 0.5833333!
        '
        'Label29
        '
        Me.Label29.Height = 0.2083333!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.2703888!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "información de usted y de su proveedor de cuidado infantil dentro de 30 días "
        Me.Label29.Top = 7.708083!
        Me.Label29.Width = 5.572917!
        '
        'Label30
        '
        Me.Label30.Height = 0.21875!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.989139!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "la"
        Me.Label30.Top = 7.49975!
        Me.Label30.Width = 0.8333333!
        '
        'Label31
        '
        Me.Label31.Height = 0.21875!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.270389!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "fecha de esta carta,"
        Me.Label31.Top = 7.916416!
        Me.Label31.Width = 1.479167!
        '
        'Label32
        '
        Me.Label32.Height = 0.1979167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.770389!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "podríamos negar su solicitud de cuidado "
        Me.Label32.Top = 7.916416!
        Me.Label32.Width = 3.083333!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.2703888!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "elegibilidad necesaria lo más pronto posible! Si no recibimos"
        Me.Label33.Top = 7.49975!
        Me.Label33.Width = 4.15625!
        '
        'Label34
        '
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.2703888!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "después de la "
        Me.Label34.Top = 7.916416!
        Me.Label34.Width = 1.052083!
        '
        'Label35
        '
        Me.Label35.Height = 0.2083333!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.2703888!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "infantil."
        Me.Label35.Top = 8.124749!
        Me.Label35.Width = 0.9895833!
        '
        'Label36
        '
        Me.Label36.Height = 0.2083333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.2183055!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "que estén marcados    ."
        Me.Label36.Top = 6.885167!
        Me.Label36.Width = 1.708333!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label37
        '
        Me.Label37.Height = 0.1875!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "ST1-10 Rev. 3/10 (Confirmation of Receipt of Participant Request)  SPANISH"
        Me.Label37.Top = 0.0!
        Me.Label37.Width = 4.791667!
        '
        'FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
            "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST110]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " &
                    "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialistPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text411, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text412, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label340 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label348 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label355 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label366 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line370 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line376 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label379 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label380 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label381 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label384 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line385 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line386 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text388 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label390 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line393 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label394 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label396 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SpecialistPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label335 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label403 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label404 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label408 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label409 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text411 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text412 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
