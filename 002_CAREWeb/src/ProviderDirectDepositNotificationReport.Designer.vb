Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Extensibility.Rendering.Components.Pdf
Imports System.Drawing.Printing
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProviderDirectDepositNotificationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderDirectDepositNotificationReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DuplicateValueHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtPayToAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStringTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.txtAgencyCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyTelephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCheckDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckTotal_LANTEMEX = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DuplicateValueFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderDirectDepositNotificationNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderDirectDepositNotificationNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStringTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckTotal_LANTEMEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramID, Me.ChildName, Me.StartDate, Me.StopDate, Me.txtRate, Me.Text14})
        Me.Detail1.Height = 0.271!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramID
        '
        Me.ProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ProgramID.DataField = "VoucherNumber"
        Me.ProgramID.Height = 0.271!
        Me.ProgramID.Left = 0!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space:" & _
    " nowrap; ddo-char-set: 1"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "VoucherNumber"
        Me.ProgramID.Top = 0!
        Me.ProgramID.Width = 1.0!
        '
        'ChildName
        '
        Me.ChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.271!
        Me.ChildName.Left = 1.0!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" & _
    "t: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0!
        Me.ChildName.Width = 2.667!
        '
        'StartDate
        '
        Me.StartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.271!
        Me.StartDate.Left = 3.667!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = "M/d/yy"
        Me.StartDate.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0!
        Me.StartDate.Width = 0.8743336!
        '
        'StopDate
        '
        Me.StopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.271!
        Me.StopDate.Left = 4.541!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.OutputFormat = "M/d/yy"
        Me.StopDate.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0!
        Me.StopDate.Width = 0.8753333!
        '
        'txtRate
        '
        Me.txtRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRate.DataField = "PaymentType"
        Me.txtRate.Height = 0.271!
        Me.txtRate.Left = 5.417!
        Me.txtRate.Name = "txtRate"
        Me.txtRate.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtRate.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.txtRate.Tag = ""
        Me.txtRate.Text = "PaymentType"
        Me.txtRate.Top = 0!
        Me.txtRate.Width = 1.208!
        '
        'Text14
        '
        Me.Text14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text14.DataField = "Amount"
        Me.Text14.Height = 0.271!
        Me.Text14.Left = 6.625!
        Me.Text14.Name = "Text14"
        Me.Text14.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.Text14.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: right; ddo-char-se" & _
    "t: 1"
        Me.Text14.Tag = ""
        Me.Text14.Text = "Amount"
        Me.Text14.Top = 0!
        Me.Text14.Width = 1.333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox1
        '
        Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox1.DataField = "CheckTotal"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 6.025001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" & _
    "-align: right; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "CheckTotal"
        Me.TextBox1.Top = 0.433!
        Me.TextBox1.Width = 1.933!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.224!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Text = "Total:"
        Me.Label12.Top = 0.433!
        Me.Label12.Width = 0.8010001!
        '
        'DuplicateValueHeader
        '
        Me.DuplicateValueHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPayToAddress, Me.txtPayToCityStateZip, Me.txtStringTotal, Me.txtPayToName, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.LogoImage, Me.txtAgencyCityStateZipCode, Me.txtAgencyTelephone, Me.txtAgencyAddress, Me.Line1, Me.Line2, Me.Line3, Me.txtCheckDate, Me.txtCheckTotal_LANTEMEX})
        Me.DuplicateValueHeader.DataField = "DuplicateValue"
        Me.DuplicateValueHeader.Height = 4.358333!
        Me.DuplicateValueHeader.Name = "DuplicateValueHeader"
        Me.DuplicateValueHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtPayToAddress
        '
        Me.txtPayToAddress.DataField = "PayToAddress"
        Me.txtPayToAddress.Height = 0.2083333!
        Me.txtPayToAddress.Left = 0.708!
        Me.txtPayToAddress.Name = "txtPayToAddress"
        Me.txtPayToAddress.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" & _
    "t-align: left"
        Me.txtPayToAddress.Tag = ""
        Me.txtPayToAddress.Text = "PayToAddress"
        Me.txtPayToAddress.Top = 2.308333!
        Me.txtPayToAddress.Width = 3.625!
        '
        'txtPayToCityStateZip
        '
        Me.txtPayToCityStateZip.DataField = "PayToCityStateZip"
        Me.txtPayToCityStateZip.Height = 0.2083333!
        Me.txtPayToCityStateZip.Left = 0.708!
        Me.txtPayToCityStateZip.Name = "txtPayToCityStateZip"
        Me.txtPayToCityStateZip.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" & _
    "t-align: left"
        Me.txtPayToCityStateZip.Tag = ""
        Me.txtPayToCityStateZip.Text = "PayToCityStateZip"
        Me.txtPayToCityStateZip.Top = 2.516666!
        Me.txtPayToCityStateZip.Width = 3.625!
        '
        'txtStringTotal
        '
        Me.txtStringTotal.DataField = "TotalString"
        Me.txtStringTotal.Height = 0.25!
        Me.txtStringTotal.Left = 0.05800003!
        Me.txtStringTotal.Name = "txtStringTotal"
        Me.txtStringTotal.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtStringTotal.Tag = ""
        Me.txtStringTotal.Text = "TotalString"
        Me.txtStringTotal.Top = 1.55!
        Me.txtStringTotal.Width = 4.833!
        '
        'txtPayToName
        '
        Me.txtPayToName.DataField = "PayTo"
        Me.txtPayToName.Height = 0.2083333!
        Me.txtPayToName.Left = 0.708!
        Me.txtPayToName.Name = "txtPayToName"
        Me.txtPayToName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" & _
    "t-align: left"
        Me.txtPayToName.Tag = ""
        Me.txtPayToName.Text = "PayTo"
        Me.txtPayToName.Top = 2.1!
        Me.txtPayToName.Width = 3.625!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: center"
        Me.Label1.Text = "Voucher #"
        Me.Label1.Top = 4.175!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center"
        Me.Label2.Text = "Child Name "
        Me.Label2.Top = 4.175!
        Me.Label2.Width = 2.667!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: center"
        Me.Label3.Text = "Start Date"
        Me.Label3.Top = 4.175!
        Me.Label3.Width = 0.8750002!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.542!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: center"
        Me.Label4.Text = "Stop Date"
        Me.Label4.Top = 4.175!
        Me.Label4.Width = 0.8750004!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.625!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: center"
        Me.Label5.Text = "Amount"
        Me.Label5.Top = 4.175!
        Me.Label5.Width = 1.333!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.417!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center"
        Me.Label6.Text = "Payment Type"
        Me.Label6.Top = 4.175!
        Me.Label6.Width = 1.208!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.058!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Text = "APID: "
        Me.Label7.Top = 3.808!
        Me.Label7.Width = 0.517!
        '
        'Label8
        '
        Me.Label8.DataField = "ProviderAPID"
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.575!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "ProviderAPID"
        Me.Label8.Top = 3.808!
        Me.Label8.Width = 1.392!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.224!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = ""
        Me.Label9.Text = "EFT Notification No:"
        Me.Label9.Top = 3.808!
        Me.Label9.Width = 1.342!
        '
        'Label10
        '
        Me.Label10.DataField = "EFTNotificationNo"
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.566!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "text-align: right"
        Me.Label10.Text = "EFTNotificationNo"
        Me.Label10.Top = 3.808!
        Me.Label10.Width = 1.392!
        '
        'Label11
        '
        Me.Label11.Height = 0.7090001!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.958!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: LightGrey; font-size: 20pt; text-align: center; ddo-char-set: 1"
        Me.Label11.Text = "DIRECT DEPOSIT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTIFICATION " & Global.Microsoft.VisualBasic.ChrW(13)
        Me.Label11.Top = 2.308!
        Me.Label11.Width = 2.608!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.6670002!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageBytes = Nothing
        Me.LogoImage.Left = 0.05800009!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 2.012!
        '
        'txtAgencyCityStateZipCode
        '
        Me.txtAgencyCityStateZipCode.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZipCode.DistinctField = ""
        Me.txtAgencyCityStateZipCode.Height = 0.1666667!
        Me.txtAgencyCityStateZipCode.Left = 0.058!
        Me.txtAgencyCityStateZipCode.Name = "txtAgencyCityStateZipCode"
        Me.txtAgencyCityStateZipCode.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-alig" & _
    "n: left; ddo-char-set: 1"
        Me.txtAgencyCityStateZipCode.SummaryGroup = ""
        Me.txtAgencyCityStateZipCode.Tag = ""
        Me.txtAgencyCityStateZipCode.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZipCode.Top = 0.905!
        Me.txtAgencyCityStateZipCode.Width = 3.125!
        '
        'txtAgencyTelephone
        '
        Me.txtAgencyTelephone.DataField = "AgencyTelephone"
        Me.txtAgencyTelephone.DistinctField = ""
        Me.txtAgencyTelephone.Height = 0.1666667!
        Me.txtAgencyTelephone.Left = 0.058!
        Me.txtAgencyTelephone.Name = "txtAgencyTelephone"
        Me.txtAgencyTelephone.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-alig" & _
    "n: left; ddo-char-set: 1"
        Me.txtAgencyTelephone.SummaryGroup = ""
        Me.txtAgencyTelephone.Tag = ""
        Me.txtAgencyTelephone.Text = "AgencyTelephone"
        Me.txtAgencyTelephone.Top = 1.072!
        Me.txtAgencyTelephone.Width = 3.125!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.DistinctField = ""
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.058!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-alig" & _
    "n: left; ddo-char-set: 1"
        Me.txtAgencyAddress.SummaryGroup = ""
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.738!
        Me.txtAgencyAddress.Width = 3.125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 6.749001!
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.562!
        Me.Line1.Width = 0.816999!
        Me.Line1.X1 = 6.749001!
        Me.Line1.X2 = 7.566!
        Me.Line1.Y1 = 0.562!
        Me.Line1.Y2 = 0.562!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 6.749001!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.646!
        Me.Line2.Width = 0.816999!
        Me.Line2.X1 = 6.749001!
        Me.Line2.X2 = 7.566!
        Me.Line2.Y1 = 0.646!
        Me.Line2.Y2 = 0.646!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 6.749001!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.738!
        Me.Line3.Width = 0.816999!
        Me.Line3.X1 = 6.749001!
        Me.Line3.X2 = 7.566!
        Me.Line3.Y1 = 0.738!
        Me.Line3.Y2 = 0.738!
        '
        'txtCheckDate
        '
        Me.txtCheckDate.DataField = "CheckDate"
        Me.txtCheckDate.Height = 0.25!
        Me.txtCheckDate.Left = 4.891!
        Me.txtCheckDate.Name = "txtCheckDate"
        Me.txtCheckDate.OutputFormat = "M/d/yyyy"
        Me.txtCheckDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtCheckDate.Tag = ""
        Me.txtCheckDate.Text = "CheckDate"
        Me.txtCheckDate.Top = 0.988!
        Me.txtCheckDate.Width = 1.208333!
        '
        'txtCheckTotal_LANTEMEX
        '
        Me.txtCheckTotal_LANTEMEX.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtCheckTotal_LANTEMEX.DataField = "CheckTotal"
        Me.txtCheckTotal_LANTEMEX.Height = 0.25!
        Me.txtCheckTotal_LANTEMEX.Left = 5.224333!
        Me.txtCheckTotal_LANTEMEX.Name = "txtCheckTotal_LANTEMEX"
        Me.txtCheckTotal_LANTEMEX.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtCheckTotal_LANTEMEX.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 1"
        Me.txtCheckTotal_LANTEMEX.Tag = ""
        Me.txtCheckTotal_LANTEMEX.Text = "CheckTotal"
        Me.txtCheckTotal_LANTEMEX.Top = 1.446333!
        Me.txtCheckTotal_LANTEMEX.Width = 1.041667!
        '
        'DuplicateValueFooter
        '
        Me.DuplicateValueFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.TextBox1, Me.Label12})
        Me.DuplicateValueFooter.Height = 0.6333334!
        Me.DuplicateValueFooter.Name = "DuplicateValueFooter"
        Me.DuplicateValueFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.183!
        Me.Line4.Width = 7.958!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 7.958!
        Me.Line4.Y1 = 0.183!
        Me.Line4.Y2 = 0.183!
        '
        'Line5
        '
        Me.Line5.Height = 0.183!
        Me.Line5.Left = 3.667!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 3.667!
        Me.Line5.X2 = 3.667!
        Me.Line5.Y1 = 0.183!
        Me.Line5.Y2 = 0.0!
        '
        'Line6
        '
        Me.Line6.Height = 0.183!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.490116E-08!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 0.0!
        Me.Line6.Y1 = 0.183!
        Me.Line6.Y2 = 1.490116E-08!
        '
        'Line7
        '
        Me.Line7.Height = 0.183!
        Me.Line7.Left = 1.0!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.235174E-08!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 1.0!
        Me.Line7.X2 = 1.0!
        Me.Line7.Y1 = 0.183!
        Me.Line7.Y2 = 2.235174E-08!
        '
        'Line8
        '
        Me.Line8.Height = 0.183!
        Me.Line8.Left = 4.542!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 4.542!
        Me.Line8.X2 = 4.542!
        Me.Line8.Y1 = 0.183!
        Me.Line8.Y2 = 0.0!
        '
        'Line9
        '
        Me.Line9.Height = 0.183!
        Me.Line9.Left = 5.417!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 5.417!
        Me.Line9.X2 = 5.417!
        Me.Line9.Y1 = 0.183!
        Me.Line9.Y2 = 0.0!
        '
        'Line10
        '
        Me.Line10.Height = 0.183!
        Me.Line10.Left = 6.625!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 6.625!
        Me.Line10.X2 = 6.625!
        Me.Line10.Y1 = 0.183!
        Me.Line10.Y2 = 0.0!
        '
        'Line11
        '
        Me.Line11.Height = 0.183!
        Me.Line11.Left = 7.958!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 7.958!
        Me.Line11.X2 = 7.958!
        Me.Line11.Y1 = 0.183!
        Me.Line11.Y2 = 0.0!
        '
        'ProviderDirectDepositNotificationNumberHeader
        '
        Me.ProviderDirectDepositNotificationNumberHeader.DataField = "ProviderDirectDepositNotificationNumber"
        Me.ProviderDirectDepositNotificationNumberHeader.Height = 0.0!
        Me.ProviderDirectDepositNotificationNumberHeader.Name = "ProviderDirectDepositNotificationNumberHeader"
        '
        'ProviderDirectDepositNotificationNumberFooter
        '
        Me.ProviderDirectDepositNotificationNumberFooter.Height = 0.0!
        Me.ProviderDirectDepositNotificationNumberFooter.Name = "ProviderDirectDepositNotificationNumberFooter"
        '
        'ProviderDirectDepositNotificationReport
        '
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsmith\Documents\CAREReport" & _
    "2000(5.18p1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptProviderDirectDepositNotification]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderDirectDepositNotificationNumberHeader)
        Me.Sections.Add(Me.DuplicateValueHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.DuplicateValueFooter)
        Me.Sections.Add(Me.ProviderDirectDepositNotificationNumberFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStringTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckTotal_LANTEMEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DuplicateValueHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DuplicateValueFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtPayToAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStringTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayToName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderDirectDepositNotificationNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderDirectDepositNotificationNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtAgencyCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyTelephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCheckDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckTotal_LANTEMEX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
