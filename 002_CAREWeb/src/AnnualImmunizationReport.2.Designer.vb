Partial Public Class AnnualImmunizationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AnnualImmunizationReport))
        Dim GrapeCity_ActiveReports_Data_OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAgencyProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyProviderCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line61 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalChildren_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalAllReq_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPBE_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPME_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalIEP_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalMissingVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalPolio_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalDTP_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalMMR_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalHepB_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalVar_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalHib_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalCond_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalTME_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalOverDue_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalAtoG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyProviderCounty = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text264 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtAgencyProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyProviderCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalChildren_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAllReq_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPBE_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPME_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalIEP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalMissingVac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPolio_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalDTP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalMMR_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalHepB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalVar_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalHib_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalCond_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalTME_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalOverDue_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAtoG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyProviderCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyProviderName, Me.txtAgencyProviderCity, Me.Label91, Me.Label51, Me.Label52, Me.Shape1, Me.Label53, Me.Line48, Me.Label54, Me.Shape2, Me.Label55, Me.Label56, Me.Shape3, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label539, Me.Line537, Me.Label61, Me.Line49, Me.Label62, Me.Line50, Me.Label63, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.Label64, Me.Line51, Me.Label65, Me.Line52, Me.Label66, Me.Line53, Me.Label67, Me.Line54, Me.Label68, Me.Line55, Me.Label69, Me.Line56, Me.Label70, Me.Line57, Me.Label71, Me.Line58, Me.Label72, Me.Line59, Me.Label73, Me.Line60, Me.Label74, Me.Label75, Me.Line61, Me.Label76, Me.Label77, Me.Label78, Me.lblTotalChildren_2, Me.Label79, Me.Label80, Me.txtTotalAllReq_2, Me.Label81, Me.Label82, Me.lblTotalPBE_2, Me.Label83, Me.lblTotalPME_2, Me.Label84, Me.lblTotalIEP_2, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.lblTotalMissingVac, Me.lblTotalPolio_2, Me.lblTotalDTP_2, Me.lblTotalMMR_2, Me.Label92, Me.Label93, Me.Label94, Me.lblTotalHepB_2, Me.lblTotalVar_2, Me.lblTotalHib_2, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.lblTotalCond_2, Me.Label100, Me.lblTotalTME_2, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.lblTotalOverDue_2, Me.Label106, Me.Label107, Me.lblTotalAtoG, Me.Label108, Me.Label109, Me.txtAgencyProviderCounty, Me.Text264, Me.txtAgencyProviderAddress, Me.Line1, Me.Label23})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 8.868167!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtAgencyProviderName
        '
        Me.txtAgencyProviderName.DataField = "AgencyProviderName"
        Me.txtAgencyProviderName.Height = 0.1369999!
        Me.txtAgencyProviderName.Left = 1.93!
        Me.txtAgencyProviderName.Name = "txtAgencyProviderName"
        Me.txtAgencyProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtAgencyProviderName.Tag = ""
        Me.txtAgencyProviderName.Text = "AgencyProviderName"
        Me.txtAgencyProviderName.Top = 0.686!
        Me.txtAgencyProviderName.Width = 2.382!
        '
        'txtAgencyProviderCity
        '
        Me.txtAgencyProviderCity.DataField = "AgencyProviderCity"
        Me.txtAgencyProviderCity.Height = 0.1666667!
        Me.txtAgencyProviderCity.Left = 5.932!
        Me.txtAgencyProviderCity.Name = "txtAgencyProviderCity"
        Me.txtAgencyProviderCity.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtAgencyProviderCity.Tag = ""
        Me.txtAgencyProviderCity.Text = "AgencyProviderCity"
        Me.txtAgencyProviderCity.Top = 1.442!
        Me.txtAgencyProviderCity.Width = 1.25!
        '
        'Label91
        '
        Me.Label91.Height = 0.3030002!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 5.04!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label91.Tag = ""
        Me.Label91.Text = "                          Students are missing doses.Please indicate the total num" &
    "ber of students missing each vaccine:"
        Me.Label91.Top = 5.891!
        Me.Label91.Width = 2.817!
        '
        'Label51
        '
        Me.Label51.Height = 0.4170001!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.02499992!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Child Care" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IMMUNIZATION ASSESSMENT"
        Me.Label51.Top = 1.490116E-08!
        Me.Label51.Width = 2.099!
        '
        'Label52
        '
        Me.Label52.Height = 0.4680001!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.145!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal" &
    "; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Facility" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Information"
        Me.Label52.Top = 0.823!
        Me.Label52.Width = 0.822!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.3560001!
        Me.Shape1.Left = 0.281!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.4670001!
        Me.Shape1.Width = 0.4069999!
        '
        'Label53
        '
        Me.Label53.Height = 0.228!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.354!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-s" &
    "et: 0"
        Me.Label53.Tag = ""
        Me.Label53.Text = "1"
        Me.Label53.Top = 0.554!
        Me.Label53.Width = 0.2809999!
        '
        'Line48
        '
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 5.401671E-08!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 0.4170001!
        Me.Line48.Width = 8.243999!
        Me.Line48.X1 = 5.401671E-08!
        Me.Line48.X2 = 8.243999!
        Me.Line48.Y1 = 0.4170001!
        Me.Line48.Y2 = 0.4170001!
        '
        'Label54
        '
        Me.Label54.Height = 0.4680001!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.1249997!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal" &
    "; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Contact" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Information"
        Me.Label54.Top = 2.095!
        Me.Label54.Width = 0.822!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.3560001!
        Me.Shape2.Left = 0.2609996!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.739!
        Me.Shape2.Width = 0.4069999!
        '
        'Label55
        '
        Me.Label55.Height = 0.228!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.334!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-s" &
    "et: 0"
        Me.Label55.Tag = ""
        Me.Label55.Text = "2"
        Me.Label55.Top = 1.826!
        Me.Label55.Width = 0.2809999!
        '
        'Label56
        '
        Me.Label56.Height = 0.4680001!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.1229997!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal" &
    "; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Summary" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Report"
        Me.Label56.Top = 3.137!
        Me.Label56.Width = 0.822!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.3560001!
        Me.Shape3.Left = 0.2589996!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 2.781!
        Me.Shape3.Width = 0.4069999!
        '
        'Label57
        '
        Me.Label57.Height = 0.228!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.332!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-s" &
    "et: 0"
        Me.Label57.Tag = ""
        Me.Label57.Text = "3"
        Me.Label57.Top = 2.868!
        Me.Label57.Width = 0.2809999!
        '
        'Label58
        '
        Me.Label58.Height = 0.2190001!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.9889999!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = "FACILITY INFORMATION"
        Me.Label58.Top = 0.467!
        Me.Label58.Width = 2.099!
        '
        'Label59
        '
        Me.Label59.Height = 0.2190001!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.943!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "DESIGNATED FACILITY CONTACT"
        Me.Label59.Top = 1.739!
        Me.Label59.Width = 2.407!
        '
        'Label60
        '
        Me.Label60.Height = 0.2190001!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.977!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "FACILITY STAFF MEMBER COMPLETING THIS FORM"
        Me.Label60.Top = 2.781!
        Me.Label60.Width = 3.647!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 1.092!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Facility Name:"
        Me.Label539.Top = 0.698!
        Me.Label539.Width = 0.8009999!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 1.841!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.823!
        Me.Line537.Width = 2.537001!
        Me.Line537.X1 = 1.841!
        Me.Line537.X2 = 4.378001!
        Me.Line537.Y1 = 0.823!
        Me.Line537.Y2 = 0.823!
        '
        'Label61
        '
        Me.Label61.Height = 0.1666667!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 1.092!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "Facility Number:"
        Me.Label61.Top = 0.957!
        Me.Label61.Width = 0.9680001!
        '
        'Line49
        '
        Me.Line49.Height = 0.0!
        Me.Line49.Left = 1.977!
        Me.Line49.LineWeight = 0.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 1.077!
        Me.Line49.Width = 2.355!
        Me.Line49.X1 = 1.977!
        Me.Line49.X2 = 4.332!
        Me.Line49.Y1 = 1.077!
        Me.Line49.Y2 = 1.077!
        '
        'Label62
        '
        Me.Label62.Height = 0.1666667!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 1.092!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "County:"
        Me.Label62.Top = 1.494!
        Me.Label62.Width = 0.9680001!
        '
        'Line50
        '
        Me.Line50.Height = 1.072884E-06!
        Me.Line50.Left = 1.549!
        Me.Line50.LineWeight = 0.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 1.609!
        Me.Line50.Width = 2.783!
        Me.Line50.X1 = 1.549!
        Me.Line50.X2 = 4.332!
        Me.Line50.Y1 = 1.609!
        Me.Line50.Y2 = 1.609001!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 1.092!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Type:"
        Me.Label63.Top = 1.218!
        Me.Label63.Width = 0.364!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "private"
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 1.653!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-family: Times New Roman; font-size: 8.25pt; font-weight: normal; ddo-char-se" &
    "t: 1"
        Me.CheckBox1.Text = "private"
        Me.CheckBox1.Top = 1.218!
        Me.CheckBox1.Width = 0.51!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "public"
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 2.424!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-family: Times New Roman; font-size: 8.25pt; font-weight: normal; ddo-char-se" &
    "t: 1"
        Me.CheckBox2.Text = "public"
        Me.CheckBox2.Top = 1.218!
        Me.CheckBox2.Width = 0.51!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "headstart"
        Me.CheckBox3.Height = 0.2!
        Me.CheckBox3.Left = 3.233!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-family: Times New Roman; font-size: 8.25pt; font-weight: normal; ddo-char-se" &
    "t: 1"
        Me.CheckBox3.Text = "headstart"
        Me.CheckBox3.Top = 1.218!
        Me.CheckBox3.Width = 0.6550002!
        '
        'Label64
        '
        Me.Label64.Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.072!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Name:"
        Me.Label64.Top = 1.97!
        Me.Label64.Width = 0.4050002!
        '
        'Line51
        '
        Me.Line51.Height = 0.0!
        Me.Line51.Left = 1.477!
        Me.Line51.LineWeight = 0.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 2.095!
        Me.Line51.Width = 2.881002!
        Me.Line51.X1 = 1.477!
        Me.Line51.X2 = 4.358002!
        Me.Line51.Y1 = 2.095!
        Me.Line51.Y2 = 2.095!
        '
        'Label65
        '
        Me.Label65.Height = 0.1666667!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.072!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Email:"
        Me.Label65.Top = 2.229!
        Me.Label65.Width = 0.405!
        '
        'Line52
        '
        Me.Line52.Height = 9.536743E-07!
        Me.Line52.Left = 1.436!
        Me.Line52.LineWeight = 0.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Tag = ""
        Me.Line52.Top = 2.349!
        Me.Line52.Width = 2.876!
        Me.Line52.X1 = 1.436!
        Me.Line52.X2 = 4.312!
        Me.Line52.Y1 = 2.349!
        Me.Line52.Y2 = 2.349001!
        '
        'Label66
        '
        Me.Label66.Height = 0.1666667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 1.072!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Phone Number:"
        Me.Label66.Top = 2.495!
        Me.Label66.Width = 0.9680001!
        '
        'Line53
        '
        Me.Line53.Height = 1.192093E-06!
        Me.Line53.Left = 1.873!
        Me.Line53.LineWeight = 0.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 2.61!
        Me.Line53.Width = 2.439!
        Me.Line53.X1 = 1.873!
        Me.Line53.X2 = 4.312!
        Me.Line53.Y1 = 2.61!
        Me.Line53.Y2 = 2.610001!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.072!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Name:"
        Me.Label67.Top = 3.012!
        Me.Label67.Width = 0.4050002!
        '
        'Line54
        '
        Me.Line54.Height = 0.0!
        Me.Line54.Left = 1.477!
        Me.Line54.LineWeight = 0.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Tag = ""
        Me.Line54.Top = 3.137!
        Me.Line54.Width = 2.881002!
        Me.Line54.X1 = 1.477!
        Me.Line54.X2 = 4.358002!
        Me.Line54.Y1 = 3.137!
        Me.Line54.Y2 = 3.137!
        '
        'Label68
        '
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.072!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Email:"
        Me.Label68.Top = 3.271!
        Me.Label68.Width = 0.405!
        '
        'Line55
        '
        Me.Line55.Height = 9.536743E-07!
        Me.Line55.Left = 1.436!
        Me.Line55.LineWeight = 0.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 3.391!
        Me.Line55.Width = 2.922!
        Me.Line55.X1 = 1.436!
        Me.Line55.X2 = 4.358!
        Me.Line55.Y1 = 3.391001!
        Me.Line55.Y2 = 3.391!
        '
        'Label69
        '
        Me.Label69.Height = 0.1666667!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 1.072!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Phone Number:"
        Me.Label69.Top = 3.537!
        Me.Label69.Width = 0.9680001!
        '
        'Line56
        '
        Me.Line56.Height = 0.0!
        Me.Line56.Left = 1.873!
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 3.642!
        Me.Line56.Width = 2.485!
        Me.Line56.X1 = 1.873!
        Me.Line56.X2 = 4.358!
        Me.Line56.Y1 = 3.642!
        Me.Line56.Y2 = 3.642!
        '
        'Label70
        '
        Me.Label70.Height = 0.1666667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 1.072!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Report Submitted Date:"
        Me.Label70.Top = 3.781!
        Me.Label70.Width = 1.207!
        '
        'Line57
        '
        Me.Line57.Height = 0.0!
        Me.Line57.Left = 2.279!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 3.896!
        Me.Line57.Width = 2.079!
        Me.Line57.X1 = 2.279!
        Me.Line57.X2 = 4.358!
        Me.Line57.Y1 = 3.896!
        Me.Line57.Y2 = 3.896!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.974!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Administer/ Principal:"
        Me.Label71.Top = 0.731!
        Me.Label71.Width = 1.145!
        '
        'Line58
        '
        Me.Line58.Height = 0.0!
        Me.Line58.Left = 6.119!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 0.856!
        Me.Line58.Width = 1.865!
        Me.Line58.X1 = 6.119!
        Me.Line58.X2 = 7.984!
        Me.Line58.Y1 = 0.856!
        Me.Line58.Y2 = 0.856!
        '
        'Label72
        '
        Me.Label72.Height = 0.1666667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.974!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Facility Email:"
        Me.Label72.Top = 0.99!
        Me.Label72.Width = 0.789!
        '
        'Line59
        '
        Me.Line59.Height = 9.536743E-07!
        Me.Line59.Left = 5.763!
        Me.Line59.LineWeight = 0.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 1.11!
        Me.Line59.Width = 2.221!
        Me.Line59.X1 = 5.763!
        Me.Line59.X2 = 7.984!
        Me.Line59.Y1 = 1.11!
        Me.Line59.Y2 = 1.110001!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.974!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Physical Address:"
        Me.Label73.Top = 1.251!
        Me.Label73.Width = 0.9060007!
        '
        'Line60
        '
        Me.Line60.Height = 9.536743E-07!
        Me.Line60.Left = 5.88!
        Me.Line60.LineWeight = 0.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Tag = ""
        Me.Line60.Top = 1.371!
        Me.Line60.Width = 2.104!
        Me.Line60.X1 = 5.88!
        Me.Line60.X2 = 7.984!
        Me.Line60.Y1 = 1.371!
        Me.Line60.Y2 = 1.371001!
        '
        'Label74
        '
        Me.Label74.Height = 0.4680001!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.04!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal" &
    "; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Note: This form is for accounting purposes only and should be kept for your refer" &
    "ence. "
        Me.Label74.Top = 2.923!
        Me.Label74.Width = 2.817!
        '
        'Label75
        '
        Me.Label75.Height = 0.4680001!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 5.04!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: normal" &
    "; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label75.Tag = ""
        Me.Label75.Text = "Please log-in to shotsforschool.org/reporting to complete the immunization assess" &
    "ment summary online."
        Me.Label75.Top = 3.391!
        Me.Label75.Width = 2.817!
        '
        'Line61
        '
        Me.Line61.Height = 0.0!
        Me.Line61.Left = -1.490116E-08!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 5.447999!
        Me.Line61.Width = 8.222!
        Me.Line61.X1 = -1.490116E-08!
        Me.Line61.X2 = 8.222!
        Me.Line61.Y1 = 5.447999!
        Me.Line61.Y2 = 5.447999!
        '
        'Label76
        '
        Me.Label76.Height = 0.2190001!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.02599999!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label76.Tag = ""
        Me.Label76.Text = "UNCONDITIONAL ADMISSION:"
        Me.Label76.Top = 4.634!
        Me.Label76.Width = 2.115!
        '
        'Label77
        '
        Me.Label77.Height = 0.2080003!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.03899998!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Total number of Children:"
        Me.Label77.Top = 4.005!
        Me.Label77.Width = 1.907!
        '
        'Label78
        '
        Me.Label78.Height = 0.1666667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.03899998!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Report on ages 2-5 years"
        Me.Label78.Top = 4.318!
        Me.Label78.Width = 1.667!
        '
        'lblTotalChildren_2
        '
        Me.lblTotalChildren_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalChildren_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalChildren_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalChildren_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalChildren_2.DataField = "TotalChildren"
        Me.lblTotalChildren_2.Height = 0.2083333!
        Me.lblTotalChildren_2.Left = 3.053!
        Me.lblTotalChildren_2.Name = "lblTotalChildren_2"
        Me.lblTotalChildren_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalChildren_2.Tag = ""
        Me.lblTotalChildren_2.Text = "Total # of Children"
        Me.lblTotalChildren_2.Top = 4.276!
        Me.lblTotalChildren_2.Width = 0.6900002!
        '
        'Label79
        '
        Me.Label79.Height = 0.2080003!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.2169999!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Requirements Met"
        Me.Label79.Top = 4.936!
        Me.Label79.Width = 1.907!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.435!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "All Required Vaccines"
        Me.Label80.Top = 5.207!
        Me.Label80.Width = 1.667!
        '
        'txtTotalAllReq_2
        '
        Me.txtTotalAllReq_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAllReq_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAllReq_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAllReq_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAllReq_2.DataField = "TotalChildrenWithAllVac"
        Me.txtTotalAllReq_2.Height = 0.2083333!
        Me.txtTotalAllReq_2.Left = 3.031!
        Me.txtTotalAllReq_2.Name = "txtTotalAllReq_2"
        Me.txtTotalAllReq_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalAllReq_2.Tag = ""
        Me.txtTotalAllReq_2.Text = "All Req Vac"
        Me.txtTotalAllReq_2.Top = 5.165!
        Me.txtTotalAllReq_2.Width = 0.6900002!
        '
        'Label81
        '
        Me.Label81.Height = 0.2080003!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.2170001!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Requirements Met, But Missing Doses"
        Me.Label81.Top = 5.578!
        Me.Label81.Width = 2.313!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.457!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Personal Belief Exemption"
        Me.Label82.Top = 5.849!
        Me.Label82.Width = 1.667!
        '
        'lblTotalPBE_2
        '
        Me.lblTotalPBE_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPBE_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPBE_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPBE_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPBE_2.DataField = "TotalPBE"
        Me.lblTotalPBE_2.Height = 0.2083333!
        Me.lblTotalPBE_2.Left = 3.03!
        Me.lblTotalPBE_2.Name = "lblTotalPBE_2"
        Me.lblTotalPBE_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalPBE_2.Tag = ""
        Me.lblTotalPBE_2.Text = Nothing
        Me.lblTotalPBE_2.Top = 5.807001!
        Me.lblTotalPBE_2.Width = 0.6900002!
        '
        'Label83
        '
        Me.Label83.Height = 0.1666667!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.457!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label83.Tag = ""
        Me.Label83.Text = " Permanent Medical Exemption "
        Me.Label83.Top = 6.1!
        Me.Label83.Width = 1.667!
        '
        'lblTotalPME_2
        '
        Me.lblTotalPME_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPME_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPME_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPME_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPME_2.DataField = "TotalPME"
        Me.lblTotalPME_2.Height = 0.2083333!
        Me.lblTotalPME_2.Left = 3.031!
        Me.lblTotalPME_2.Name = "lblTotalPME_2"
        Me.lblTotalPME_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalPME_2.Tag = ""
        Me.lblTotalPME_2.Text = Nothing
        Me.lblTotalPME_2.Top = 6.058!
        Me.lblTotalPME_2.Width = 0.6900002!
        '
        'Label84
        '
        Me.Label84.Height = 0.1666667!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.457!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = " IEP Services"
        Me.Label84.Top = 6.351!
        Me.Label84.Width = 1.667!
        '
        'lblTotalIEP_2
        '
        Me.lblTotalIEP_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalIEP_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalIEP_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalIEP_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalIEP_2.DataField = "TotalIEP"
        Me.lblTotalIEP_2.Height = 0.2083333!
        Me.lblTotalIEP_2.Left = 3.031!
        Me.lblTotalIEP_2.Name = "lblTotalIEP_2"
        Me.lblTotalIEP_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalIEP_2.Tag = ""
        Me.lblTotalIEP_2.Text = Nothing
        Me.lblTotalIEP_2.Top = 6.309!
        Me.lblTotalIEP_2.Width = 0.6900002!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 2.773!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label85.Tag = ""
        Me.Label85.Text = "A"
        Me.Label85.Top = 5.207001!
        Me.Label85.Width = 0.1769999!
        '
        'Label86
        '
        Me.Label86.Height = 0.1666667!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 2.773!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label86.Tag = ""
        Me.Label86.Text = "E"
        Me.Label86.Top = 5.849!
        Me.Label86.Width = 0.1769999!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 2.773!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label87.Tag = ""
        Me.Label87.Text = "C"
        Me.Label87.Top = 6.1!
        Me.Label87.Width = 0.1769999!
        '
        'Label88
        '
        Me.Label88.Height = 0.1666667!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 3.77!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-style: italic;" &
    " font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label88.Tag = ""
        Me.Label88.Text = "Pre 2016"
        Me.Label88.Top = 5.849!
        Me.Label88.Width = 0.4649998!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 2.773!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "F1"
        Me.Label89.Top = 6.351001!
        Me.Label89.Width = 0.1769999!
        '
        'Label90
        '
        Me.Label90.Height = 0.2080003!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.04!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Missing Doses By Vaccine"
        Me.Label90.Top = 5.578!
        Me.Label90.Width = 2.817!
        '
        'lblTotalMissingVac
        '
        Me.lblTotalMissingVac.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMissingVac.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMissingVac.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMissingVac.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMissingVac.DataField = "TotalChildrenMissingVac"
        Me.lblTotalMissingVac.Height = 0.1659997!
        Me.lblTotalMissingVac.Left = 5.04!
        Me.lblTotalMissingVac.Name = "lblTotalMissingVac"
        Me.lblTotalMissingVac.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalMissingVac.Tag = ""
        Me.lblTotalMissingVac.Text = "Total # of Children"
        Me.lblTotalMissingVac.Top = 5.85!
        Me.lblTotalMissingVac.Width = 0.6900002!
        '
        'lblTotalPolio_2
        '
        Me.lblTotalPolio_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPolio_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPolio_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPolio_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPolio_2.DataField = "ChildrenMissingPolio"
        Me.lblTotalPolio_2.Height = 0.2083333!
        Me.lblTotalPolio_2.Left = 5.612!
        Me.lblTotalPolio_2.Name = "lblTotalPolio_2"
        Me.lblTotalPolio_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalPolio_2.Tag = ""
        Me.lblTotalPolio_2.Text = Nothing
        Me.lblTotalPolio_2.Top = 6.267001!
        Me.lblTotalPolio_2.Width = 0.6900002!
        '
        'lblTotalDTP_2
        '
        Me.lblTotalDTP_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalDTP_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalDTP_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalDTP_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalDTP_2.DataField = "ChildrenMissingDTP"
        Me.lblTotalDTP_2.Height = 0.2083333!
        Me.lblTotalDTP_2.Left = 5.613!
        Me.lblTotalDTP_2.Name = "lblTotalDTP_2"
        Me.lblTotalDTP_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalDTP_2.Tag = ""
        Me.lblTotalDTP_2.Text = Nothing
        Me.lblTotalDTP_2.Top = 6.518!
        Me.lblTotalDTP_2.Width = 0.6900002!
        '
        'lblTotalMMR_2
        '
        Me.lblTotalMMR_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMMR_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMMR_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMMR_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalMMR_2.DataField = "ChildrenMissingMMR"
        Me.lblTotalMMR_2.Height = 0.2083333!
        Me.lblTotalMMR_2.Left = 5.613!
        Me.lblTotalMMR_2.Name = "lblTotalMMR_2"
        Me.lblTotalMMR_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalMMR_2.Tag = ""
        Me.lblTotalMMR_2.Text = Nothing
        Me.lblTotalMMR_2.Top = 6.769!
        Me.lblTotalMMR_2.Width = 0.6900002!
        '
        'Label92
        '
        Me.Label92.Height = 0.1666667!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.191!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label92.Tag = ""
        Me.Label92.Text = "Polio"
        Me.Label92.Top = 6.309!
        Me.Label92.Width = 0.3410001!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 5.191!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label93.Tag = ""
        Me.Label93.Text = "DTP"
        Me.Label93.Top = 6.56!
        Me.Label93.Width = 0.3410001!
        '
        'Label94
        '
        Me.Label94.Height = 0.1666667!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 5.191!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label94.Tag = ""
        Me.Label94.Text = "MMR"
        Me.Label94.Top = 6.810999!
        Me.Label94.Width = 0.3410001!
        '
        'lblTotalHepB_2
        '
        Me.lblTotalHepB_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHepB_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHepB_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHepB_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHepB_2.DataField = "ChildrenMissingHep"
        Me.lblTotalHepB_2.Height = 0.2083333!
        Me.lblTotalHepB_2.Left = 7.166!
        Me.lblTotalHepB_2.Name = "lblTotalHepB_2"
        Me.lblTotalHepB_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalHepB_2.Tag = ""
        Me.lblTotalHepB_2.Text = Nothing
        Me.lblTotalHepB_2.Top = 6.266!
        Me.lblTotalHepB_2.Width = 0.6900002!
        '
        'lblTotalVar_2
        '
        Me.lblTotalVar_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalVar_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalVar_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalVar_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalVar_2.DataField = "ChildrenMissingVar"
        Me.lblTotalVar_2.Height = 0.2083333!
        Me.lblTotalVar_2.Left = 7.167!
        Me.lblTotalVar_2.Name = "lblTotalVar_2"
        Me.lblTotalVar_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalVar_2.Tag = ""
        Me.lblTotalVar_2.Text = Nothing
        Me.lblTotalVar_2.Top = 6.517!
        Me.lblTotalVar_2.Width = 0.6900002!
        '
        'lblTotalHib_2
        '
        Me.lblTotalHib_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHib_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHib_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHib_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalHib_2.DataField = "ChildrenMissingHib"
        Me.lblTotalHib_2.Height = 0.2083333!
        Me.lblTotalHib_2.Left = 7.167!
        Me.lblTotalHib_2.Name = "lblTotalHib_2"
        Me.lblTotalHib_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalHib_2.Tag = ""
        Me.lblTotalHib_2.Text = Nothing
        Me.lblTotalHib_2.Top = 6.768!
        Me.lblTotalHib_2.Width = 0.6900002!
        '
        'Label95
        '
        Me.Label95.Height = 0.1666667!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 6.529!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label95.Tag = ""
        Me.Label95.Text = " Hep B"
        Me.Label95.Top = 6.308!
        Me.Label95.Width = 0.5570002!
        '
        'Label96
        '
        Me.Label96.Height = 0.1666667!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 6.529!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label96.Tag = ""
        Me.Label96.Text = "  Varicella"
        Me.Label96.Top = 6.559!
        Me.Label96.Width = 0.5570002!
        '
        'Label97
        '
        Me.Label97.Height = 0.1666667!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 6.529!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label97.Tag = ""
        Me.Label97.Text = "Hib"
        Me.Label97.Top = 6.809999!
        Me.Label97.Width = 0.5570002!
        '
        'Label98
        '
        Me.Label98.Height = 0.2190001!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.04899998!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label98.Tag = ""
        Me.Label98.Text = "CONDITIONAL ADMISSION, NEED FOLLOW-UP:"
        Me.Label98.Top = 6.81!
        Me.Label98.Width = 3.262!
        '
        'Label99
        '
        Me.Label99.Height = 0.1666667!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.445!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label99.Tag = ""
        Me.Label99.Text = "Conditional Entrant "
        Me.Label99.Top = 7.071!
        Me.Label99.Width = 1.667!
        '
        'lblTotalCond_2
        '
        Me.lblTotalCond_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalCond_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalCond_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalCond_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalCond_2.DataField = "TotalCond"
        Me.lblTotalCond_2.Height = 0.2083333!
        Me.lblTotalCond_2.Left = 3.054!
        Me.lblTotalCond_2.Name = "lblTotalCond_2"
        Me.lblTotalCond_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalCond_2.Tag = ""
        Me.lblTotalCond_2.Text = Nothing
        Me.lblTotalCond_2.Top = 7.029!
        Me.lblTotalCond_2.Width = 0.6900002!
        '
        'Label100
        '
        Me.Label100.Height = 0.1666667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.4530006!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label100.Tag = ""
        Me.Label100.Text = " Temporary Medical Exemption"
        Me.Label100.Top = 7.478!
        Me.Label100.Width = 1.667!
        '
        'lblTotalTME_2
        '
        Me.lblTotalTME_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalTME_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalTME_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalTME_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalTME_2.DataField = "TotalTME"
        Me.lblTotalTME_2.Height = 0.2083333!
        Me.lblTotalTME_2.Left = 3.063!
        Me.lblTotalTME_2.Name = "lblTotalTME_2"
        Me.lblTotalTME_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalTME_2.Tag = ""
        Me.lblTotalTME_2.Text = Nothing
        Me.lblTotalTME_2.Top = 7.436!
        Me.lblTotalTME_2.Width = 0.6900002!
        '
        'Label101
        '
        Me.Label101.Height = 0.1666667!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 2.756!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label101.Tag = ""
        Me.Label101.Text = "B"
        Me.Label101.Top = 7.071!
        Me.Label101.Width = 0.1769999!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 2.764001!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label102.Tag = ""
        Me.Label102.Text = "D"
        Me.Label102.Top = 7.478!
        Me.Label102.Width = 0.1769999!
        '
        'Label103
        '
        Me.Label103.Height = 0.1666667!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.4530001!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-style: italic" &
    "; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label103.Tag = ""
        Me.Label103.Text = "Not including Temporary Medical Exemptions"
        Me.Label103.Top = 7.237!
        Me.Label103.Width = 2.168!
        '
        'Label104
        '
        Me.Label104.Height = 0.2190001!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.03900009!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "REQUIREMENTS NOT MET, MISSING DOSES:"
        Me.Label104.Top = 7.795!
        Me.Label104.Width = 3.262!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.435!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 1"
        Me.Label105.Tag = ""
        Me.Label105.Text = "Overdue"
        Me.Label105.Top = 8.056!
        Me.Label105.Width = 1.667!
        '
        'lblTotalOverDue_2
        '
        Me.lblTotalOverDue_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalOverDue_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalOverDue_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalOverDue_2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalOverDue_2.DataField = "TotalOverdue"
        Me.lblTotalOverDue_2.Height = 0.2083333!
        Me.lblTotalOverDue_2.Left = 3.044!
        Me.lblTotalOverDue_2.Name = "lblTotalOverDue_2"
        Me.lblTotalOverDue_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalOverDue_2.Tag = ""
        Me.lblTotalOverDue_2.Text = Nothing
        Me.lblTotalOverDue_2.Top = 8.014!
        Me.lblTotalOverDue_2.Width = 0.6900002!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 2.746!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: right; ddo-char-set: 1"
        Me.Label106.Tag = ""
        Me.Label106.Text = "G"
        Me.Label106.Top = 8.056!
        Me.Label106.Width = 0.1769999!
        '
        'Label107
        '
        Me.Label107.Height = 0.1666667!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.4430002!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-style: italic;" &
    " font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label107.Tag = ""
        Me.Label107.Text = "Previously Known as Enrolled But Not Attending"
        Me.Label107.Top = 8.222!
        Me.Label107.Width = 2.655!
        '
        'lblTotalAtoG
        '
        Me.lblTotalAtoG.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAtoG.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAtoG.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAtoG.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAtoG.Height = 0.2083333!
        Me.lblTotalAtoG.Left = 3.03!
        Me.lblTotalAtoG.Name = "lblTotalAtoG"
        Me.lblTotalAtoG.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.lblTotalAtoG.Tag = ""
        Me.lblTotalAtoG.Text = Nothing
        Me.lblTotalAtoG.Top = 8.472!
        Me.lblTotalAtoG.Width = 0.6900002!
        '
        'Label108
        '
        Me.Label108.Height = 0.1666667!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 2.435!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: right; ddo-char-set: 0"
        Me.Label108.Tag = ""
        Me.Label108.Text = "TOTAL"
        Me.Label108.Top = 8.514!
        Me.Label108.Width = 0.5150002!
        '
        'Label109
        '
        Me.Label109.Height = 0.1871668!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 1.893!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 9.75pt; font-style: italic; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label109.Tag = ""
        Me.Label109.Text = "ages 2-5 years"
        Me.Label109.Top = 8.681!
        Me.Label109.Width = 1.057!
        '
        'txtAgencyProviderCounty
        '
        Me.txtAgencyProviderCounty.DataField = "AgencyProviderCounty"
        Me.txtAgencyProviderCounty.Height = 0.1666667!
        Me.txtAgencyProviderCounty.Left = 1.549!
        Me.txtAgencyProviderCounty.Name = "txtAgencyProviderCounty"
        Me.txtAgencyProviderCounty.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtAgencyProviderCounty.Tag = ""
        Me.txtAgencyProviderCounty.Text = "AgencyProviderCounty"
        Me.txtAgencyProviderCounty.Top = 1.494!
        Me.txtAgencyProviderCounty.Width = 2.496!
        '
        'Text264
        '
        Me.Text264.DataField = "LicenceNo"
        Me.Text264.Height = 0.1666667!
        Me.Text264.Left = 1.977!
        Me.Text264.Name = "Text264"
        Me.Text264.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text264.Tag = ""
        Me.Text264.Text = "LicenceNo"
        Me.Text264.Top = 0.8980001!
        Me.Text264.Width = 2.021!
        '
        'txtAgencyProviderAddress
        '
        Me.txtAgencyProviderAddress.DataField = "AgencyProviderAddress"
        Me.txtAgencyProviderAddress.Height = 0.1666667!
        Me.txtAgencyProviderAddress.Left = 5.88!
        Me.txtAgencyProviderAddress.Name = "txtAgencyProviderAddress"
        Me.txtAgencyProviderAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtAgencyProviderAddress.Tag = ""
        Me.txtAgencyProviderAddress.Text = "AgencyProviderAddress"
        Me.txtAgencyProviderAddress.Top = 1.218!
        Me.txtAgencyProviderAddress.Width = 2.104417!
        '
        'Line1
        '
        Me.Line1.Height = 1.072884E-06!
        Me.Line1.Left = 5.763!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.609!
        Me.Line1.Width = 2.221001!
        Me.Line1.X1 = 5.763!
        Me.Line1.X2 = 7.984001!
        Me.Line1.Y1 = 1.609!
        Me.Line1.Y2 = 1.609001!
        '
        'Label23
        '
        Me.Label23.DataField = "AgencyProviderZipCode"
        Me.Label23.Height = 0.15625!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.265334!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = ""
        Me.Label23.Top = 1.442!
        Me.Label23.Width = 0.71875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'AnnualImmunizationReport
        '
        Me.MasterReport = False
        GrapeCity_ActiveReports_Data_OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CareRep" &
    "orts2000.mdb"
        GrapeCity_ActiveReports_Data_OleDBDataSource1.SQL = "Select * from [qrptAnnualImmunization]"
        Me.DataSource = GrapeCity_ActiveReports_Data_OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0625!
        Me.Script = "/*Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAgencyProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyProviderCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalChildren_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAllReq_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalPBE_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalPME_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalIEP_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalMissingVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalPolio_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalDTP_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalMMR_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalHepB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalVar_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalHib_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalCond_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalTME_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalOverDue_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAtoG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyProviderCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
