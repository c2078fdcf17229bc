<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CD9608ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9608ReportSpanish))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtAgencyAddressSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNameSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl1Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl2Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl4Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl5Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln1Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl6Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl7Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl8Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl9Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl10Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl11Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl12Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl13Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl14Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl15Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl16Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln2Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl17Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl18Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl19Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl20Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl21Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl23Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl24Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln4Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl22Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyNameBottomSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyNameTopSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl3Spanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNote = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl7ASpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ln5Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ln6Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ln3Spanish = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chk1Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk2Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk3Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk4Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk5Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk6Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk7Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk8Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk9Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk10Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chk11Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.txtAgencyAddressSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl9Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl10Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl11Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl12Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl13Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl14Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl15Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl16Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl17Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl18Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl19Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl20Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl21Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl23Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl24Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl22Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameBottomSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameTopSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7ASpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk1Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk9Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk10Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk11Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = false
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl7ASpanish, Me.txtAgencyAddressSpanish, Me.txtChildNameSpanish, Me.lbl1Spanish, Me.lbl2Spanish, Me.lbl4Spanish, Me.lbl5Spanish, Me.ln1Spanish, Me.lbl6Spanish, Me.lbl7Spanish, Me.lbl8Spanish, Me.lbl9Spanish, Me.lbl10Spanish, Me.lbl11Spanish, Me.lbl12Spanish, Me.lbl13Spanish, Me.lbl14Spanish, Me.lbl15Spanish, Me.lbl16Spanish, Me.ln2Spanish, Me.lbl17Spanish, Me.lbl18Spanish, Me.lbl19Spanish, Me.lbl20Spanish, Me.lbl21Spanish, Me.lbl23Spanish, Me.lbl24Spanish, Me.ln4Spanish, Me.lbl22Spanish, Me.txtAgencyNameBottomSpanish, Me.txtAgencyNameTopSpanish, Me.lbl3Spanish, Me.lblNote, Me.ln5Spanish, Me.ln6Spanish, Me.ln3Spanish, Me.chk1Spanish, Me.chk2Spanish, Me.chk3Spanish, Me.chk4Spanish, Me.chk5Spanish, Me.chk6Spanish, Me.chk7Spanish, Me.chk8Spanish, Me.chk9Spanish, Me.chk10Spanish, Me.chk11Spanish})
        Me.Detail1.Height = 10.5!
        Me.Detail1.KeepTogether = true
        Me.Detail1.Name = "Detail1"
        '
        'txtAgencyAddressSpanish
        '
        Me.txtAgencyAddressSpanish.DataField = "AgencyAddress"
        Me.txtAgencyAddressSpanish.Height = 0.1666667!
        Me.txtAgencyAddressSpanish.Left = 1.458333!
        Me.txtAgencyAddressSpanish.Name = "txtAgencyAddressSpanish"
        Me.txtAgencyAddressSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyAddressSpanish.Tag = ""
        Me.txtAgencyAddressSpanish.Text = "=Nz([Address1],"""") & "" "" & Nz([Address2],"""") & "" "" & FixCityStateZip([City],[State" &
    "],[ZipCode])"
        Me.txtAgencyAddressSpanish.Top = 10.125!
        Me.txtAgencyAddressSpanish.Width = 6.541667!
        '
        'txtChildNameSpanish
        '
        Me.txtChildNameSpanish.DataField = "ChildName"
        Me.txtChildNameSpanish.Height = 0.1666667!
        Me.txtChildNameSpanish.Left = 1.083333!
        Me.txtChildNameSpanish.Name = "txtChildNameSpanish"
        Me.txtChildNameSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildNameSpanish.Tag = ""
        Me.txtChildNameSpanish.Text = "=FixName([FirstName],[LastName])"
        Me.txtChildNameSpanish.Top = 9.375!
        Me.txtChildNameSpanish.Width = 6.916667!
        '
        'lbl1Spanish
        '
        Me.lbl1Spanish.Height = 0.1666667!
        Me.lbl1Spanish.HyperLink = Nothing
        Me.lbl1Spanish.Left = 0!
        Me.lbl1Spanish.Name = "lbl1Spanish"
        Me.lbl1Spanish.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lbl1Spanish.Tag = ""
        Me.lbl1Spanish.Text = "DEPARTAMENTO DE EDUCACIÓN DE CALIFORNIA"
        Me.lbl1Spanish.Top = 0!
        Me.lbl1Spanish.Width = 4.083333!
        '
        'lbl2Spanish
        '
        Me.lbl2Spanish.Height = 0.3333333!
        Me.lbl2Spanish.HyperLink = Nothing
        Me.lbl2Spanish.Left = 0!
        Me.lbl2Spanish.Name = "lbl2Spanish"
        Me.lbl2Spanish.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lbl2Spanish.Tag = ""
        Me.lbl2Spanish.Text = "Notificación y certificación para" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "niños de 11 y 12 años de edad"
        Me.lbl2Spanish.Top = 0.25!
        Me.lbl2Spanish.Width = 2.708333!
        '
        'lbl4Spanish
        '
        Me.lbl4Spanish.Height = 0.2083333!
        Me.lbl4Spanish.HyperLink = Nothing
        Me.lbl4Spanish.Left = 0!
        Me.lbl4Spanish.Name = "lbl4Spanish"
        Me.lbl4Spanish.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration:" &
    " underline"
        Me.lbl4Spanish.Tag = ""
        Me.lbl4Spanish.Text = "Información importante para las familias"
        Me.lbl4Spanish.Top = 0.9166667!
        Me.lbl4Spanish.Width = 4.666667!
        '
        'lbl5Spanish
        '
        Me.lbl5Spanish.Height = 0.875!
        Me.lbl5Spanish.HyperLink = Nothing
        Me.lbl5Spanish.Left = 0!
        Me.lbl5Spanish.Name = "lbl5Spanish"
        Me.lbl5Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl5Spanish.Tag = ""
        Me.lbl5Spanish.Text = resources.GetString("lbl5Spanish.Text")
        Me.lbl5Spanish.Top = 1.208333!
        Me.lbl5Spanish.Width = 8.0!
        '
        'ln1Spanish
        '
        Me.ln1Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln1Spanish.Height = 0!
        Me.ln1Spanish.Left = 0!
        Me.ln1Spanish.LineWeight = 0!
        Me.ln1Spanish.Name = "ln1Spanish"
        Me.ln1Spanish.Tag = ""
        Me.ln1Spanish.Top = 2.25!
        Me.ln1Spanish.Width = 4.0!
        Me.ln1Spanish.X1 = 0!
        Me.ln1Spanish.X2 = 4.0!
        Me.ln1Spanish.Y1 = 2.25!
        Me.ln1Spanish.Y2 = 2.25!
        '
        'lbl6Spanish
        '
        Me.lbl6Spanish.Height = 0.2083333!
        Me.lbl6Spanish.HyperLink = Nothing
        Me.lbl6Spanish.Left = 4.041667!
        Me.lbl6Spanish.Name = "lbl6Spanish"
        Me.lbl6Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl6Spanish.Tag = ""
        Me.lbl6Spanish.Text = "pueden continuar haciendo uso de dichos servicios"
        Me.lbl6Spanish.Top = 2.083333!
        Me.lbl6Spanish.Width = 3.958333!
        '
        'lbl7Spanish
        '
        Me.lbl7Spanish.Height = 1.041667!
        Me.lbl7Spanish.HyperLink = Nothing
        Me.lbl7Spanish.Left = 0!
        Me.lbl7Spanish.Name = "lbl7Spanish"
        Me.lbl7Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl7Spanish.Tag = ""
        Me.lbl7Spanish.Text = resources.GetString("lbl7Spanish.Text")
        Me.lbl7Spanish.Top = 2.291667!
        Me.lbl7Spanish.Width = 8.0!
        '
        'lbl8Spanish
        '
        Me.lbl8Spanish.Height = 0.3333333!
        Me.lbl8Spanish.HyperLink = Nothing
        Me.lbl8Spanish.Left = 0.2083333!
        Me.lbl8Spanish.Name = "lbl8Spanish"
        Me.lbl8Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl8Spanish.Tag = ""
        Me.lbl8Spanish.Text = "El programa no proporciona los servicios durante el periodo del año en que son req" &
    "ueridos, como por ejemplo en el verano o durante los periodos de receso."
        Me.lbl8Spanish.Top = 3.333333!
        Me.lbl8Spanish.Width = 7.791667!
        '
        'lbl9Spanish
        '
        Me.lbl9Spanish.Height = 0.3333333!
        Me.lbl9Spanish.HyperLink = Nothing
        Me.lbl9Spanish.Left = 0.2083333!
        Me.lbl9Spanish.Name = "lbl9Spanish"
        Me.lbl9Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl9Spanish.Tag = ""
        Me.lbl9Spanish.Text = "El programa no proporciona servicios cuando son requeridos durante el día, como po" &
    "r ejemplo en la mañana temprano, en las noches o los fines de semana."
        Me.lbl9Spanish.Top = 3.666667!
        Me.lbl9Spanish.Width = 7.791667!
        '
        'lbl10Spanish
        '
        Me.lbl10Spanish.Height = 0.2083333!
        Me.lbl10Spanish.HyperLink = Nothing
        Me.lbl10Spanish.Left = 0.2083333!
        Me.lbl10Spanish.Name = "lbl10Spanish"
        Me.lbl10Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl10Spanish.Tag = ""
        Me.lbl10Spanish.Text = "El programa se encuentra muy alejado geograficamente de la escuela donde está insc" &
    "rito el niño."
        Me.lbl10Spanish.Top = 4.0!
        Me.lbl10Spanish.Width = 7.791667!
        '
        'lbl11Spanish
        '
        Me.lbl11Spanish.Height = 0.2083333!
        Me.lbl11Spanish.HyperLink = Nothing
        Me.lbl11Spanish.Left = 0.2083333!
        Me.lbl11Spanish.Name = "lbl11Spanish"
        Me.lbl11Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl11Spanish.Tag = ""
        Me.lbl11Spanish.Text = "El programa se encuentra muy alejado geograficamente de la residencia del padre d" &
    "e familia."
        Me.lbl11Spanish.Top = 4.208333!
        Me.lbl11Spanish.Width = 7.791667!
        '
        'lbl12Spanish
        '
        Me.lbl12Spanish.Height = 0.2083333!
        Me.lbl12Spanish.HyperLink = Nothing
        Me.lbl12Spanish.Left = 0.2083333!
        Me.lbl12Spanish.Name = "lbl12Spanish"
        Me.lbl12Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl12Spanish.Tag = ""
        Me.lbl12Spanish.Text = "El uso del programa crearía enormes obstáculos en cuanto al transporte de nuestra " &
    "familia."
        Me.lbl12Spanish.Top = 4.416667!
        Me.lbl12Spanish.Width = 7.791667!
        '
        'lbl13Spanish
        '
        Me.lbl13Spanish.Height = 0.2083333!
        Me.lbl13Spanish.HyperLink = Nothing
        Me.lbl13Spanish.Left = 0.2083333!
        Me.lbl13Spanish.Name = "lbl13Spanish"
        Me.lbl13Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl13Spanish.Tag = ""
        Me.lbl13Spanish.Text = "No existe un programa con horario previo o posterior al escolar en la escuela de m" &
    "i niño."
        Me.lbl13Spanish.Top = 4.625!
        Me.lbl13Spanish.Width = 7.791667!
        '
        'lbl14Spanish
        '
        Me.lbl14Spanish.Height = 0.2083333!
        Me.lbl14Spanish.HyperLink = Nothing
        Me.lbl14Spanish.Left = 0.2083333!
        Me.lbl14Spanish.Name = "lbl14Spanish"
        Me.lbl14Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl14Spanish.Tag = ""
        Me.lbl14Spanish.Text = "El programa con horario previo o posterior al escolar ya no tiene cupo para mi niñ" &
    "o."
        Me.lbl14Spanish.Top = 4.833333!
        Me.lbl14Spanish.Width = 7.791667!
        '
        'lbl15Spanish
        '
        Me.lbl15Spanish.Height = 0.2083333!
        Me.lbl15Spanish.HyperLink = Nothing
        Me.lbl15Spanish.Left = 0.2083333!
        Me.lbl15Spanish.Name = "lbl15Spanish"
        Me.lbl15Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl15Spanish.Tag = ""
        Me.lbl15Spanish.Text = "No hay un programa con horario previo o posterior al escolar en mi condado."
        Me.lbl15Spanish.Top = 5.041667!
        Me.lbl15Spanish.Width = 7.791667!
        '
        'lbl16Spanish
        '
        Me.lbl16Spanish.Height = 0.3333333!
        Me.lbl16Spanish.HyperLink = Nothing
        Me.lbl16Spanish.Left = 0.2083333!
        Me.lbl16Spanish.Name = "lbl16Spanish"
        Me.lbl16Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl16Spanish.Tag = ""
        Me.lbl16Spanish.Text = "Cualquier otro motivo que provoque que el uso del programa con horario previo o po" &
    "sterior al escolar sea inapropiado para el niño o agobiante para la familia. Fav" &
    "or de describir brevemente el motivo:"
        Me.lbl16Spanish.Top = 5.25!
        Me.lbl16Spanish.Width = 7.791667!
        '
        'ln2Spanish
        '
        Me.ln2Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln2Spanish.Height = 0!
        Me.ln2Spanish.Left = 0.2083333!
        Me.ln2Spanish.LineWeight = 0!
        Me.ln2Spanish.Name = "ln2Spanish"
        Me.ln2Spanish.Tag = ""
        Me.ln2Spanish.Top = 5.791667!
        Me.ln2Spanish.Width = 7.791667!
        Me.ln2Spanish.X1 = 0.2083333!
        Me.ln2Spanish.X2 = 8.0!
        Me.ln2Spanish.Y1 = 5.791667!
        Me.ln2Spanish.Y2 = 5.791667!
        '
        'lbl17Spanish
        '
        Me.lbl17Spanish.Height = 1.708333!
        Me.lbl17Spanish.HyperLink = Nothing
        Me.lbl17Spanish.Left = 0!
        Me.lbl17Spanish.Name = "lbl17Spanish"
        Me.lbl17Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl17Spanish.Tag = ""
        Me.lbl17Spanish.Text = resources.GetString("lbl17Spanish.Text")
        Me.lbl17Spanish.Top = 5.958333!
        Me.lbl17Spanish.Width = 8.0!
        '
        'lbl18Spanish
        '
        Me.lbl18Spanish.Height = 0.1666667!
        Me.lbl18Spanish.HyperLink = Nothing
        Me.lbl18Spanish.Left = 1.618!
        Me.lbl18Spanish.Name = "lbl18Spanish"
        Me.lbl18Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl18Spanish.Tag = ""
        Me.lbl18Spanish.Text = "o parte del día"
        Me.lbl18Spanish.Top = 8.752001!
        Me.lbl18Spanish.Width = 0.8854167!
        '
        'lbl19Spanish
        '
        Me.lbl19Spanish.Height = 0.1666667!
        Me.lbl19Spanish.HyperLink = Nothing
        Me.lbl19Spanish.Left = 2.698!
        Me.lbl19Spanish.Name = "lbl19Spanish"
        Me.lbl19Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl19Spanish.Tag = ""
        Me.lbl19Spanish.Text = "por los motivos indicados anteriormente. Favor de marcar una de las casillas de l" &
    "a izquierda."
        Me.lbl19Spanish.Top = 8.752001!
        Me.lbl19Spanish.Width = 5.302083!
        '
        'lbl20Spanish
        '
        Me.lbl20Spanish.Height = 0.2083333!
        Me.lbl20Spanish.HyperLink = Nothing
        Me.lbl20Spanish.Left = 0!
        Me.lbl20Spanish.Name = "lbl20Spanish"
        Me.lbl20Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl20Spanish.Tag = ""
        Me.lbl20Spanish.Text = "Nombre del niño:"
        Me.lbl20Spanish.Top = 9.375!
        Me.lbl20Spanish.Width = 1.041667!
        '
        'lbl21Spanish
        '
        Me.lbl21Spanish.Height = 0.2083333!
        Me.lbl21Spanish.HyperLink = Nothing
        Me.lbl21Spanish.Left = 0!
        Me.lbl21Spanish.Name = "lbl21Spanish"
        Me.lbl21Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl21Spanish.Tag = ""
        Me.lbl21Spanish.Text = "Firma del padre o tutor legal:"
        Me.lbl21Spanish.Top = 9.625!
        Me.lbl21Spanish.Width = 1.708333!
        '
        'lbl23Spanish
        '
        Me.lbl23Spanish.Height = 0.2083333!
        Me.lbl23Spanish.HyperLink = Nothing
        Me.lbl23Spanish.Left = 0!
        Me.lbl23Spanish.Name = "lbl23Spanish"
        Me.lbl23Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl23Spanish.Tag = ""
        Me.lbl23Spanish.Text = "Nombre de la agencia:"
        Me.lbl23Spanish.Top = 9.875!
        Me.lbl23Spanish.Width = 1.333333!
        '
        'lbl24Spanish
        '
        Me.lbl24Spanish.Height = 0.2083333!
        Me.lbl24Spanish.HyperLink = Nothing
        Me.lbl24Spanish.Left = 0!
        Me.lbl24Spanish.Name = "lbl24Spanish"
        Me.lbl24Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl24Spanish.Tag = ""
        Me.lbl24Spanish.Text = "Domicilio de la agencia:"
        Me.lbl24Spanish.Top = 10.125!
        Me.lbl24Spanish.Width = 1.416667!
        '
        'ln4Spanish
        '
        Me.ln4Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln4Spanish.Height = 0!
        Me.ln4Spanish.Left = 1.708333!
        Me.ln4Spanish.LineWeight = 0!
        Me.ln4Spanish.Name = "ln4Spanish"
        Me.ln4Spanish.Tag = ""
        Me.ln4Spanish.Top = 9.791667!
        Me.ln4Spanish.Width = 6.291667!
        Me.ln4Spanish.X1 = 1.708333!
        Me.ln4Spanish.X2 = 8.0!
        Me.ln4Spanish.Y1 = 9.791667!
        Me.ln4Spanish.Y2 = 9.791667!
        '
        'lbl22Spanish
        '
        Me.lbl22Spanish.Height = 0.2083333!
        Me.lbl22Spanish.HyperLink = Nothing
        Me.lbl22Spanish.Left = 6.208333!
        Me.lbl22Spanish.Name = "lbl22Spanish"
        Me.lbl22Spanish.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
        Me.lbl22Spanish.Tag = ""
        Me.lbl22Spanish.Text = "Fecha:"
        Me.lbl22Spanish.Top = 9.625!
        Me.lbl22Spanish.Width = 0.4166667!
        '
        'txtAgencyNameBottomSpanish
        '
        Me.txtAgencyNameBottomSpanish.DataField = "AgencyName"
        Me.txtAgencyNameBottomSpanish.Height = 0.1666667!
        Me.txtAgencyNameBottomSpanish.Left = 1.375!
        Me.txtAgencyNameBottomSpanish.Name = "txtAgencyNameBottomSpanish"
        Me.txtAgencyNameBottomSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyNameBottomSpanish.Tag = ""
        Me.txtAgencyNameBottomSpanish.Text = "AgencyName"
        Me.txtAgencyNameBottomSpanish.Top = 9.875!
        Me.txtAgencyNameBottomSpanish.Width = 6.625!
        '
        'txtAgencyNameTopSpanish
        '
        Me.txtAgencyNameTopSpanish.DataField = "AgencyName"
        Me.txtAgencyNameTopSpanish.Height = 0.1666667!
        Me.txtAgencyNameTopSpanish.Left = 0!
        Me.txtAgencyNameTopSpanish.Name = "txtAgencyNameTopSpanish"
        Me.txtAgencyNameTopSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyNameTopSpanish.Tag = ""
        Me.txtAgencyNameTopSpanish.Text = "AgencyName"
        Me.txtAgencyNameTopSpanish.Top = 2.083333!
        Me.txtAgencyNameTopSpanish.Width = 4.0!
        '
        'lbl3Spanish
        '
        Me.lbl3Spanish.Height = 0.1770833!
        Me.lbl3Spanish.HyperLink = Nothing
        Me.lbl3Spanish.Left = 0!
        Me.lbl3Spanish.Name = "lbl3Spanish"
        Me.lbl3Spanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl3Spanish.Tag = ""
        Me.lbl3Spanish.Text = "Formulario CD 9608, editado en Diciembre del 2007"
        Me.lbl3Spanish.Top = 0.5833333!
        Me.lbl3Spanish.Width = 2.958333!
        '
        'lblNote
        '
        Me.lblNote.Height = 0.7916667!
        Me.lblNote.HyperLink = Nothing
        Me.lblNote.Left = 3.0!
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Style = "background-color: Aqua; color: Black; font-size: 12pt; font-weight: normal; text-" &
    "align: left"
        Me.lblNote.Tag = ""
        Me.lblNote.Text = "The text for this report is stored in rptCD9608English and rptCD9608Spanish.  Pleas" &
    "e make all necessary formatting changes in these reports and copy them into rptC" &
    "D9608 for the final report."
        Me.lblNote.Top = 0.08333334!
        Me.lblNote.Visible = false
        Me.lblNote.Width = 4.75!
        '
        'lbl7ASpanish
        '
        Me.lbl7ASpanish.Height = 1.251!
        Me.lbl7ASpanish.HyperLink = Nothing
        Me.lbl7ASpanish.Left = 0!
        Me.lbl7ASpanish.Name = "lbl7ASpanish"
        Me.lbl7ASpanish.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.lbl7ASpanish.Tag = ""
        Me.lbl7ASpanish.Text = resources.GetString("lbl7ASpanish.Text")
        Me.lbl7ASpanish.Top = 7.75!
        Me.lbl7ASpanish.Width = 8.0!
        '
        'ln5Spanish
        '
        Me.ln5Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln5Spanish.Height = 0!
        Me.ln5Spanish.Left = 1.333333!
        Me.ln5Spanish.LineWeight = 0!
        Me.ln5Spanish.Name = "ln5Spanish"
        Me.ln5Spanish.Tag = ""
        Me.ln5Spanish.Top = 10.04167!
        Me.ln5Spanish.Width = 6.625!
        Me.ln5Spanish.X1 = 1.333333!
        Me.ln5Spanish.X2 = 7.958333!
        Me.ln5Spanish.Y1 = 10.04167!
        Me.ln5Spanish.Y2 = 10.04167!
        '
        'ln6Spanish
        '
        Me.ln6Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln6Spanish.Height = 0!
        Me.ln6Spanish.Left = 1.416667!
        Me.ln6Spanish.LineWeight = 0!
        Me.ln6Spanish.Name = "ln6Spanish"
        Me.ln6Spanish.Tag = ""
        Me.ln6Spanish.Top = 10.29167!
        Me.ln6Spanish.Width = 6.583333!
        Me.ln6Spanish.X1 = 1.416667!
        Me.ln6Spanish.X2 = 8.0!
        Me.ln6Spanish.Y1 = 10.29167!
        Me.ln6Spanish.Y2 = 10.29167!
        '
        'ln3Spanish
        '
        Me.ln3Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ln3Spanish.Height = 0!
        Me.ln3Spanish.Left = 1.041667!
        Me.ln3Spanish.LineWeight = 0!
        Me.ln3Spanish.Name = "ln3Spanish"
        Me.ln3Spanish.Tag = ""
        Me.ln3Spanish.Top = 9.541667!
        Me.ln3Spanish.Width = 6.958333!
        Me.ln3Spanish.X1 = 1.041667!
        Me.ln3Spanish.X2 = 8.0!
        Me.ln3Spanish.Y1 = 9.541667!
        Me.ln3Spanish.Y2 = 9.541667!
        '
        'chk1Spanish
        '
        Me.chk1Spanish.Height = 0.1667!
        Me.chk1Spanish.Left = 0.02!
        Me.chk1Spanish.Name = "chk1Spanish"
        Me.chk1Spanish.Style = ""
        Me.chk1Spanish.Text = "CheckBox1"
        Me.chk1Spanish.Top = 3.33!
        Me.chk1Spanish.Width = 0.1806!
        '
        'chk2Spanish
        '
        Me.chk2Spanish.Height = 0.1667!
        Me.chk2Spanish.Left = 0.02!
        Me.chk2Spanish.Name = "chk2Spanish"
        Me.chk2Spanish.Style = ""
        Me.chk2Spanish.Text = "CheckBox1"
        Me.chk2Spanish.Top = 3.67!
        Me.chk2Spanish.Width = 0.1806!
        '
        'chk3Spanish
        '
        Me.chk3Spanish.Height = 0.1667!
        Me.chk3Spanish.Left = 0.02!
        Me.chk3Spanish.Name = "chk3Spanish"
        Me.chk3Spanish.Style = ""
        Me.chk3Spanish.Text = "CheckBox1"
        Me.chk3Spanish.Top = 4.0!
        Me.chk3Spanish.Width = 0.1806!
        '
        'chk4Spanish
        '
        Me.chk4Spanish.Height = 0.1667!
        Me.chk4Spanish.Left = 0.02!
        Me.chk4Spanish.Name = "chk4Spanish"
        Me.chk4Spanish.Style = ""
        Me.chk4Spanish.Text = "CheckBox1"
        Me.chk4Spanish.Top = 4.21!
        Me.chk4Spanish.Width = 0.1806!
        '
        'chk5Spanish
        '
        Me.chk5Spanish.Height = 0.1667!
        Me.chk5Spanish.Left = 0.02!
        Me.chk5Spanish.Name = "chk5Spanish"
        Me.chk5Spanish.Style = ""
        Me.chk5Spanish.Text = "CheckBox1"
        Me.chk5Spanish.Top = 4.42!
        Me.chk5Spanish.Width = 0.1806!
        '
        'chk6Spanish
        '
        Me.chk6Spanish.Height = 0.1667!
        Me.chk6Spanish.Left = 0.02!
        Me.chk6Spanish.Name = "chk6Spanish"
        Me.chk6Spanish.Style = ""
        Me.chk6Spanish.Text = "CheckBox1"
        Me.chk6Spanish.Top = 4.63!
        Me.chk6Spanish.Width = 0.1806!
        '
        'chk7Spanish
        '
        Me.chk7Spanish.Height = 0.1667!
        Me.chk7Spanish.Left = 0.02!
        Me.chk7Spanish.Name = "chk7Spanish"
        Me.chk7Spanish.Style = ""
        Me.chk7Spanish.Text = "CheckBox1"
        Me.chk7Spanish.Top = 4.83!
        Me.chk7Spanish.Width = 0.1806!
        '
        'chk8Spanish
        '
        Me.chk8Spanish.Height = 0.1667!
        Me.chk8Spanish.Left = 0.02!
        Me.chk8Spanish.Name = "chk8Spanish"
        Me.chk8Spanish.Style = ""
        Me.chk8Spanish.Text = "CheckBox1"
        Me.chk8Spanish.Top = 5.04!
        Me.chk8Spanish.Width = 0.1806!
        '
        'chk9Spanish
        '
        Me.chk9Spanish.Height = 0.1667!
        Me.chk9Spanish.Left = 0.02!
        Me.chk9Spanish.Name = "chk9Spanish"
        Me.chk9Spanish.Style = ""
        Me.chk9Spanish.Text = "CheckBox1"
        Me.chk9Spanish.Top = 5.25!
        Me.chk9Spanish.Width = 0.1806!
        '
        'chk10Spanish
        '
        Me.chk10Spanish.Height = 0.1667!
        Me.chk10Spanish.Left = 1.458!
        Me.chk10Spanish.Name = "chk10Spanish"
        Me.chk10Spanish.Style = ""
        Me.chk10Spanish.Text = "CheckBox1"
        Me.chk10Spanish.Top = 8.752001!
        Me.chk10Spanish.Width = 0.1806!
        '
        'chk11Spanish
        '
        Me.chk11Spanish.Height = 0.1667!
        Me.chk11Spanish.Left = 2.503!
        Me.chk11Spanish.Name = "chk11Spanish"
        Me.chk11Spanish.Style = ""
        Me.chk11Spanish.Text = "CheckBox1"
        Me.chk11Spanish.Top = 8.752001!
        Me.chk11Spanish.Width = 0.1806!
        '
        'CD9608ReportSpanish
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsmith\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9608]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
    "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAgencyAddressSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl9Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl10Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl11Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl12Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl13Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl14Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl15Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl16Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl17Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl18Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl19Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl20Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl21Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl23Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl24Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl22Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameBottomSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameTopSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7ASpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk1Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk9Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk10Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk11Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents lbl1Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl2Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl4Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl5Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln1Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lbl6Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl7Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl8Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl9Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl10Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl11Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl12Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl13Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl14Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl15Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl16Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln2Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lbl17Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl18Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl19Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildNameSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lbl20Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl21Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl23Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl24Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln4Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lbl22Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyNameBottomSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyNameTopSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddressSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lbl3Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblNote As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lbl7ASpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ln5Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents ln6Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents ln3Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents chk1Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk2Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk3Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk4Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk5Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk6Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk7Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk8Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk9Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk10Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chk11Spanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
