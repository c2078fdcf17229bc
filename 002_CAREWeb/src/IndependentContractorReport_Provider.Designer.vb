<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IndependentContractorReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    'Required by the Active Reports Designer
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Active Reports Designer
    'It can be modified using the Active Reports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(IndependentContractorReport_Provider))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box35 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box30 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box31 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box32 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box37 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box45 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box53 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box57 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box69 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box70 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box71 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box75 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ContractDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text212 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDenialDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTaxID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContractDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenialDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box35, Me.Label28, Me.Label29, Me.Box30, Me.Box31, Me.Box32, Me.Label33, Me.Label36, Me.Box37, Me.Label44, Me.Box45, Me.Label52, Me.Box53, Me.Label56, Me.Box57, Me.Label67, Me.Label68, Me.Box69, Me.Box70, Me.Box71, Me.Label72, Me.Label74, Me.Box75, Me.ProviderName, Me.ProviderStreetAddress, Me.ProviderCity, Me.ProviderState, Me.ProviderZipCode, Me.ContractDate, Me.Total, Me.Text212, Me.txtPayeeName, Me.txtDenialDate, Me.txtTaxID})
        Me.Detail1.Height = 1.875!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box35
        '
        Me.Box35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box35.Height = 1.75!
        Me.Box35.Left = 0.0!
        Me.Box35.Name = "Box35"
        Me.Box35.RoundingRadius = 9.999999!
        Me.Box35.Tag = ""
        Me.Box35.Top = 0.0!
        Me.Box35.Width = 7.0!
        '
        'Label28
        '
        Me.Label28.Height = 0.125!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.08333334!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "CITY"
        Me.Label28.Top = 0.875!
        Me.Label28.Width = 1.833333!
        '
        'Label29
        '
        Me.Label29.Height = 0.125!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.458333!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "STATE"
        Me.Label29.Top = 0.875!
        Me.Label29.Width = 0.4166667!
        '
        'Box30
        '
        Me.Box30.BackColor = System.Drawing.Color.White
        Me.Box30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Height = 0.25!
        Me.Box30.Left = 0.08333334!
        Me.Box30.Name = "Box30"
        Me.Box30.RoundingRadius = 9.999999!
        Me.Box30.Tag = ""
        Me.Box30.Top = 1.0!
        Me.Box30.Width = 4.208333!
        '
        'Box31
        '
        Me.Box31.BackColor = System.Drawing.Color.White
        Me.Box31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Height = 0.25!
        Me.Box31.Left = 4.458333!
        Me.Box31.Name = "Box31"
        Me.Box31.RoundingRadius = 9.999999!
        Me.Box31.Tag = ""
        Me.Box31.Top = 1.0!
        Me.Box31.Width = 0.5!
        '
        'Box32
        '
        Me.Box32.BackColor = System.Drawing.Color.White
        Me.Box32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Height = 0.25!
        Me.Box32.Left = 5.125!
        Me.Box32.Name = "Box32"
        Me.Box32.RoundingRadius = 9.999999!
        Me.Box32.Tag = ""
        Me.Box32.Top = 1.0!
        Me.Box32.Width = 1.125!
        '
        'Label33
        '
        Me.Label33.Height = 0.125!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.125!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "ZIP"
        Me.Label33.Top = 0.875!
        Me.Label33.Width = 0.4166667!
        '
        'Label36
        '
        Me.Label36.Height = 0.125!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.08333334!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "PROVIDER NAME"
        Me.Label36.Top = 0.04166667!
        Me.Label36.Width = 1.833333!
        '
        'Box37
        '
        Me.Box37.BackColor = System.Drawing.Color.White
        Me.Box37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Height = 0.25!
        Me.Box37.Left = 0.08333334!
        Me.Box37.Name = "Box37"
        Me.Box37.RoundingRadius = 9.999999!
        Me.Box37.Tag = ""
        Me.Box37.Top = 0.1666667!
        Me.Box37.Width = 3.5!
        '
        'Label44
        '
        Me.Label44.Height = 0.125!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.08333334!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "TAX ID/SOCIAL SECURITY NO."
        Me.Label44.Top = 0.4583333!
        Me.Label44.Width = 1.416667!
        '
        'Box45
        '
        Me.Box45.BackColor = System.Drawing.Color.White
        Me.Box45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Height = 0.25!
        Me.Box45.Left = 0.08333334!
        Me.Box45.Name = "Box45"
        Me.Box45.RoundingRadius = 9.999999!
        Me.Box45.Tag = ""
        Me.Box45.Top = 0.5833333!
        Me.Box45.Width = 1.583333!
        '
        'Label52
        '
        Me.Label52.Height = 0.125!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 3.75!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "PAYEE"
        Me.Label52.Top = 0.04166667!
        Me.Label52.Width = 3.0625!
        '
        'Box53
        '
        Me.Box53.BackColor = System.Drawing.Color.White
        Me.Box53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Height = 0.25!
        Me.Box53.Left = 3.75!
        Me.Box53.Name = "Box53"
        Me.Box53.RoundingRadius = 9.999999!
        Me.Box53.Tag = ""
        Me.Box53.Top = 0.1666667!
        Me.Box53.Width = 3.166667!
        '
        'Label56
        '
        Me.Label56.Height = 0.125!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 1.875!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "STREET NAME"
        Me.Label56.Top = 0.4583333!
        Me.Label56.Width = 2.916667!
        '
        'Box57
        '
        Me.Box57.BackColor = System.Drawing.Color.White
        Me.Box57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box57.Height = 0.25!
        Me.Box57.Left = 1.875!
        Me.Box57.Name = "Box57"
        Me.Box57.RoundingRadius = 9.999999!
        Me.Box57.Tag = ""
        Me.Box57.Top = 0.5833333!
        Me.Box57.Width = 5.041667!
        '
        'Label67
        '
        Me.Label67.Height = 0.125!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.08333334!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "START DATE OF CONTRACT"
        Me.Label67.Top = 1.291667!
        Me.Label67.Width = 1.291667!
        '
        'Label68
        '
        Me.Label68.Height = 0.125!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.708333!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label68.Tag = ""
        Me.Label68.Text = "AMOUNT OF CONTRACT"
        Me.Label68.Top = 1.291667!
        Me.Label68.Width = 1.625!
        '
        'Box69
        '
        Me.Box69.BackColor = System.Drawing.Color.White
        Me.Box69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Height = 0.25!
        Me.Box69.Left = 0.08333334!
        Me.Box69.Name = "Box69"
        Me.Box69.RoundingRadius = 9.999999!
        Me.Box69.Tag = ""
        Me.Box69.Top = 1.416667!
        Me.Box69.Width = 1.291667!
        '
        'Box70
        '
        Me.Box70.BackColor = System.Drawing.Color.White
        Me.Box70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Height = 0.25!
        Me.Box70.Left = 1.708333!
        Me.Box70.Name = "Box70"
        Me.Box70.RoundingRadius = 9.999999!
        Me.Box70.Tag = ""
        Me.Box70.Top = 1.416667!
        Me.Box70.Width = 1.708333!
        '
        'Box71
        '
        Me.Box71.BackColor = System.Drawing.Color.White
        Me.Box71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Height = 0.25!
        Me.Box71.Left = 6.0!
        Me.Box71.Name = "Box71"
        Me.Box71.RoundingRadius = 9.999999!
        Me.Box71.Tag = ""
        Me.Box71.Top = 1.416667!
        Me.Box71.Width = 0.25!
        '
        'Label72
        '
        Me.Label72.Height = 0.125!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.28125!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label72.Tag = ""
        Me.Label72.Text = "CHECK HERE IF CONTRACT IS ONGOING"
        Me.Label72.Top = 1.291667!
        Me.Label72.Width = 1.71875!
        '
        'Label74
        '
        Me.Label74.Height = 0.125!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.75!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "CONTRACT EXPIRATION DATE"
        Me.Label74.Top = 1.291667!
        Me.Label74.Width = 1.291667!
        '
        'Box75
        '
        Me.Box75.BackColor = System.Drawing.Color.White
        Me.Box75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Height = 0.25!
        Me.Box75.Left = 3.75!
        Me.Box75.Name = "Box75"
        Me.Box75.RoundingRadius = 9.999999!
        Me.Box75.Tag = ""
        Me.Box75.Top = 1.416667!
        Me.Box75.Width = 1.291667!
        '
        'ProviderName
        '
        Me.ProviderName.CanGrow = False
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.125!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.1979167!
        Me.ProviderName.Width = 3.416667!
        '
        'ProviderStreetAddress
        '
        Me.ProviderStreetAddress.CanGrow = False
        Me.ProviderStreetAddress.DataField = "ProviderStreetAddress"
        Me.ProviderStreetAddress.Height = 0.2083333!
        Me.ProviderStreetAddress.Left = 1.916667!
        Me.ProviderStreetAddress.Name = "ProviderStreetAddress"
        Me.ProviderStreetAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d" & _
    "do-char-set: 1"
        Me.ProviderStreetAddress.Tag = ""
        Me.ProviderStreetAddress.Text = "ProviderStreetAddress"
        Me.ProviderStreetAddress.Top = 0.6145833!
        Me.ProviderStreetAddress.Width = 4.958333!
        '
        'ProviderCity
        '
        Me.ProviderCity.CanGrow = False
        Me.ProviderCity.DataField = "ProviderCity"
        Me.ProviderCity.Height = 0.2083333!
        Me.ProviderCity.Left = 0.125!
        Me.ProviderCity.Name = "ProviderCity"
        Me.ProviderCity.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.ProviderCity.Tag = ""
        Me.ProviderCity.Text = "ProviderCity"
        Me.ProviderCity.Top = 1.03125!
        Me.ProviderCity.Width = 4.125!
        '
        'ProviderState
        '
        Me.ProviderState.CanGrow = False
        Me.ProviderState.DataField = "ProviderState"
        Me.ProviderState.Height = 0.2083333!
        Me.ProviderState.Left = 4.5!
        Me.ProviderState.Name = "ProviderState"
        Me.ProviderState.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.ProviderState.Tag = ""
        Me.ProviderState.Text = "ProviderState"
        Me.ProviderState.Top = 1.03125!
        Me.ProviderState.Width = 0.4166667!
        '
        'ProviderZipCode
        '
        Me.ProviderZipCode.CanGrow = False
        Me.ProviderZipCode.DataField = "ProviderZipCode"
        Me.ProviderZipCode.Height = 0.2083333!
        Me.ProviderZipCode.Left = 5.166667!
        Me.ProviderZipCode.Name = "ProviderZipCode"
        Me.ProviderZipCode.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.ProviderZipCode.Tag = ""
        Me.ProviderZipCode.Text = "ProviderZipCode"
        Me.ProviderZipCode.Top = 1.03125!
        Me.ProviderZipCode.Width = 1.041667!
        '
        'ContractDate
        '
        Me.ContractDate.CanGrow = False
        Me.ContractDate.DataField = "ContractDate"
        Me.ContractDate.Height = 0.2083333!
        Me.ContractDate.Left = 0.125!
        Me.ContractDate.Name = "ContractDate"
        Me.ContractDate.OutputFormat = resources.GetString("ContractDate.OutputFormat")
        Me.ContractDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.ContractDate.Tag = ""
        Me.ContractDate.Text = "ContractDate"
        Me.ContractDate.Top = 1.447917!
        Me.ContractDate.Width = 1.208333!
        '
        'Total
        '
        Me.Total.CanGrow = False
        Me.Total.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Total.DataField = "ProviderTotal"
        Me.Total.Height = 0.2083333!
        Me.Total.Left = 1.75!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.Total.Tag = ""
        Me.Total.Text = "ProviderTotal"
        Me.Total.Top = 1.447917!
        Me.Total.Width = 1.625!
        '
        'Text212
        '
        Me.Text212.CanGrow = False
        Me.Text212.DataField = "OngoingContract"
        Me.Text212.Height = 0.2083333!
        Me.Text212.Left = 6.03125!
        Me.Text212.Name = "Text212"
        Me.Text212.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" & _
    "do-char-set: 1"
        Me.Text212.Tag = ""
        Me.Text212.Text = "OngoingContract"
        Me.Text212.Top = 1.447917!
        Me.Text212.Width = 0.1875!
        '
        'txtPayeeName
        '
        Me.txtPayeeName.CanGrow = False
        Me.txtPayeeName.DataField = "PayeeName"
        Me.txtPayeeName.Height = 0.2083333!
        Me.txtPayeeName.Left = 3.791667!
        Me.txtPayeeName.Name = "txtPayeeName"
        Me.txtPayeeName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo" & _
    "-char-set: 1"
        Me.txtPayeeName.Tag = ""
        Me.txtPayeeName.Text = "PayeeName"
        Me.txtPayeeName.Top = 0.1979167!
        Me.txtPayeeName.Width = 3.083333!
        '
        'txtDenialDate
        '
        Me.txtDenialDate.CanGrow = False
        Me.txtDenialDate.DataField = "DenialDate"
        Me.txtDenialDate.Height = 0.2083333!
        Me.txtDenialDate.Left = 3.791667!
        Me.txtDenialDate.Name = "txtDenialDate"
        Me.txtDenialDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo" & _
    "-char-set: 1"
        Me.txtDenialDate.Tag = ""
        Me.txtDenialDate.Text = "DenialDate"
        Me.txtDenialDate.Top = 1.447917!
        Me.txtDenialDate.Width = 1.208333!
        '
        'txtTaxID
        '
        Me.txtTaxID.CanGrow = False
        Me.txtTaxID.DataField = "TaxID"
        Me.txtTaxID.Height = 0.2083333!
        Me.txtTaxID.Left = 0.125!
        Me.txtTaxID.Name = "txtTaxID"
        Me.txtTaxID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo" & _
    "-char-set: 1"
        Me.txtTaxID.Tag = ""
        Me.txtTaxID.Text = "TaxID"
        Me.txtTaxID.Top = 0.6145833!
        Me.txtTaxID.Width = 1.5!
        '
        'IndependentContractorReport_Provider
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepor" & _
    "ts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptIndependentContractors_Prov]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
                    "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContractDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenialDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box30 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box31 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box32 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box35 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box37 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box45 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box53 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box57 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box69 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box70 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box71 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box75 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ContractDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text212 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDenialDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTaxID As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
