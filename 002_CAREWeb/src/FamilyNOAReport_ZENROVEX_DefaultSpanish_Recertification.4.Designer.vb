Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Visual Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification))
        '
        'Label497
        '
        Me.Label497.Top = 3.426916!
        Me.Label497.Width = 6.64625!
        '
        'Line501
        '
        Me.Line501.Height = 0!
        Me.Line501.Left = 0!
        Me.Line501.LineWeight = 2.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 3.375!
        Me.Line501.Width = 8.0!
        Me.Line501.X1 = 0!
        Me.Line501.X2 = 8.0!
        Me.Line501.Y1 = 3.375!
        Me.Line501.Y2 = 3.375!
        '
        'Label510
        '
        Me.Label510.Height = 0.1458333!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 2.31!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Tamaño anterior          Tamaño actual "
        Me.Label510.Top = 5.722!
        Me.Label510.Width = 1.941!
        '
        'Label512
        '
        Me.Label512.Height = 0.1458333!
        Me.Label512.HyperLink = Nothing
        Me.Label512.Left = 5.207!
        Me.Label512.Name = "Label512"
        Me.Label512.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label512.Tag = ""
        Me.Label512.Text = "Elegibilidad para los servicios previa     "
        Me.Label512.Top = 5.223!
        Me.Label512.Width = 1.739583!
        '
        'Label527
        '
        Me.Label527.Height = 0.1458333!
        Me.Label527.HyperLink = Nothing
        Me.Label527.Left = 5.164!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label527.Tag = ""
        Me.Label527.Text = "Necesidad de los servicios previa"
        Me.Label527.Top = 4.615!
        Me.Label527.Width = 1.645667!
        '
        'Label528
        '
        Me.Label528.Height = 0.1458333!
        Me.Label528.HyperLink = Nothing
        Me.Label528.Left = 2.833333!
        Me.Label528.Name = "Label528"
        Me.Label528.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label528.Tag = ""
        Me.Label528.Text = "Necesidad de los servicios actual"
        Me.Label528.Top = 4.922083!
        Me.Label528.Width = 1.749667!
        '
        'Label545
        '
        Me.Label545.Height = 0.2083333!
        Me.Label545.HyperLink = Nothing
        Me.Label545.Left = 4.659!
        Me.Label545.Name = "Label545"
        Me.Label545.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label545.Tag = ""
        Me.Label545.Text = "no ha cambiado "
        Me.Label545.Top = 3.855!
        Me.Label545.Width = 1.052083!
        '
        'Label546
        '
        Me.Label546.Height = 0.2083333!
        Me.Label546.HyperLink = Nothing
        Me.Label546.Left = 5.829!
        Me.Label546.Name = "Label546"
        Me.Label546.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label546.Tag = ""
        Me.Label546.Text = ". Usted recibirá los "
        Me.Label546.Top = 3.855!
        Me.Label546.Width = 1.636!
        '
        'Label547
        '
        Me.Label547.Height = 0.1458333!
        Me.Label547.HyperLink = Nothing
        Me.Label547.Left = 3.273!
        Me.Label547.Name = "Label547"
        Me.Label547.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" & "set: 1"
        Me.Label547.Tag = ""
        Me.Label547.Text = "Tipo de programa(s)"
        Me.Label547.Top = 4.219!
        Me.Label547.Width = 2.02125!
        '
        'Label549
        '
        Me.Label549.Height = 0.1875!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 0.3336944!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 0"
        Me.Label549.Tag = ""
        Me.Label549.Text = "Las cuotas mensuales de familia que paga cambiarán a partir del _________.  "
        Me.Label549.Top = 6.17825!
        Me.Label549.Width = 4.643306!
        '
        'Label551
        '
        Me.Label551.Height = 0.1458333!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 1.789!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label551.Tag = ""
        Me.Label551.Text = " Medio tiempo / Tiempo completo" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Label551.Top = 6.522!
        Me.Label551.Width = 1.728083!
        '
        'Label554
        '
        Me.Label554.Height = 0.1875!
        Me.Label554.HyperLink = Nothing
        Me.Label554.Left = 4.727!
        Me.Label554.Name = "Label554"
        Me.Label554.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 0"
        Me.Label554.Tag = ""
        Me.Label554.Text = "Sus cuotas eran de $__________________________ . "
        Me.Label554.Top = 6.189!
        Me.Label554.Width = 3.166!
        '
        'Label555
        '
        Me.Label555.Height = 0.15625!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 4.141!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label555.Tag = ""
        Me.Label555.Text = "Fecha"
        Me.Label555.Top = 6.335001!
        Me.Label555.Width = 0.3333333!
        '
        'Label559
        '
        Me.Label559.Height = 0.1458333!
        Me.Label559.HyperLink = Nothing
        Me.Label559.Left = 5.95!
        Me.Label559.Name = "Label559"
        Me.Label559.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label559.Tag = ""
        Me.Label559.Text = "Medio tiempo / Tiempo completo"
        Me.Label559.Top = 6.335001!
        Me.Label559.Width = 1.655!
        '
        'Label561
        '
        Me.Label561.Height = 0.1978333!
        Me.Label561.HyperLink = Nothing
        Me.Label561.Left = 0.1253611!
        Me.Label561.Name = "Label561"
        Me.Label561.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 0"
        Me.Label561.Tag = ""
        Me.Label561.Text = "Las nuevas cuotas serán de $  _____________________________."
        Me.Label561.Top = 6.376167!
        Me.Label561.Width = 4.009639!
        '
        'Label563
        '
        Me.Label563.Height = 0.1875!
        Me.Label563.HyperLink = Nothing
        Me.Label563.Left = 4.768372E-07!
        Me.Label563.Name = "Label563"
        Me.Label563.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label563.Tag = ""
        Me.Label563.Text = "Como resultado de la recertificación, su horario de cuidado infantil ha cambiado "
        Me.Label563.Top = 3.855!
        Me.Label563.Width = 5.067!
        '
        'Label370
        '
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 1.629861!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 0!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "  "
        Me.Label370.Top = 1.6875!
        Me.Label370.Width = 3.625!
        '
        'Label414
        '
        Me.Label414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Height = 1.2!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 0!
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label414.Tag = ""
        Me.Label414.Text = "  "
        Me.Label414.Top = 0.2604167!
        Me.Label414.Width = 8.0!
        '
        'Label371
        '
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 1.629861!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 3.791667!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "  "
        Me.Label371.Top = 1.6875!
        Me.Label371.Width = 4.207334!
        '
        'Label4
        '
        Me.Label4.Height = 0.2291667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.15625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "AVISO DE RESOLUCIÓN - RECERTIFICACIÓN"
        Me.Label4.Top = 0!
        Me.Label4.Width = 3.677083!
        '
        'Label157
        '
        Me.Label157.Height = 0.2291667!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 2.104167!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label157.Tag = ""
        Me.Label157.Text = "INFORMACIÓN URGENTE PARA LOS PADRES "
        Me.Label157.Top = 0.2708333!
        Me.Label157.Width = 3.78125!
        '
        'Label158
        '
        Me.Label158.Height = 0.2291667!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 11pt; font-style: italic; font-weight: bold; text-align:" & " left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1. INFORMACIÓN DE LOS PADRES"
        Me.Label158.Top = 1.489583!
        Me.Label158.Width = 2.96875!
        '
        'Label169
        '
        Me.Label169.Height = 0.2291667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.791667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 11pt; font-style: italic; font-weight: bold; text-align:" & " left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "2. INFORMACIÓN DE LA AGENCIA"
        Me.Label169.Top = 1.489583!
        Me.Label169.Width = 2.916667!
        '
        'Label205
        '
        Me.Label205.Height = 0.1458333!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.125!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label205.Tag = ""
        Me.Label205.Text = "Nombre del padre/madre A"
        Me.Label205.Top = 1.885417!
        Me.Label205.Width = 1.979!
        '
        'Label206
        '
        Me.Label206.Height = 0.1458333!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.125!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Nombre del padre/madre B"
        Me.Label206.Top = 2.177083!
        Me.Label206.Width = 2.565!
        '
        'Label207
        '
        Me.Label207.Height = 0.1458333!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 0.125!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Dirección "
        Me.Label207.Top = 2.46875!
        Me.Label207.Width = 0.698!
        '
        'Label208
        '
        Me.Label208.Height = 0.1458333!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 0.125!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label208.Tag = ""
        Me.Label208.Text = "Ciudad, Estado, Código postal"
        Me.Label208.Top = 2.802083!
        Me.Label208.Width = 1.354167!
        '
        'Label209
        '
        Me.Label209.Height = 0.1458333!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 3.875!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label209.Tag = ""
        Me.Label209.Text = "Dirección de la agencia, Ciudad, Estado, Código postal"
        Me.Label209.Top = 3.125!
        Me.Label209.Width = 4.041667!
        '
        'Label210
        '
        Me.Label210.Height = 0.1458333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.125!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Teléfono"
        Me.Label210.Top = 3.135417!
        Me.Label210.Width = 0.6979167!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.1458333!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 1.71875!
        Me.txtFamilyName.Width = 3.020833!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 0.1458333!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.010417!
        Me.txtSecondaryName.Width = 3.0!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.1458333!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-s" &
    "pace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.302083!
        Me.txtStreetAddress.Width = 3.041667!
        '
        'PrimaryHomePhone
        '
        Me.PrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Height = 0.1666667!
        Me.PrimaryHomePhone.Left = 0.1458333!
        Me.PrimaryHomePhone.Name = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 0"
        Me.PrimaryHomePhone.Tag = ""
        Me.PrimaryHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.PrimaryHomePhone.Top = 2.96875!
        Me.PrimaryHomePhone.Width = 1.416667!
        '
        'Line417
        '
        Me.Line417.Height = 0!
        Me.Line417.Left = 3.875!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 3.134722!
        Me.Line417.Width = 3.75!
        Me.Line417.X1 = 3.875!
        Me.Line417.X2 = 7.625!
        Me.Line417.Y1 = 3.134722!
        Me.Line417.Y2 = 3.134722!
        '
        'Label482
        '
        Me.Label482.Height = 0.2291667!
        Me.Label482.HyperLink = Nothing
        Me.Label482.Left = 1.947917!
        Me.Label482.Name = "Label482"
        Me.Label482.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align" &
    ": center"
        Me.Label482.Tag = ""
        Me.Label482.Text = "Guarde una copia de este aviso para sus registros."
        Me.Label482.Top = 1.229167!
        Me.Label482.Width = 4.09375!
        '
        'Line484
        '
        Me.Line484.Height = 0!
        Me.Line484.Left = 0.125!
        Me.Line484.LineWeight = 0.0!
        Me.Line484.Name = "Line484"
        Me.Line484.Tag = ""
        Me.Line484.Top = 2.177083!
        Me.Line484.Width = 3.375!
        Me.Line484.X1 = 0.125!
        Me.Line484.X2 = 3.5!
        Me.Line484.Y1 = 2.177083!
        Me.Line484.Y2 = 2.177083!
        '
        'Line485
        '
        Me.Line485.Height = 0!
        Me.Line485.Left = 0.125!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 1.885417!
        Me.Line485.Width = 3.375!
        Me.Line485.X1 = 0.125!
        Me.Line485.X2 = 3.5!
        Me.Line485.Y1 = 1.885417!
        Me.Line485.Y2 = 1.885417!
        '
        'Line486
        '
        Me.Line486.Height = 0!
        Me.Line486.Left = 0.125!
        Me.Line486.LineWeight = 0.0!
        Me.Line486.Name = "Line486"
        Me.Line486.Tag = ""
        Me.Line486.Top = 3.135417!
        Me.Line486.Width = 3.375!
        Me.Line486.X1 = 0.125!
        Me.Line486.X2 = 3.5!
        Me.Line486.Y1 = 3.135417!
        Me.Line486.Y2 = 3.135417!
        '
        'Line487
        '
        Me.Line487.Height = 0!
        Me.Line487.Left = 0.125!
        Me.Line487.LineWeight = 0.0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 2.46875!
        Me.Line487.Width = 3.375!
        Me.Line487.X1 = 0.125!
        Me.Line487.X2 = 3.5!
        Me.Line487.Y1 = 2.46875!
        Me.Line487.Y2 = 2.46875!
        '
        'Label266
        '
        Me.Label266.Height = 0.1666667!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 3.875!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Firma del representante de la agencia autorizado                        Fecha"
        Me.Label266.Top = 2.177083!
        Me.Label266.Width = 3.75!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 3.895833!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 2.635417!
        Me.txtAgencyName.Width = 3.6875!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "Specialist"
        Me.txtSpecialist.Height = 0.1662501!
        Me.txtSpecialist.Left = 3.896!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "Specialist"
        Me.txtSpecialist.Top = 1.708!
        Me.txtSpecialist.Width = 2.708333!
        '
        'Line500
        '
        Me.Line500.Height = 0!
        Me.Line500.Left = 0.125!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 2.802083!
        Me.Line500.Width = 3.375!
        Me.Line500.X1 = 0.125!
        Me.Line500.X2 = 3.5!
        Me.Line500.Y1 = 2.802083!
        Me.Line500.Y2 = 2.802083!
        '
        'Line502
        '
        Me.Line502.Height = 0!
        Me.Line502.Left = 3.875!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 2.801389!
        Me.Line502.Width = 3.75!
        Me.Line502.X1 = 3.875!
        Me.Line502.X2 = 7.625!
        Me.Line502.Y1 = 2.801389!
        Me.Line502.Y2 = 2.801389!
        '
        'Line503
        '
        Me.Line503.Height = 0!
        Me.Line503.Left = 3.875!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 2.176389!
        Me.Line503.Width = 3.75!
        Me.Line503.X1 = 3.875!
        Me.Line503.X2 = 7.625!
        Me.Line503.Y1 = 2.176389!
        Me.Line503.Y2 = 2.176389!
        '
        'Line504
        '
        Me.Line504.Height = 0!
        Me.Line504.Left = 3.875!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.884722!
        Me.Line504.Width = 3.75!
        Me.Line504.X1 = 3.875!
        Me.Line504.X2 = 7.625!
        Me.Line504.Y1 = 1.884722!
        Me.Line504.Y2 = 1.884722!
        '
        'Line505
        '
        Me.Line505.Height = 0!
        Me.Line505.Left = 3.875!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 2.46875!
        Me.Line505.Width = 3.75!
        Me.Line505.X1 = 3.875!
        Me.Line505.X2 = 7.625!
        Me.Line505.Y1 = 2.46875!
        Me.Line505.Y2 = 2.46875!
        '
        'Label506
        '
        Me.Label506.Height = 0.1458333!
        Me.Label506.HyperLink = Nothing
        Me.Label506.Left = 3.875!
        Me.Label506.Name = "Label506"
        Me.Label506.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label506.Tag = ""
        Me.Label506.Text = "Nombre de la agencia"
        Me.Label506.Top = 2.812!
        Me.Label506.Width = 1.863!
        '
        'Label507
        '
        Me.Label507.Height = 0.1458333!
        Me.Label507.HyperLink = Nothing
        Me.Label507.Left = 3.875!
        Me.Label507.Name = "Label507"
        Me.Label507.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label507.Tag = ""
        Me.Label507.Text = "Teléfono de la agencia"
        Me.Label507.Top = 2.479!
        Me.Label507.Width = 1.573!
        '
        'Label508
        '
        Me.Label508.Height = 0.1458333!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 3.875!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Nombre del representante de la agencia autorizado   "
        Me.Label508.Top = 1.896!
        Me.Label508.Width = 3.791667!
        '
        'AgencyCityStateZip
        '
        Me.AgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Height = 0.1666667!
        Me.AgencyCityStateZip.Left = 3.895833!
        Me.AgencyCityStateZip.Name = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.AgencyCityStateZip.Tag = ""
        Me.AgencyCityStateZip.Text = "=[AgencyStreetAddress]+', '+[AgencyCityState]+' '+FormatField([AgencyZip],""ZipC" &
    "ode"")"
        Me.AgencyCityStateZip.Top = 2.958333!
        Me.AgencyCityStateZip.Width = 3.916667!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "CityStateZip"
        Me.CityStateZip.Height = 0.1666667!
        Me.CityStateZip.Left = 0.146!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-s" &
    "pace: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "=[CityState]+' '+FormatField([ZipCode],""ZipCode"")"
        Me.CityStateZip.Top = 2.624!
        Me.CityStateZip.Width = 3.3125!
        '
        'AgencyPhone
        '
        Me.AgencyPhone.DataField = "AgencyPhone"
        Me.AgencyPhone.Height = 0.15625!
        Me.AgencyPhone.Left = 3.896!
        Me.AgencyPhone.Name = "AgencyPhone"
        Me.AgencyPhone.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.AgencyPhone.Tag = ""
        Me.AgencyPhone.Text = "AgencyPhone"
        Me.AgencyPhone.Top = 2.302!
        Me.AgencyPhone.Width = 0.9999998!
        '
        'TxtCurrentNeedStatus
        '
        Me.TxtCurrentNeedStatus.CanGrow = False
        Me.TxtCurrentNeedStatus.DataField = "CurrentNeedStatus"
        Me.TxtCurrentNeedStatus.Height = 0.125!
        Me.TxtCurrentNeedStatus.Left = 2.215!
        Me.TxtCurrentNeedStatus.Name = "TxtCurrentNeedStatus"
        Me.TxtCurrentNeedStatus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentNeedStatus.Tag = ""
        Me.TxtCurrentNeedStatus.Text = "CurrentNeedStatus"
        Me.TxtCurrentNeedStatus.Top = 4.736!
        Me.TxtCurrentNeedStatus.Width = 3.650001!
        '
        'TxtPreviousEligibility
        '
        Me.TxtPreviousEligibility.CanGrow = False
        Me.TxtPreviousEligibility.DataField = "PreviousEligibility"
        Me.TxtPreviousEligibility.Height = 0.1249159!
        Me.TxtPreviousEligibility.Left = 3.937!
        Me.TxtPreviousEligibility.Name = "TxtPreviousEligibility"
        Me.TxtPreviousEligibility.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtPreviousEligibility.Tag = ""
        Me.TxtPreviousEligibility.Text = "PreviousEligibility"
        Me.TxtPreviousEligibility.Top = 5.048001!
        Me.TxtPreviousEligibility.Width = 3.49!
        '
        'TxtCurrentEligibility
        '
        Me.TxtCurrentEligibility.CanGrow = False
        Me.TxtCurrentEligibility.DataField = "CurrentEligibility"
        Me.TxtCurrentEligibility.Height = 0.1354162!
        Me.TxtCurrentEligibility.Left = 2.217!
        Me.TxtCurrentEligibility.Name = "TxtCurrentEligibility"
        Me.TxtCurrentEligibility.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentEligibility.Tag = ""
        Me.TxtCurrentEligibility.Text = "CurrentEligibility"
        Me.TxtCurrentEligibility.Top = 5.235001!
        Me.TxtCurrentEligibility.Width = 2.658!
        '
        'TxtCurrentFamilySize
        '
        Me.TxtCurrentFamilySize.DataField = "CurrentFamilySize"
        Me.TxtCurrentFamilySize.Height = 0.11!
        Me.TxtCurrentFamilySize.Left = 3.384!
        Me.TxtCurrentFamilySize.Name = "TxtCurrentFamilySize"
        Me.TxtCurrentFamilySize.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1; " &
    "ddo-wrap-mode: nowrap"
        Me.TxtCurrentFamilySize.Tag = ""
        Me.TxtCurrentFamilySize.Text = "CurrentFamilySize"
        Me.TxtCurrentFamilySize.Top = 5.547!
        Me.TxtCurrentFamilySize.Width = 0.4583333!
        '
        'TxtCurrentFamilyIncome
        '
        Me.TxtCurrentFamilyIncome.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TxtCurrentFamilyIncome.DataField = "CurrentFamilyIncome"
        Me.TxtCurrentFamilyIncome.Height = 0.1315554!
        Me.TxtCurrentFamilyIncome.Left = 3.002!
        Me.TxtCurrentFamilyIncome.Name = "TxtCurrentFamilyIncome"
        Me.TxtCurrentFamilyIncome.OutputFormat = resources.GetString("TxtCurrentFamilyIncome.OutputFormat")
        Me.TxtCurrentFamilyIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; " &
    "ddo-wrap-mode: nowrap"
        Me.TxtCurrentFamilyIncome.Tag = ""
        Me.TxtCurrentFamilyIncome.Text = "CurrentFamilyIncome"
        Me.TxtCurrentFamilyIncome.Top = 5.871!
        Me.TxtCurrentFamilyIncome.Width = 0.5816391!
        '
        'TxtPreviousFamilySize
        '
        Me.TxtPreviousFamilySize.DataField = "PreviousFamilySize"
        Me.TxtPreviousFamilySize.Height = 0.11!
        Me.TxtPreviousFamilySize.Left = 2.419!
        Me.TxtPreviousFamilySize.Name = "TxtPreviousFamilySize"
        Me.TxtPreviousFamilySize.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1; " &
    "ddo-wrap-mode: nowrap"
        Me.TxtPreviousFamilySize.Tag = ""
        Me.TxtPreviousFamilySize.Text = "PreviousFamilySize"
        Me.TxtPreviousFamilySize.Top = 5.547!
        Me.TxtPreviousFamilySize.Width = 0.4583333!
        '
        'TxtPreviousFamilyIncome
        '
        Me.TxtPreviousFamilyIncome.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TxtPreviousFamilyIncome.DataField = "PreviousFamilyIncome"
        Me.TxtPreviousFamilyIncome.Height = 0.1322498!
        Me.TxtPreviousFamilyIncome.Left = 2.068!
        Me.TxtPreviousFamilyIncome.Name = "TxtPreviousFamilyIncome"
        Me.TxtPreviousFamilyIncome.OutputFormat = resources.GetString("TxtPreviousFamilyIncome.OutputFormat")
        Me.TxtPreviousFamilyIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; " &
    "ddo-wrap-mode: nowrap"
        Me.TxtPreviousFamilyIncome.Tag = ""
        Me.TxtPreviousFamilyIncome.Text = "PreviousFamilyIncome"
        Me.TxtPreviousFamilyIncome.Top = 5.871!
        Me.TxtPreviousFamilyIncome.Width = 0.5730002!
        '
        'txtPreviousPartTimeRate
        '
        Me.txtPreviousPartTimeRate.CanGrow = False
        Me.txtPreviousPartTimeRate.DataField = "PreviousRate"
        Me.txtPreviousPartTimeRate.Height = 0.1354167!
        Me.txtPreviousPartTimeRate.Left = 5.937!
        Me.txtPreviousPartTimeRate.Name = "txtPreviousPartTimeRate"
        Me.txtPreviousPartTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPreviousPartTimeRate.Tag = ""
        Me.txtPreviousPartTimeRate.Text = "PreviousRate"
        Me.txtPreviousPartTimeRate.Top = 6.178!
        Me.txtPreviousPartTimeRate.Width = 1.777639!
        '
        'TxtCurrentPartTimeRate
        '
        Me.TxtCurrentPartTimeRate.CanGrow = False
        Me.TxtCurrentPartTimeRate.DataField = "CurrentRate"
        Me.TxtCurrentPartTimeRate.Height = 0.1458333!
        Me.TxtCurrentPartTimeRate.Left = 1.812!
        Me.TxtCurrentPartTimeRate.Name = "TxtCurrentPartTimeRate"
        Me.TxtCurrentPartTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentPartTimeRate.Tag = ""
        Me.TxtCurrentPartTimeRate.Text = "CurrentRate"
        Me.TxtCurrentPartTimeRate.Top = 6.356!
        Me.TxtCurrentPartTimeRate.Width = 1.886!
        '
        'TxtFamilyFeeEffectiveDate
        '
        Me.TxtFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.TxtFamilyFeeEffectiveDate.Height = 0.125!
        Me.TxtFamilyFeeEffectiveDate.Left = 3.989!
        Me.TxtFamilyFeeEffectiveDate.Name = "TxtFamilyFeeEffectiveDate"
        Me.TxtFamilyFeeEffectiveDate.OutputFormat = resources.GetString("TxtFamilyFeeEffectiveDate.OutputFormat")
        Me.TxtFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.TxtFamilyFeeEffectiveDate.Tag = ""
        Me.TxtFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.TxtFamilyFeeEffectiveDate.Top = 6.164001!
        Me.TxtFamilyFeeEffectiveDate.Width = 0.5630002!
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 6.125361!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 5.792834!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 6.583694!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 5.792834!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "ScheduleChanged"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 4.486001!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 3.855!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "ScheduleNotChanged"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 5.628!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 3.855!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "NeedStatusChanged"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 0.125!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 4.458001!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "EligibilityChanged"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 0.115!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 5.068!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "FamilySizeChanged"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 0.115!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 5.556!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "FamilyIncomeChanged"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 0.115!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 5.891!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "FamilyFeeRateChanged"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 0.115!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"

    End Sub

End Class
