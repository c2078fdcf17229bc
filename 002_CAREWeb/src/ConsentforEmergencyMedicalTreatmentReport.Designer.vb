<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConsentforEmergencyMedicalTreatmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConsentforEmergencyMedicalTreatmentReport))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtWorkPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHomeAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnDivider = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtWorkPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHomeAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtWorkPhone, Me.Label25, Me.txtHomePhone, Me.Label27, Me.Label32, Me.txtHomeAddress, Me.Label4, Me.txtProviderName, Me.Label9, Me.Line10, Me.Label11, Me.Label12, Me.txtChildName, Me.Label14, Me.Line15, Me.Label16, Me.Label17, Me.Label18, Me.Line19, Me.Label0, Me.Label1, Me.Line2, Me.Line3, Me.Label21, Me.Label22, Me.Line23, Me.Line24, Me.Line26, Me.Line28, Me.Line29, Me.Line30, Me.Line34, Me.Label20, Me.Label5, Me.Label6, Me.lnDivider, Me.txtCount})
        Me.Detail.Height = 5.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtWorkPhone
        '
        Me.txtWorkPhone.CanGrow = False
        Me.txtWorkPhone.DataField = "WorkPhoneFormatted"
        Me.txtWorkPhone.Height = 0.1666667!
        Me.txtWorkPhone.Left = 3.958333!
        Me.txtWorkPhone.Name = "txtWorkPhone"
        Me.txtWorkPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtWorkPhone.Tag = ""
        Me.txtWorkPhone.Text = "=FixPhoneFormat([WorkPhone])"
        Me.txtWorkPhone.Top = 4.333333!
        Me.txtWorkPhone.Width = 2.041667!
        '
        'Label25
        '
        Me.Label25.Height = 0.1458333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "HOME ADDRESS"
        Me.Label25.Top = 3.875!
        Me.Label25.Width = 0.84375!
        '
        'txtHomePhone
        '
        Me.txtHomePhone.CanGrow = False
        Me.txtHomePhone.DataField = "HomePhoneFormatted"
        Me.txtHomePhone.Height = 0.1666667!
        Me.txtHomePhone.Left = 0.125!
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtHomePhone.Tag = ""
        Me.txtHomePhone.Text = "=FixPhoneFormat([PrimaryHomePhone])"
        Me.txtHomePhone.Top = 4.333333!
        Me.txtHomePhone.Width = 2.041667!
        '
        'Label27
        '
        Me.Label27.Height = 0.1458333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.0!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "HOME PHONE"
        Me.Label27.Top = 4.1875!
        Me.Label27.Width = 0.84375!
        '
        'Label32
        '
        Me.Label32.Height = 0.1458333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.833333!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "WORK PHONE"
        Me.Label32.Top = 4.1875!
        Me.Label32.Width = 0.84375!
        '
        'txtHomeAddress
        '
        Me.txtHomeAddress.CanGrow = False
        Me.txtHomeAddress.DataField = "HomeAddress"
        Me.txtHomeAddress.Height = 0.1875!
        Me.txtHomeAddress.Left = 0.125!
        Me.txtHomeAddress.Name = "txtHomeAddress"
        Me.txtHomeAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtHomeAddress.Tag = ""
        Me.txtHomeAddress.Text = "HomeAddress"
        Me.txtHomeAddress.Top = 4.0!
        Me.txtHomeAddress.Width = 7.333333!
        '
        'Label4
        '
        Me.Label4.Height = 0.15625!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.1770833!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "AS THE PARENT OR AUTHORIZED REPRESENTATIVE, I HEREBY GIVE CONSENT TO"
        Me.Label4.Top = 1.125!
        Me.Label4.Width = 4.59375!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.1666667!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 1.364583!
        Me.txtProviderName.Width = 2.875!
        '
        'Label9
        '
        Me.Label9.Height = 0.1458333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "FACILITY NAME"
        Me.Label9.Top = 1.53125!
        Me.Label9.Width = 0.78125!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.1666667!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.53125!
        Me.Line10.Width = 2.875!
        Me.Line10.X1 = 0.1666667!
        Me.Line10.X2 = 3.041667!
        Me.Line10.Y1 = 1.53125!
        Me.Line10.Y2 = 1.53125!
        '
        'Label11
        '
        Me.Label11.Height = 0.15625!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.083333!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "TO OBTAIN ALL EMERGENCY MEDICAL OR DENTAL CARE"
        Me.Label11.Top = 1.375!
        Me.Label11.Width = 3.177083!
        '
        'Label12
        '
        Me.Label12.Height = 0.15625!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.1666667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "PRESCRIBED BY A DULY LICENSED PHYSICIAN (M.D.) OSTEOPATH (D.O.) OR DENTIST (D.D.S." &
    ") FOR"
        Me.Label12.Top = 1.708333!
        Me.Label12.Width = 5.427083!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.1666667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 1.947917!
        Me.txtChildName.Width = 2.875!
        '
        'Label14
        '
        Me.Label14.Height = 0.1458333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.208333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "NAME"
        Me.Label14.Top = 2.114583!
        Me.Label14.Width = 0.375!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.1666667!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 2.114583!
        Me.Line15.Width = 2.875!
        Me.Line15.X1 = 0.1666667!
        Me.Line15.X2 = 3.041667!
        Me.Line15.Y1 = 2.114583!
        Me.Line15.Y2 = 2.114583!
        '
        'Label16
        '
        Me.Label16.Height = 0.15625!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.083333!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = ".  THIS CARE MAY BE GIVEN UNDER WHATEVER"
        Me.Label16.Top = 1.958333!
        Me.Label16.Width = 2.677083!
        '
        'Label17
        '
        Me.Label17.Height = 0.2916667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "CONDITIONS ARE NECESSARY TO PRESERVE THE LIFE, LIMB OR WELL BEING OF THE CHILD NA" &
    "MED ABOVE."
        Me.Label17.Top = 2.291667!
        Me.Label17.Width = 5.25!
        '
        'Label18
        '
        Me.Label18.Height = 0.15625!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "CHILD HAS THE FOLLOWING MEDICATION ALLERGIES:"
        Me.Label18.Top = 2.75!
        Me.Label18.Width = 3.03125!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.0!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 2.75!
        Me.Line19.Width = 7.46875!
        Me.Line19.X1 = 0.0!
        Me.Line19.X2 = 7.46875!
        Me.Line19.Y1 = 2.75!
        Me.Line19.Y2 = 2.75!
        '
        'Label0
        '
        Me.Label0.Height = 0.2083333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "CONSENT FOR EMERGENCY MEDICAL TREATMENT-"
        Me.Label0.Top = 0.5416667!
        Me.Label0.Width = 4.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.2291667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child Care Centers Or Family Child Care Homes"
        Me.Label1.Top = 0.75!
        Me.Label1.Width = 3.854167!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.020833!
        Me.Line2.Width = 7.46875!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.46875!
        Me.Line2.Y1 = 1.020833!
        Me.Line2.Y2 = 1.020833!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.041667!
        Me.Line3.Width = 7.46875!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.46875!
        Me.Line3.Y1 = 1.041667!
        Me.Line3.Y2 = 1.041667!
        '
        'Label21
        '
        Me.Label21.Height = 0.15625!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 1.760417!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "DATE"
        Me.Label21.Top = 3.531945!
        Me.Label21.Width = 0.3541667!
        '
        'Label22
        '
        Me.Label22.Height = 0.1458333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.166667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "PARENT OR AUTHORIZED REPRESENTATIVE SIGNATURE"
        Me.Label22.Top = 3.53125!
        Me.Label22.Width = 2.770833!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 0.71875!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 3.53125!
        Me.Line23.Width = 2.541667!
        Me.Line23.X1 = 0.71875!
        Me.Line23.X2 = 3.260417!
        Me.Line23.Y1 = 3.53125!
        Me.Line23.Y2 = 3.53125!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 3.53125!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 3.53125!
        Me.Line24.Width = 3.90625!
        Me.Line24.X1 = 3.53125!
        Me.Line24.X2 = 7.4375!
        Me.Line24.Y1 = 3.53125!
        Me.Line24.Y2 = 3.53125!
        '
        'Line26
        '
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 0.0!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 3.875!
        Me.Line26.Width = 7.46875!
        Me.Line26.X1 = 0.0!
        Me.Line26.X2 = 7.46875!
        Me.Line26.Y1 = 3.875!
        Me.Line26.Y2 = 3.875!
        '
        'Line28
        '
        Me.Line28.Height = 0.0!
        Me.Line28.Left = 0.0!
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 4.1875!
        Me.Line28.Width = 7.46875!
        Me.Line28.X1 = 0.0!
        Me.Line28.X2 = 7.46875!
        Me.Line28.Y1 = 4.1875!
        Me.Line28.Y2 = 4.1875!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.0!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 4.520833!
        Me.Line29.Width = 7.46875!
        Me.Line29.X1 = 0.0!
        Me.Line29.X2 = 7.46875!
        Me.Line29.Y1 = 4.520833!
        Me.Line29.Y2 = 4.520833!
        '
        'Line30
        '
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 0.0!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 4.541667!
        Me.Line30.Width = 7.46875!
        Me.Line30.X1 = 0.0!
        Me.Line30.X2 = 7.46875!
        Me.Line30.Y1 = 4.541667!
        Me.Line30.Y2 = 4.541667!
        '
        'Line34
        '
        Me.Line34.Height = 0.333333!
        Me.Line34.Left = 3.791667!
        Me.Line34.LineWeight = 0.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 4.1875!
        Me.Line34.Width = 0.0!
        Me.Line34.X1 = 3.791667!
        Me.Line34.X2 = 3.791667!
        Me.Line34.Y1 = 4.1875!
        Me.Line34.Y2 = 4.520833!
        '
        'Label20
        '
        Me.Label20.Height = 0.1458333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "LIC 627  (09/08) (CONFIDENTIAL)"
        Me.Label20.Top = 4.5625!
        Me.Label20.Width = 1.927083!
        '
        'Label5
        '
        Me.Label5.Height = 0.1458333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "STATE OF CALIFORNIA - HEALTH AND HUMAN SERVICES AGENCY"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 3.166667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1458333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.416667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "CALIFORNIA DEPARTMENT OF SOCIAL SERVICES"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 2.072917!
        '
        'lnDivider
        '
        Me.lnDivider.Height = 0.0!
        Me.lnDivider.Left = 0.0!
        Me.lnDivider.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.lnDivider.LineWeight = 0.0!
        Me.lnDivider.Name = "lnDivider"
        Me.lnDivider.Tag = ""
        Me.lnDivider.Top = 4.958333!
        Me.lnDivider.Width = 7.458333!
        Me.lnDivider.X1 = 0.0!
        Me.lnDivider.X2 = 7.458333!
        Me.lnDivider.Y1 = 4.958333!
        Me.lnDivider.Y2 = 4.958333!
        '
        'txtCount
        '
        Me.txtCount.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.DataField = "ProviderName"
        Me.txtCount.Height = 0.1666667!
        Me.txtCount.Left = 2.666667!
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; ddo-char-set: 1"
        Me.txtCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCount.Tag = ""
        Me.txtCount.Text = "=1"
        Me.txtCount.Top = 4.625!
        Me.txtCount.Visible = False
        Me.txtCount.Width = 0.25!
        '
        'ConsentforEmergencyMedicalTreatmentReport
        '
        Me.MasterReport = False
        DataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport20" &
    "00(5.18p1).mdb"
        DataSource1.SQL = "Select * from [qrptEmergencyMedicalTreatment]"
        Me.DataSource = DataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtWorkPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHomeAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lnDivider As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtHomeAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWorkPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
