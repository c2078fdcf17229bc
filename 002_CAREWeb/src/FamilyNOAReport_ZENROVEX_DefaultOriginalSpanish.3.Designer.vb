Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZip1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SubNOAAgencySpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMailedRegular = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtInitialApproval = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDenied = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTerminated = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMailedCertified = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box107 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box140 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRecertification = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubNOANeedStatusSpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubNOAFamilyEligibilitySpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line115 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubNOAChildrenScheduleSpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Box116 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box149 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPHour = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPScDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPVacDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line133 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box120 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box122 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader8 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box123 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line128 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter8 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader9 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter9 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailedRegular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInitialApproval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenied, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerminated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailedCertified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecertification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label106, Me.txtSecondaryName, Me.Label14, Me.Label9, Me.Label79, Me.Label7, Me.Label78, Me.txtParentName, Me.txtStreetAddress, Me.txtZip1, Me.txtCityState, Me.SubNOAAgencySpanish, Me.Label0, Me.txtMailedRegular, Me.Text15, Me.Label16, Me.Label17, Me.Label80, Me.Line21, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.txtInitialApproval, Me.Label82, Me.txtDenied, Me.Label84, Me.txtChange, Me.Label85, Me.txtTerminated, Me.Label92, Me.Label98, Me.Label99, Me.txtProgramType, Me.Label102, Me.Label105, Me.txtMailedCertified, Me.Label109, Me.Label111, Me.Label134, Me.txtNOADate, Me.Label136, Me.txtEffectiveDate, Me.Box107, Me.Box140, Me.txtProviderName, Me.txtRecertification, Me.Label145, Me.Label146})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 3.416667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Nombre del Padre/Guardián"
        Me.Label1.Top = 1.625!
        Me.Label1.Width = 4.0!
        '
        'Label106
        '
        Me.Label106.Height = 0.1354167!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.125!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label106.Tag = ""
        Me.Label106.Text = "B"
        Me.Label106.Top = 1.96875!
        Me.Label106.Width = 0.125!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 1.166667!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtSecondaryName.Tag = "Source=ParentName"
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 1.947917!
        Me.txtSecondaryName.Width = 2.8125!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.5833333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Distribución de Notificación  (X)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label14.Top = 2.625!
        Me.Label14.Width = 4.0!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.979167!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Origen de Fondos"
        Me.Label9.Top = 0.7916667!
        Me.Label9.Width = 1.9375!
        '
        'Label79
        '
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.25!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 2.75!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Código Postal"
        Me.Label79.Top = 2.375!
        Me.Label79.Width = 1.25!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.25!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Ciudad"
        Me.Label7.Top = 2.375!
        Me.Label7.Width = 2.75!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.25!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.0!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Dirección"
        Me.Label78.Top = 2.125!
        Me.Label78.Width = 4.0!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.15625!
        Me.txtParentName.Left = 1.166667!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 1.708333!
        Me.txtParentName.Width = 2.8125!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.875!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtStreetAddress.Tag = "Source=Address1"
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.1875!
        Me.txtStreetAddress.Width = 3.104167!
        '
        'txtZip1
        '
        Me.txtZip1.DataField = "ZipCode"
        Me.txtZip1.Height = 0.1666667!
        Me.txtZip1.Left = 3.364583!
        Me.txtZip1.Name = "txtZip1"
        Me.txtZip1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtZip1.Tag = "Source=ZipCode;Format=ZipCode"
        Me.txtZip1.Text = "ZipCode"
        Me.txtZip1.Top = 2.4375!
        Me.txtZip1.Width = 0.6145833!
        '
        'txtCityState
        '
        Me.txtCityState.DataField = "CityState"
        Me.txtCityState.Height = 0.1666667!
        Me.txtCityState.Left = 0.875!
        Me.txtCityState.Name = "txtCityState"
        Me.txtCityState.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtCityState.Tag = "Source=City"
        Me.txtCityState.Text = "CityState"
        Me.txtCityState.Top = 2.4375!
        Me.txtCityState.Width = 1.854167!
        '
        'SubNOAAgencySpanish
        '
        Me.SubNOAAgencySpanish.CloseBorder = False
        Me.SubNOAAgencySpanish.Height = 1.75!
        Me.SubNOAAgencySpanish.Left = 4.0!
        Me.SubNOAAgencySpanish.Name = "SubNOAAgencySpanish"
        Me.SubNOAAgencySpanish.Report = Nothing
        Me.SubNOAAgencySpanish.ReportName = "rptFamilyNOA_Spanish_Agency"
        Me.SubNOAAgencySpanish.Top = 1.458333!
        Me.SubNOAAgencySpanish.Width = 3.916667!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: 1" & _
            "1pt; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "COMPLETAR POR TODAS LAS ACCIONES"
        Me.Label0.Top = 1.125!
        Me.Label0.Width = 4.0!
        '
        'txtMailedRegular
        '
        Me.txtMailedRegular.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.DataField = "Mailed"
        Me.txtMailedRegular.Height = 0.1666667!
        Me.txtMailedRegular.Left = 0.08333334!
        Me.txtMailedRegular.Name = "txtMailedRegular"
        Me.txtMailedRegular.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtMailedRegular.Tag = "Source=Mailed"
        Me.txtMailedRegular.Text = "Mailed"
        Me.txtMailedRegular.Top = 2.791667!
        Me.txtMailedRegular.Width = 0.1666667!
        '
        'Text15
        '
        Me.Text15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text15.DataField = "Given"
        Me.Text15.Height = 0.1666667!
        Me.Text15.Left = 0.08333334!
        Me.Text15.Name = "Text15"
        Me.Text15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.Text15.Tag = "Source=Given"
        Me.Text15.Text = "Given"
        Me.Text15.Top = 2.989583!
        Me.Text15.Width = 0.1666667!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.3333333!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Correo Regular"
        Me.Label16.Top = 2.791667!
        Me.Label16.Width = 0.8333333!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.3333333!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Entregada -"
        Me.Label17.Top = 2.989583!
        Me.Label17.Width = 0.6041667!
        '
        'Label80
        '
        Me.Label80.Height = 0.125!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.9375!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = " Iniciales del Padre"
        Me.Label80.Top = 3.03125!
        Me.Label80.Width = 0.75!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 1.65625!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 3.125!
        Me.Line21.Width = 0.458333!
        Me.Line21.X1 = 1.65625!
        Me.Line21.X2 = 2.114583!
        Me.Line21.Y1 = 3.125!
        Me.Line21.Y2 = 3.125!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "DEPARTAMENTO DE EDUCACIÓN DEL ESTADO DE CALIFORNIA"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.833333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "División del Desarrollo del Niño  "
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 1.5625!
        '
        'Label4
        '
        Me.Label4.Height = 0.2916667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTIFICACIÓN DE ACCIÓN"
        Me.Label4.Top = 0.4583333!
        Me.Label4.Width = 3.03125!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1875!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "CD-7617 (10/98)"
        Me.Label5.Top = 0.75!
        Me.Label5.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.34375!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.989583!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Tipo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Acción: ( X )"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.8020833!
        '
        'txtInitialApproval
        '
        Me.txtInitialApproval.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtInitialApproval.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtInitialApproval.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtInitialApproval.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtInitialApproval.DataField = "InitialApproval"
        Me.txtInitialApproval.Height = 0.1666667!
        Me.txtInitialApproval.Left = 4.947917!
        Me.txtInitialApproval.Name = "txtInitialApproval"
        Me.txtInitialApproval.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtInitialApproval.Tag = "Source=InitialApproval"
        Me.txtInitialApproval.Text = "InitialApproval"
        Me.txtInitialApproval.Top = 0.0!
        Me.txtInitialApproval.Width = 0.1666667!
        '
        'Label82
        '
        Me.Label82.Height = 0.1770833!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.114583!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "Aprobación Inicial"
        Me.Label82.Top = 0.0!
        Me.Label82.Width = 1.125!
        '
        'txtDenied
        '
        Me.txtDenied.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenied.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenied.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenied.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenied.DataField = "Denied"
        Me.txtDenied.Height = 0.1666667!
        Me.txtDenied.Left = 6.458333!
        Me.txtDenied.Name = "txtDenied"
        Me.txtDenied.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtDenied.Tag = "Source=DenialTermination"
        Me.txtDenied.Text = "Denied"
        Me.txtDenied.Top = 0.25!
        Me.txtDenied.Width = 0.1666667!
        '
        'Label84
        '
        Me.Label84.Height = 0.1666667!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 6.625!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label84.Tag = ""
        Me.Label84.Text = "Negación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label84.Top = 0.25!
        Me.Label84.Width = 0.4895833!
        '
        'txtChange
        '
        Me.txtChange.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.DataField = "Change"
        Me.txtChange.Height = 0.1666667!
        Me.txtChange.Left = 6.447917!
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtChange.Tag = "Source=Change"
        Me.txtChange.Text = "Change"
        Me.txtChange.Top = 0.0!
        Me.txtChange.Width = 0.1666667!
        '
        'Label85
        '
        Me.Label85.Height = 0.15625!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 6.614583!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Cambio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label85.Top = 0.0!
        Me.Label85.Width = 0.5!
        '
        'txtTerminated
        '
        Me.txtTerminated.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerminated.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerminated.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerminated.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerminated.DataField = "Terminated"
        Me.txtTerminated.Height = 0.1666667!
        Me.txtTerminated.Left = 4.958333!
        Me.txtTerminated.Name = "txtTerminated"
        Me.txtTerminated.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtTerminated.Tag = "Source=DenialTermination"
        Me.txtTerminated.Text = "Terminated"
        Me.txtTerminated.Top = 0.25!
        Me.txtTerminated.Width = 0.1666667!
        '
        'Label92
        '
        Me.Label92.Height = 0.15625!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.125!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label92.Tag = ""
        Me.Label92.Text = "Terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label92.Top = 0.25!
        Me.Label92.Width = 0.65625!
        '
        'Label98
        '
        Me.Label98.Height = 0.15625!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 6.208333!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label98.Tag = ""
        Me.Label98.Text = "(completar parte I, II, y III)"
        Me.Label98.Top = 0.5!
        Me.Label98.Width = 1.416667!
        '
        'Label99
        '
        Me.Label99.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.3333333!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 4.0!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label99.Tag = ""
        Me.Label99.Text = "Tipo de Programa"
        Me.Label99.Top = 0.7916667!
        Me.Label99.Width = 1.979167!
        '
        'txtProgramType
        '
        Me.txtProgramType.Height = 0.1666667!
        Me.txtProgramType.Left = 4.020833!
        Me.txtProgramType.Name = "txtProgramType"
        Me.txtProgramType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtProgramType.Tag = "Source=EffectiveDate"
        Me.txtProgramType.Text = Nothing
        Me.txtProgramType.Top = 0.9583333!
        Me.txtProgramType.Width = 1.770833!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.0!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: center"
        Me.Label102.Tag = ""
        Me.Label102.Text = "INFORMACIÓN DEL SOLICITANTE"
        Me.Label102.Top = 1.458333!
        Me.Label102.Width = 4.0!
        '
        'Label105
        '
        Me.Label105.Height = 0.1354167!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.125!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "A"
        Me.Label105.Top = 1.729167!
        Me.Label105.Width = 0.125!
        '
        'txtMailedCertified
        '
        Me.txtMailedCertified.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.DataField = "CertifiedMail"
        Me.txtMailedCertified.Height = 0.1666667!
        Me.txtMailedCertified.Left = 1.385417!
        Me.txtMailedCertified.Name = "txtMailedCertified"
        Me.txtMailedCertified.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtMailedCertified.Tag = "Source=Mailed"
        Me.txtMailedCertified.Text = "CertifiedMail"
        Me.txtMailedCertified.Top = 2.791667!
        Me.txtMailedCertified.Width = 0.1666667!
        '
        'Label109
        '
        Me.Label109.Height = 0.1666667!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 1.635417!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "Correo Certificado"
        Me.Label109.Top = 2.791667!
        Me.Label109.Width = 0.9791667!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Height = 0.2083333!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.0!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label111.Tag = ""
        Me.Label111.Text = "Nombre del Proveedor o sitio:"
        Me.Label111.Top = 3.208333!
        Me.Label111.Width = 7.90625!
        '
        'Label134
        '
        Me.Label134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Height = 0.3333333!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 4.0!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Fecha de Notificación Proveída"
        Me.Label134.Top = 1.125!
        Me.Label134.Width = 1.979167!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 4.020833!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtNOADate.Tag = "Source=EffectiveDate"
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 1.291667!
        Me.txtNOADate.Width = 1.770833!
        '
        'Label136
        '
        Me.Label136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Height = 0.3333333!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 5.979167!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Fecha Efectiva de la Acción"
        Me.Label136.Top = 1.125!
        Me.Label136.Width = 1.927083!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 6.0!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtEffectiveDate.Tag = "Source=EffectiveDate"
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 1.291667!
        Me.txtEffectiveDate.Width = 1.71875!
        '
        'Box107
        '
        Me.Box107.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box107.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box107.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box107.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box107.Height = 0.25!
        Me.Box107.Left = 0.0!
        Me.Box107.Name = "Box107"
        Me.Box107.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box107.Tag = ""
        Me.Box107.Top = 1.875!
        Me.Box107.Width = 4.0!
        '
        'Box140
        '
        Me.Box140.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box140.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box140.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box140.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Box140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box140.Height = 2.291667!
        Me.Box140.Left = 0.0!
        Me.Box140.Name = "Box140"
        Me.Box140.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box140.Tag = ""
        Me.Box140.Top = 1.125!
        Me.Box140.Width = 7.916667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.125!
        Me.txtProviderName.Left = 1.625!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 3.25!
        Me.txtProviderName.Width = 2.375!
        '
        'txtRecertification
        '
        Me.txtRecertification.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRecertification.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRecertification.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRecertification.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRecertification.DataField = "Recertification"
        Me.txtRecertification.Height = 0.1666667!
        Me.txtRecertification.Left = 4.958333!
        Me.txtRecertification.Name = "txtRecertification"
        Me.txtRecertification.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.txtRecertification.Tag = "Source=DenialTermination"
        Me.txtRecertification.Text = "Recertification"
        Me.txtRecertification.Top = 0.5!
        Me.txtRecertification.Width = 0.1666667!
        '
        'Label145
        '
        Me.Label145.Height = 0.1666667!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 5.125!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label145.Tag = ""
        Me.Label145.Text = "Recertificación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label145.Top = 0.5!
        Me.Label145.Width = 0.8229167!
        '
        'Label146
        '
        Me.Label146.Height = 0.1666667!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 6.447917!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label146.Tag = ""
        Me.Label146.Text = "(Ver Parte II)"
        Me.Label146.Top = 0.9375!
        Me.Label146.Width = 0.84375!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Label18, Me.Label19, Me.SubNOANeedStatusSpanish, Me.SubNOAFamilyEligibilitySpanish, Me.Label24, Me.Text3, Me.Label25, Me.Label113, Me.Label114, Me.Line115})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 1.822917!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.2916667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "PARTE I  ELIGIBILIDAD -"
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 7.916667!
        '
        'Label18
        '
        Me.Label18.Height = 0.1458333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.71875!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Factores que califican a esos que están listados en la Parte II."
        Me.Label18.Top = 0.01041667!
        Me.Label18.Width = 2.520833!
        '
        'Label19
        '
        Me.Label19.Height = 0.25!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.239583!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "(Marque la respuesta apropiada en la sección A y B o complete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " la sección C solamente  )"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 2.760417!
        '
        'SubNOANeedStatusSpanish
        '
        Me.SubNOANeedStatusSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOANeedStatusSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOANeedStatusSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOANeedStatusSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOANeedStatusSpanish.CloseBorder = False
        Me.SubNOANeedStatusSpanish.Height = 1.165972!
        Me.SubNOANeedStatusSpanish.Left = 0.0!
        Me.SubNOANeedStatusSpanish.Name = "SubNOANeedStatusSpanish"
        Me.SubNOANeedStatusSpanish.Report = Nothing
        Me.SubNOANeedStatusSpanish.ReportName = "rptFamilyNOA_Spanish_NeedStatus"
        Me.SubNOANeedStatusSpanish.Top = 0.2916667!
        Me.SubNOANeedStatusSpanish.Width = 6.041667!
        '
        'SubNOAFamilyEligibilitySpanish
        '
        Me.SubNOAFamilyEligibilitySpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAFamilyEligibilitySpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAFamilyEligibilitySpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAFamilyEligibilitySpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAFamilyEligibilitySpanish.CloseBorder = False
        Me.SubNOAFamilyEligibilitySpanish.Height = 0.75!
        Me.SubNOAFamilyEligibilitySpanish.Left = 6.041667!
        Me.SubNOAFamilyEligibilitySpanish.Name = "SubNOAFamilyEligibilitySpanish"
        Me.SubNOAFamilyEligibilitySpanish.Report = Nothing
        Me.SubNOAFamilyEligibilitySpanish.ReportName = "rptFamilyNOA_Spanish_Eligibility"
        Me.SubNOAFamilyEligibilitySpanish.Top = 0.2916667!
        Me.SubNOAFamilyEligibilitySpanish.Width = 1.875!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.4166667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.041667!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "C. Preescolar del Estado:     (X)"
        Me.Label24.Top = 1.041667!
        Me.Label24.Width = 1.875!
        '
        'Text3
        '
        Me.Text3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Height = 0.1666667!
        Me.Text3.Left = 6.208333!
        Me.Text3.Name = "Text3"
        Me.Text3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
            "ign: center"
        Me.Text3.Tag = ""
        Me.Text3.Text = Nothing
        Me.Text3.Top = 1.239583!
        Me.Text3.Width = 0.1666667!
        '
        'Label25
        '
        Me.Label25.Height = 0.28125!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.416667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Servicios  preescolares del  estado aprobados"
        Me.Label25.Top = 1.197917!
        Me.Label25.Width = 1.5!
        '
        'Label113
        '
        Me.Label113.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Height = 0.3645833!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.0!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label113.Tag = ""
        Me.Label113.Text = "Nota :"
        Me.Label113.Top = 1.458333!
        Me.Label113.Width = 7.916667!
        '
        'Label114
        '
        Me.Label114.Height = 0.3541667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.4479167!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" & _
            " text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Es requerido informar al personal de la agencia de cualquier cambio de ingresos o " & _
            "de la situación financiera de la familia que pueda afectar la necesidad o elegibi" & _
            "lidad."
        Me.Label114.Top = 1.447917!
        Me.Label114.Width = 7.21875!
        '
        'Line115
        '
        Me.Line115.Height = 0.0!
        Me.Line115.Left = 0.0!
        Me.Line115.LineWeight = 2.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 1.822917!
        Me.Line115.Width = 7.916667!
        Me.Line115.X1 = 0.0!
        Me.Line115.X2 = 7.916667!
        Me.Line115.Y1 = 1.822917!
        Me.Line115.Y2 = 1.822917!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.BackColor = System.Drawing.Color.White
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.SubNOAChildrenScheduleSpanish, Me.Box116, Me.Label118})
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader3.Height = 0.75!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label28
        '
        Me.Label28.Height = 0.1458333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 2.708333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "(Indique tiempo de cuidado proveido durante días de la escuela y vacaciones)"
        Me.Label28.Top = 0.05208333!
        Me.Label28.Width = 3.5!
        '
        'SubNOAChildrenScheduleSpanish
        '
        Me.SubNOAChildrenScheduleSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.CloseBorder = False
        Me.SubNOAChildrenScheduleSpanish.Height = 0.5416667!
        Me.SubNOAChildrenScheduleSpanish.Left = 0.0!
        Me.SubNOAChildrenScheduleSpanish.Name = "SubNOAChildrenScheduleSpanish"
        Me.SubNOAChildrenScheduleSpanish.Report = Nothing
        Me.SubNOAChildrenScheduleSpanish.ReportName = "rptFamilyNOA_Spanish_ChildrenSchedule"
        Me.SubNOAChildrenScheduleSpanish.Top = 0.2083333!
        Me.SubNOAChildrenScheduleSpanish.Width = 7.916667!
        '
        'Box116
        '
        Me.Box116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Height = 0.2083333!
        Me.Box116.Left = 0.0!
        Me.Box116.Name = "Box116"
        Me.Box116.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box116.Tag = ""
        Me.Box116.Top = 0.0!
        Me.Box116.Width = 7.916667!
        '
        'Label118
        '
        Me.Label118.Height = 0.1979167!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.04166667!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = "PARTE II   INFORMACIÓN DEL NIÑO -"
        Me.Label118.Top = 0.02083333!
        Me.Label118.Width = 2.666667!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.BackColor = System.Drawing.Color.White
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box149, Me.Line151, Me.txtHoursText, Me.Label150})
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader4.Height = 0.4271667!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Box149
        '
        Me.Box149.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box149.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box149.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box149.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box149.Height = 0.4166667!
        Me.Box149.Left = 0.0!
        Me.Box149.Name = "Box149"
        Me.Box149.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box149.Tag = ""
        Me.Box149.Top = 0.0!
        Me.Box149.Width = 7.916667!
        '
        'Line151
        '
        Me.Line151.Height = 0.4166667!
        Me.Line151.Left = 0.5!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 0.0!
        Me.Line151.Width = 0.0!
        Me.Line151.X1 = 0.5!
        Me.Line151.X2 = 0.5!
        Me.Line151.Y1 = 0.0!
        Me.Line151.Y2 = 0.4166667!
        '
        'txtHoursText
        '
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.3958333!
        Me.txtHoursText.Left = 0.5416667!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0.01041667!
        Me.txtHoursText.Width = 7.333333!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Height = 0.3645833!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.04652778!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Horas:"
        Me.Label150.Top = 0.01041667!
        Me.Label150.Width = 0.4583333!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.BackColor = System.Drawing.Color.White
        Me.GroupHeader5.CanGrow = False
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID_FeeHeader, Me.txtEffectiveDate_FeeHeader, Me.Label36, Me.Label37, Me.Label38, Me.txtPHour, Me.txtPScDay, Me.txtPVacDay, Me.Label32, Me.Line33, Me.Label43, Me.Line133, Me.Box120})
        Me.GroupHeader5.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader5.Height = 0.3854167!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 0.0!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
            "ign: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 0.0!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 0.4583333!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
            "ign: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 0.0!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'Label36
        '
        Me.Label36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.375!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 2.0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Por Hora"
        Me.Label36.Top = 0.0!
        Me.Label36.Width = 1.5!
        '
        'Label37
        '
        Me.Label37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.375!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.5!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Medio Tiempo Diariamente"
        Me.Label37.Top = 0.0!
        Me.Label37.Width = 1.541667!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.375!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.041667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Tiempo Completo Diariamente"
        Me.Label38.Top = 0.0!
        Me.Label38.Width = 1.333333!
        '
        'txtPHour
        '
        Me.txtPHour.DataField = "HourlyFee"
        Me.txtPHour.Height = 0.1666667!
        Me.txtPHour.Left = 2.020833!
        Me.txtPHour.Name = "txtPHour"
        Me.txtPHour.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtPHour.Tag = ""
        Me.txtPHour.Text = "HourlyFee"
        Me.txtPHour.Top = 0.1666667!
        Me.txtPHour.Width = 1.447917!
        '
        'txtPScDay
        '
        Me.txtPScDay.DataField = "PartTimeFee"
        Me.txtPScDay.Height = 0.1666667!
        Me.txtPScDay.Left = 3.520833!
        Me.txtPScDay.Name = "txtPScDay"
        Me.txtPScDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtPScDay.Tag = ""
        Me.txtPScDay.Text = "PartTimeFee"
        Me.txtPScDay.Top = 0.1666667!
        Me.txtPScDay.Width = 1.489583!
        '
        'txtPVacDay
        '
        Me.txtPVacDay.DataField = "FullTimeFee"
        Me.txtPVacDay.Height = 0.1666667!
        Me.txtPVacDay.Left = 5.0625!
        Me.txtPVacDay.Name = "txtPVacDay"
        Me.txtPVacDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
            "ign: left"
        Me.txtPVacDay.Tag = ""
        Me.txtPVacDay.Text = "FullTimeFee"
        Me.txtPVacDay.Top = 0.1666667!
        Me.txtPVacDay.Width = 1.28125!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Height = 0.34375!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.7708333!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Cuota de la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Familia:"
        Me.Label32.Top = 0.01041667!
        Me.Label32.Width = 1.1875!
        '
        'Line33
        '
        Me.Line33.Height = 0.375!
        Me.Line33.Left = 2.0!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0.0!
        Me.Line33.Width = 0.0!
        Me.Line33.X1 = 2.0!
        Me.Line33.X2 = 2.0!
        Me.Line33.Y1 = 0.0!
        Me.Line33.Y2 = 0.375!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.375!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.375!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " & _
            "7pt; font-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = ""
        Me.Label43.Top = 0.0!
        Me.Label43.Width = 1.541667!
        '
        'Line133
        '
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 0.0!
        Me.Line133.LineWeight = 2.0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 0.3854167!
        Me.Line133.Width = 7.916667!
        Me.Line133.X1 = 0.0!
        Me.Line133.X2 = 7.916667!
        Me.Line133.Y1 = 0.3854167!
        Me.Line133.Y2 = 0.3854167!
        '
        'Box120
        '
        Me.Box120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Height = 0.375!
        Me.Box120.Left = 0.0!
        Me.Box120.Name = "Box120"
        Me.Box120.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box120.Tag = ""
        Me.Box120.Top = 0.0!
        Me.Box120.Width = 7.916667!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'GroupHeader6
        '
        Me.GroupHeader6.BackColor = System.Drawing.Color.White
        Me.GroupHeader6.CanGrow = False
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReason, Me.Label45, Me.Label49, Me.Text90, Me.Label121, Me.Box122, Me.Label139})
        Me.GroupHeader6.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader6.Height = 1.708333!
        Me.GroupHeader6.Name = "GroupHeader6"
        Me.GroupHeader6.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtReason
        '
        Me.txtReason.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.DataField = "NOAText"
        Me.txtReason.Height = 0.875!
        Me.txtReason.Left = 0.0!
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.txtReason.Tag = "Source=NOAText"
        Me.txtReason.Text = "NOAText"
        Me.txtReason.Top = 0.2708333!
        Me.txtReason.Width = 7.916667!
        '
        'Label45
        '
        Me.Label45.Height = 0.2604167!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 1.520833!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 0.0!
        Me.Label45.Width = 6.083333!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = " Justificación de la Acción - "
        Me.Label49.Top = 1.145833!
        Me.Label49.Width = 7.916667!
        '
        'Text90
        '
        Me.Text90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text90.DataField = "ActionJustification"
        Me.Text90.Height = 0.3958333!
        Me.Text90.Left = 0.0!
        Me.Text90.Name = "Text90"
        Me.Text90.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.Text90.Tag = "Source=NOAText"
        Me.Text90.Text = "ActionJustification"
        Me.Text90.Top = 1.3125!
        Me.Text90.Width = 7.916667!
        '
        'Label121
        '
        Me.Label121.Height = 0.2083333!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 0.04166667!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label121.Tag = ""
        Me.Label121.Text = "PARTE III  ACCIÓN -"
        Me.Label121.Top = 0.0625!
        Me.Label121.Width = 1.46875!
        '
        'Box122
        '
        Me.Box122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Height = 0.2708333!
        Me.Box122.Left = 0.0!
        Me.Box122.Name = "Box122"
        Me.Box122.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box122.Tag = ""
        Me.Box122.Top = 0.0!
        Me.Box122.Width = 7.916667!
        '
        'Label139
        '
        Me.Label139.Height = 0.1458333!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 1.21875!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: bold; text-align: " & _
            "left"
        Me.Label139.Tag = ""
        Me.Label139.Text = "La acción de arriba es  requerida por la  siguiente  ley(es),  provisión(es) de c" & _
            "ontrato,  o  necesidad(es)  especial(es):"
        Me.Label139.Top = 1.15625!
        Me.Label139.Width = 5.697917!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'GroupHeader7
        '
        Me.GroupHeader7.BackColor = System.Drawing.Color.White
        Me.GroupHeader7.CanGrow = False
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label50, Me.Label51, Me.Label52, Me.Label53})
        Me.GroupHeader7.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader7.Height = 0.9583333!
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'Label50
        '
        Me.Label50.Height = 0.2291667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "NOTIFICACIÓN DE ACCIÓN"
        Me.Label50.Top = 0.0!
        Me.Label50.Width = 2.5!
        '
        'Label51
        '
        Me.Label51.Height = 0.15625!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "CD-7617 Reverse (Rev. 10/98)"
        Me.Label51.Top = 0.25!
        Me.Label51.Width = 1.708333!
        '
        'Label52
        '
        Me.Label52.Height = 0.2916667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.791667!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Nota: El primer nivel de las apelaciones es con su agencia local."
        Me.Label52.Top = 0.6458333!
        Me.Label52.Width = 2.416667!
        '
        'Label53
        '
        Me.Label53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.3333333!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.0!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "PARTE IV  LOS  DERECHOS DE  PADRES Y SOLICITUD DE AUDIENCIA"
        Me.Label53.Top = 0.625!
        Me.Label53.Width = 7.916667!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0.0!
        Me.GroupFooter7.Name = "GroupFooter7"
        '
        'GroupHeader8
        '
        Me.GroupHeader8.BackColor = System.Drawing.Color.White
        Me.GroupHeader8.CanGrow = False
        Me.GroupHeader8.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Box123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Line128})
        Me.GroupHeader8.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader8.Height = 4.541667!
        Me.GroupHeader8.Name = "GroupHeader8"
        '
        'Label54
        '
        Me.Label54.Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.1145833!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Paso 1 - Procedimientos de Apelación Local:"
        Me.Label54.Top = 0.04166667!
        Me.Label54.Width = 3.666667!
        '
        'Label55
        '
        Me.Label55.Height = 0.875!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.15625!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 0.4895833!
        Me.Label55.Width = 3.635417!
        '
        'Label56
        '
        Me.Label56.Height = 1.03125!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.15625!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = resources.GetString("Label56.Text")
        Me.Label56.Top = 2.40625!
        Me.Label56.Width = 3.520833!
        '
        'Label57
        '
        Me.Label57.Height = 0.4166667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.15625!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Después de la audiencia, Ud. recibirá una decisión escrita del oficial de la audie" & _
            "ncia"
        Me.Label57.Top = 3.541667!
        Me.Label57.Width = 3.53125!
        '
        'Label58
        '
        Me.Label58.Height = 1.197917!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.166667!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = resources.GetString("Label58.Text")
        Me.Label58.Top = 0.5!
        Me.Label58.Width = 3.489583!
        '
        'Label60
        '
        Me.Label60.Height = 0.6979167!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 4.166667!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" & _
            " text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = resources.GetString("Label60.Text")
        Me.Label60.Top = 1.791667!
        Me.Label60.Width = 3.322917!
        '
        'Label61
        '
        Me.Label61.Height = 0.8645833!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 4.166667!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = resources.GetString("Label61.Text")
        Me.Label61.Top = 2.5625!
        Me.Label61.Width = 3.395833!
        '
        'Label62
        '
        Me.Label62.Height = 0.1979167!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.166667!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "Envíe por correo la apelación y documentos de apoyo a:"
        Me.Label62.Top = 3.5!
        Me.Label62.Width = 3.260417!
        '
        'Label63
        '
        Me.Label63.Height = 0.7916667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.875!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "California State Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Development Division" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1430 N Street, Suite 6308" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norrodex, CA 95814" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attn:" & _
            " Appeals Coordinator"
        Me.Label63.Top = 3.729167!
        Me.Label63.Width = 2.166667!
        '
        'Box123
        '
        Me.Box123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Height = 4.541667!
        Me.Box123.Left = 0.0!
        Me.Box123.Name = "Box123"
        Me.Box123.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box123.Tag = ""
        Me.Box123.Top = 0.0!
        Me.Box123.Width = 7.916667!
        '
        'Label124
        '
        Me.Label124.Height = 0.1875!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.15625!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" & _
            " text-align: left"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Complete la Parte V"
        Me.Label124.Top = 1.447917!
        Me.Label124.Width = 1.208333!
        '
        'Label125
        '
        Me.Label125.Height = 0.1875!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 1.354167!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "de abajo y regístrese con la agencia "
        Me.Label125.Top = 1.447917!
        Me.Label125.Width = 2.427083!
        '
        'Label126
        '
        Me.Label126.Height = 0.6875!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.15625!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = resources.GetString("Label126.Text")
        Me.Label126.Top = 1.635417!
        Me.Label126.Width = 3.635417!
        '
        'Label127
        '
        Me.Label127.Height = 0.375!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.104167!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Paso 2 - Apelación del Estado (solo después de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "completar Paso 1):"
        Me.Label127.Top = 0.04166667!
        Me.Label127.Width = 3.5625!
        '
        'Line128
        '
        Me.Line128.Height = 4.541667!
        Me.Line128.Left = 3.958333!
        Me.Line128.LineWeight = 0.0!
        Me.Line128.Name = "Line128"
        Me.Line128.Tag = ""
        Me.Line128.Top = 0.0!
        Me.Line128.Width = 0.0!
        Me.Line128.X1 = 3.958333!
        Me.Line128.X2 = 3.958333!
        Me.Line128.Y1 = 0.0!
        Me.Line128.Y2 = 4.541667!
        '
        'GroupFooter8
        '
        Me.GroupFooter8.Height = 0.0!
        Me.GroupFooter8.Name = "GroupFooter8"
        '
        'GroupHeader9
        '
        Me.GroupHeader9.BackColor = System.Drawing.Color.White
        Me.GroupHeader9.CanGrow = False
        Me.GroupHeader9.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label69, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label70, Me.Label71, Me.Label72, Me.Label129, Me.Label130, Me.Label131, Me.Label132, Me.Label141})
        Me.GroupHeader9.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader9.Height = 4.625!
        Me.GroupHeader9.Name = "GroupHeader9"
        '
        'Label69
        '
        Me.Label69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 2.458333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Razón por la Apelación - "
        Me.Label69.Top = 0.78125!
        Me.Label69.Width = 7.916667!
        '
        'Label64
        '
        Me.Label64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.2916667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.0!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Nombre del Padre/Guardián"
        Me.Label64.Top = 0.1979167!
        Me.Label64.Width = 6.0!
        '
        'Label65
        '
        Me.Label65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Height = 0.2916667!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 6.0!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Número de Teléfono"
        Me.Label65.Top = 0.1979167!
        Me.Label65.Width = 1.916667!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.2916667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Dirección"
        Me.Label66.Top = 0.4895833!
        Me.Label66.Width = 3.75!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.2916667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 3.75!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Ciudad"
        Me.Label67.Top = 0.4895833!
        Me.Label67.Width = 2.75!
        '
        'Label68
        '
        Me.Label68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.2916667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 6.5!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Código Postal"
        Me.Label68.Top = 0.4895833!
        Me.Label68.Width = 1.416667!
        '
        'Label70
        '
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.5!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Se necesita un interprete en la audiencia para el siguiente idioma:"
        Me.Label70.Top = 3.239583!
        Me.Label70.Width = 3.75!
        '
        'Label71
        '
        Me.Label71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.5!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.75!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Firma de la Persona Solicitando Audiencia"
        Me.Label71.Top = 3.239583!
        Me.Label71.Width = 2.75!
        '
        'Label72
        '
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.5!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 6.5!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
            "t-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Fecha"
        Me.Label72.Top = 3.239583!
        Me.Label72.Width = 1.416667!
        '
        'Label129
        '
        Me.Label129.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = 0.1979167!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 0.0!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label129.Tag = ""
        Me.Label129.Text = "PARTE V  SOLICITUD DE AUDIENCIA"
        Me.Label129.Top = 0.0!
        Me.Label129.Width = 7.916667!
        '
        'Label130
        '
        Me.Label130.Height = 0.1666667!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.583333!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: left"
        Me.Label130.Tag = ""
        Me.Label130.Text = "(Debe ser completada con su agencia local)"
        Me.Label130.Top = 0.01041667!
        Me.Label130.Width = 2.239583!
        '
        'Label131
        '
        Me.Label131.Height = 0.1666667!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 1.03125!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = "la base de su apelación debe ser apoyada con evidencia del procedimiento incorrect" & _
            "o de su caso por la agencia."
        Me.Label131.Top = 0.7708333!
        Me.Label131.Width = 5.760417!
        '
        'Label132
        '
        Me.Label132.Height = 0.1666667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 5.864583!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Oversight Administrative Services (ao)"
        Me.Label132.Top = 3.833333!
        Me.Label132.Width = 2.010417!
        '
        'Label141
        '
        Me.Label141.Height = 0.1666667!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.0!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "10/22/98"
        Me.Label141.Top = 3.833333!
        Me.Label141.Width = 0.5416667!
        '
        'GroupFooter9
        '
        Me.GroupFooter9.Height = 0.0!
        Me.GroupFooter9.Name = "GroupFooter9"
        '
        'FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" & _
            "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_Default_Original]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.GroupHeader7)
        Me.Sections.Add(Me.GroupHeader8)
        Me.Sections.Add(Me.GroupHeader9)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter9)
        Me.Sections.Add(Me.GroupFooter8)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" & _
                    "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailedRegular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInitialApproval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerminated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMailedCertified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecertification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
