<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class EssentialWorkerReport_NeedStatus
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EssentialWorkerReport_NeedStatus))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtCPS = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPCI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtW = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtET = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtSE = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtSPH = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPCI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label11, Me.Label12, Me.Label10, Me.Label13, Me.Label1, Me.Label4, Me.Label29, Me.Label28, Me.Label27, Me.Label5, Me.Label2, Me.Label55, Me.Label3, Me.txtCPS, Me.txtPCI, Me.txtW, Me.Label15, Me.txtET, Me.Label17, Me.txtSE, Me.Label19, Me.txtSPH, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label7, Me.Label9, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Label8, Me.Label26})
        Me.Detail1.Height = 1.520333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.146!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.167!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = ""
        Me.Label6.Top = 1.208!
        Me.Label6.Width = 2.083333!
        '
        'Label11
        '
        Me.Label11.Height = 0.125!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.74!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "No Need Required"
        Me.Label11.Top = 1.209!
        Me.Label11.Width = 1.437!
        '
        'Label12
        '
        Me.Label12.Height = 0.125!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.198!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "CSPP Only -"
        Me.Label12.Top = 1.209!
        Me.Label12.Width = 0.5420002!
        '
        'Label10
        '
        Me.Label10.Height = 0.125!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.74!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "FRPM Qualified Resident"
        Me.Label10.Top = 1.354!
        Me.Label10.Width = 1.437!
        '
        'Label13
        '
        Me.Label13.Height = 0.125!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.198!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "CSPP Only -"
        Me.Label13.Top = 1.354!
        Me.Label13.Width = 0.5420002!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3333333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = ""
        Me.Label1.Top = 0!
        Me.Label1.Width = 2.166667!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.3333333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.166667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; te" & _
            "xt-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = ""
        Me.Label4.Top = 0!
        Me.Label4.Width = 2.083333!
        '
        'Label29
        '
        Me.Label29.Height = 0.125!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.166667!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Seeking permanent housing"
        Me.Label29.Top = 1.0!
        Me.Label29.Width = 2.083333!
        '
        'Label28
        '
        Me.Label28.Height = 0.125!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.166667!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Actively seeking employment"
        Me.Label28.Top = 0.7083333!
        Me.Label28.Width = 2.083333!
        '
        'Label27
        '
        Me.Label27.Height = 0.125!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.166667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Education or training"
        Me.Label27.Top = 0.4166667!
        Me.Label27.Width = 2.083333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.166667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Reason for Needing Service"
        Me.Label5.Top = 0.08333334!
        Me.Label5.Width = 1.833333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Reason for Needing Service"
        Me.Label2.Top = 0.08333334!
        Me.Label2.Width = 2.166667!
        '
        'Label55
        '
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.3333333!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; " & _
            "text-align: center; vertical-align: middle"
        Me.Label55.Tag = ""
        Me.Label55.Text = "  Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label55.Top = 0!
        Me.Label55.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.666667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; " & _
            "text-align: center; vertical-align: middle"
        Me.Label3.Tag = ""
        Me.Label3.Text = "  Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label3.Top = 0!
        Me.Label3.Width = 0.5!
        '
        'txtCPS
        '
        Me.txtCPS.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCPS.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCPS.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCPS.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCPS.DataField = "CPS"
        Me.txtCPS.Height = 0.2916667!
        Me.txtCPS.Left = 0!
        Me.txtCPS.Name = "txtCPS"
        Me.txtCPS.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.txtCPS.Tag = "Source=CPS"
        Me.txtCPS.Text = "CPS"
        Me.txtCPS.Top = 0.9170001!
        Me.txtCPS.Width = 0.5!
        '
        'txtPCI
        '
        Me.txtPCI.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPCI.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPCI.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPCI.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPCI.DataField = "PCI"
        Me.txtPCI.Height = 0.2916667!
        Me.txtPCI.Left = 0!
        Me.txtPCI.Name = "txtPCI"
        Me.txtPCI.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.txtPCI.Tag = "Source=PCI"
        Me.txtPCI.Text = "PCI"
        Me.txtPCI.Top = 1.208667!
        Me.txtPCI.Width = 0.5!
        '
        'txtW
        '
        Me.txtW.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtW.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtW.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtW.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtW.DataField = "W"
        Me.txtW.Height = 0.2916667!
        Me.txtW.Left = 0!
        Me.txtW.Name = "txtW"
        Me.txtW.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.txtW.Tag = "Source=W"
        Me.txtW.Text = "W"
        Me.txtW.Top = 0.625!
        Me.txtW.Width = 0.5!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.2916667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.666667!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = ""
        Me.Label15.Top = 0.3333333!
        Me.Label15.Width = 0.5!
        '
        'txtET
        '
        Me.txtET.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtET.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtET.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtET.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtET.DataField = "ET"
        Me.txtET.Height = 0.2916667!
        Me.txtET.Left = 2.666667!
        Me.txtET.Name = "txtET"
        Me.txtET.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.txtET.Tag = "Source=ET"
        Me.txtET.Text = "ET"
        Me.txtET.Top = 0.3333333!
        Me.txtET.Width = 0.5!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.2916667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = ""
        Me.Label17.Top = 0.625!
        Me.Label17.Width = 0.5!
        '
        'txtSE
        '
        Me.txtSE.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSE.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSE.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSE.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSE.DataField = "SE"
        Me.txtSE.Height = 0.2916667!
        Me.txtSE.Left = 2.666667!
        Me.txtSE.Name = "txtSE"
        Me.txtSE.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.txtSE.Tag = "Source=SE"
        Me.txtSE.Text = "SE"
        Me.txtSE.Top = 0.625!
        Me.txtSE.Width = 0.5!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.2916667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.666667!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = ""
        Me.Label19.Top = 0.9166667!
        Me.Label19.Width = 0.5!
        '
        'txtSPH
        '
        Me.txtSPH.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSPH.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSPH.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSPH.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSPH.DataField = "SPH"
        Me.txtSPH.Height = 0.2916667!
        Me.txtSPH.Left = 2.666667!
        Me.txtSPH.Name = "txtSPH"
        Me.txtSPH.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.txtSPH.Tag = "Source=SPH"
        Me.txtSPH.Text = "SPH"
        Me.txtSPH.Top = 0.9166667!
        Me.txtSPH.Width = 0.5!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.2916667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.5!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Child referred for protective services because of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "neglect, abu" & _
            "se, exploitation, or AT-Risk thereof"
        Me.Label21.Top = 0.9170001!
        Me.Label21.Width = 2.166667!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.2916667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.5!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Parent/caretaker incapacitated because of medical or psychiatric special needs"
        Me.Label22.Top = 1.208667!
        Me.Label22.Width = 2.166667!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.2916667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.5000001!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Working"
        Me.Label23.Top = 0.625!
        Me.Label23.Width = 2.166667!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.2916667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.166667!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = ""
        Me.Label24.Top = 0.3333333!
        Me.Label24.Width = 2.083333!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.2916667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.166667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = ""
        Me.Label25.Top = 0.625!
        Me.Label25.Width = 2.083333!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2916667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.4999998!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Homeless"
        Me.Label7.Top = 0.333!
        Me.Label7.Width = 2.166667!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2916667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.25!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = ""
        Me.Label9.Top = 1.208!
        Me.Label9.Width = 2.583001!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "H"
        Me.TextBox1.Height = 0.2916667!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.TextBox1.Tag = "Source=H"
        Me.TextBox1.Text = "H"
        Me.TextBox1.Top = 0.333!
        Me.TextBox1.Width = 0.5!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "CSPPNoNeed"
        Me.TextBox2.Height = 0.146!
        Me.TextBox2.Left = 2.667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.TextBox2.Tag = "Source=SPH"
        Me.TextBox2.Text = "SPH"
        Me.TextBox2.Top = 1.208!
        Me.TextBox2.Width = 0.5!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "CSPPFRPM"
        Me.TextBox3.Height = 0.146!
        Me.TextBox3.Left = 2.667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
            "-align: center"
        Me.TextBox3.Tag = "Source=SPH"
        Me.TextBox3.Text = "SPH"
        Me.TextBox3.Top = 1.354!
        Me.TextBox3.Width = 0.5!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.146!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.167!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = ""
        Me.Label8.Top = 1.354!
        Me.Label8.Width = 2.083333!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.2916667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.166667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = ""
        Me.Label26.Top = 0.9166667!
        Me.Label26.Width = 2.083333!
        '
        'EssentialWorkerReport_NeedStatus
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\jdoe\D" & _
            "esktop\CARE2003_512.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9600_NeedStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.057334!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
                    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPCI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCPS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPCI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtW As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtET As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSPH As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
