<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CDD801BReport_ChildrenSchedule
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Report overrides Dispose to clean up the component list.
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CDD801BReport_ChildrenSchedule))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box353 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box352 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFirstNameMI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box354 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box355 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box356 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box358 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box359 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box360 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box361 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box362 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtHours1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCareType1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaid1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHours2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaid2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtQRISParticipation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtChildNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstNameMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHours1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCareType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHours2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQRISParticipation, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box353, Me.Box352, Me.txtChildNumber, Me.txtLastName, Me.txtFirstNameMI, Me.Box354, Me.Box355, Me.Box356, Me.Box358, Me.Box359, Me.Box360, Me.Box361, Me.Box362, Me.txtHours1, Me.txtProgramCode1, Me.txtCareType1, Me.txtPaid1, Me.txtHours2, Me.txtProgramCode2, Me.txtPaid2, Me.txtQRISParticipation})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box353
        '
        Me.Box353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Height = 0.25!
        Me.Box353.Left = 1.75!
        Me.Box353.Name = "Box353"
        Me.Box353.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box353.Tag = ""
        Me.Box353.Top = 0!
        Me.Box353.Width = 1.791667!
        '
        'Box352
        '
        Me.Box352.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box352.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box352.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box352.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box352.Height = 0.25!
        Me.Box352.Left = 0!
        Me.Box352.Name = "Box352"
        Me.Box352.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box352.Tag = ""
        Me.Box352.Top = 0!
        Me.Box352.Width = 1.75!
        '
        'txtChildNumber
        '
        Me.txtChildNumber.DataField = "LastName"
        Me.txtChildNumber.Height = 0.1666667!
        Me.txtChildNumber.Left = 0.04166667!
        Me.txtChildNumber.Name = "txtChildNumber"
        Me.txtChildNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildNumber.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtChildNumber.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtChildNumber.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtChildNumber.Tag = ""
        Me.txtChildNumber.Text = "=1"
        Me.txtChildNumber.Top = 0.04166667!
        Me.txtChildNumber.Width = 0.1666667!
        '
        'txtLastName
        '
        Me.txtLastName.DataField = "LastName"
        Me.txtLastName.Height = 0.1666667!
        Me.txtLastName.Left = 0.25!
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtLastName.Tag = ""
        Me.txtLastName.Text = "LastName"
        Me.txtLastName.Top = 0.04166667!
        Me.txtLastName.Width = 1.458333!
        '
        'txtFirstNameMI
        '
        Me.txtFirstNameMI.DataField = "FirstName"
        Me.txtFirstNameMI.Height = 0.1666667!
        Me.txtFirstNameMI.Left = 1.791667!
        Me.txtFirstNameMI.Name = "txtFirstNameMI"
        Me.txtFirstNameMI.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFirstNameMI.Tag = ""
        Me.txtFirstNameMI.Text = "FirstName"
        Me.txtFirstNameMI.Top = 0.04166667!
        Me.txtFirstNameMI.Width = 1.708333!
        '
        'Box354
        '
        Me.Box354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box354.Height = 0.25!
        Me.Box354.Left = 3.541667!
        Me.Box354.Name = "Box354"
        Me.Box354.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box354.Tag = ""
        Me.Box354.Top = 0!
        Me.Box354.Width = 0.583!
        '
        'Box355
        '
        Me.Box355.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box355.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box355.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box355.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box355.Height = 0.25!
        Me.Box355.Left = 4.125!
        Me.Box355.Name = "Box355"
        Me.Box355.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box355.Tag = ""
        Me.Box355.Top = 0!
        Me.Box355.Width = 0.542!
        '
        'Box356
        '
        Me.Box356.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box356.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box356.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box356.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box356.Height = 0.25!
        Me.Box356.Left = 4.667!
        Me.Box356.Name = "Box356"
        Me.Box356.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box356.Tag = ""
        Me.Box356.Top = 0!
        Me.Box356.Width = 0.583!
        '
        'Box358
        '
        Me.Box358.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box358.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box358.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box358.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box358.Height = 0.25!
        Me.Box358.Left = 5.25!
        Me.Box358.Name = "Box358"
        Me.Box358.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box358.Tag = ""
        Me.Box358.Top = 0!
        Me.Box358.Width = 0.542!
        '
        'Box359
        '
        Me.Box359.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box359.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box359.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box359.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box359.Height = 0.25!
        Me.Box359.Left = 5.792!
        Me.Box359.Name = "Box359"
        Me.Box359.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box359.Tag = ""
        Me.Box359.Top = 0!
        Me.Box359.Width = 2.208!
        '
        'Box360
        '
        Me.Box360.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box360.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box360.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box360.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box360.Height = 0.25!
        Me.Box360.Left = 8.0!
        Me.Box360.Name = "Box360"
        Me.Box360.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box360.Tag = ""
        Me.Box360.Top = 0!
        Me.Box360.Width = 0.75!
        '
        'Box361
        '
        Me.Box361.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box361.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box361.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box361.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box361.Height = 0.25!
        Me.Box361.Left = 8.75!
        Me.Box361.Name = "Box361"
        Me.Box361.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box361.Tag = ""
        Me.Box361.Top = 0!
        Me.Box361.Width = 0.917!
        '
        'Box362
        '
        Me.Box362.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box362.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box362.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box362.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box362.Height = 0.25!
        Me.Box362.Left = 9.666667!
        Me.Box362.Name = "Box362"
        Me.Box362.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box362.Tag = ""
        Me.Box362.Top = 0!
        Me.Box362.Width = 0.7916667!
        '
        'txtHours1
        '
        Me.txtHours1.Height = 0.1666667!
        Me.txtHours1.Left = 5.844!
        Me.txtHours1.Name = "txtHours1"
        Me.txtHours1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: inherit"
        Me.txtHours1.Tag = ""
        Me.txtHours1.Text = "ProviderAddressCityStateZipCode"
        Me.txtHours1.Top = 0.04166667!
        Me.txtHours1.Width = 2.093!
        '
        'txtProgramCode1
        '
        Me.txtProgramCode1.DataField = "ProgramCode"
        Me.txtProgramCode1.Height = 0.1666667!
        Me.txtProgramCode1.Left = 4.187!
        Me.txtProgramCode1.Name = "txtProgramCode1"
        Me.txtProgramCode1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtProgramCode1.Tag = ""
        Me.txtProgramCode1.Text = "ProgramCode"
        Me.txtProgramCode1.Top = 0.042!
        Me.txtProgramCode1.Width = 0.428!
        '
        'txtCareType1
        '
        Me.txtCareType1.DataField = "TypeOfCareCode"
        Me.txtCareType1.Height = 0.1666667!
        Me.txtCareType1.Left = 3.583333!
        Me.txtCareType1.Name = "txtCareType1"
        Me.txtCareType1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtCareType1.Tag = ""
        Me.txtCareType1.Text = "TypeOfCareCode1"
        Me.txtCareType1.Top = 0.04166667!
        Me.txtCareType1.Width = 0.4896674!
        '
        'txtPaid1
        '
        Me.txtPaid1.DataField = "AccreditationStatus"
        Me.txtPaid1.Height = 0.1666667!
        Me.txtPaid1.Left = 5.333333!
        Me.txtPaid1.Name = "txtPaid1"
        Me.txtPaid1.OutputFormat = resources.GetString("txtPaid1.OutputFormat")
        Me.txtPaid1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtPaid1.Tag = ""
        Me.txtPaid1.Text = "=IIf([Forms]![frptCDD801B]![chkPayment]=True,[Total1],"""")"
        Me.txtPaid1.Top = 0.04166667!
        Me.txtPaid1.Width = 0.3646672!
        '
        'txtHours2
        '
        Me.txtHours2.DataField = "TotalMonthlyHours"
        Me.txtHours2.Height = 0.1666667!
        Me.txtHours2.Left = 9.708333!
        Me.txtHours2.Name = "txtHours2"
        Me.txtHours2.OutputFormat = resources.GetString("txtHours2.OutputFormat")
        Me.txtHours2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtHours2.Tag = ""
        Me.txtHours2.Text = "TotalMonthlyHours2"
        Me.txtHours2.Top = 0.04166667!
        Me.txtHours2.Width = 0.7083333!
        '
        'txtProgramCode2
        '
        Me.txtProgramCode2.DataField = "ZipCode"
        Me.txtProgramCode2.Height = 0.1666667!
        Me.txtProgramCode2.Left = 8.062!
        Me.txtProgramCode2.Name = "txtProgramCode2"
        Me.txtProgramCode2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtProgramCode2.Tag = ""
        Me.txtProgramCode2.Text = "ProgramCode"
        Me.txtProgramCode2.Top = 0.04166667!
        Me.txtProgramCode2.Width = 0.6463337!
        '
        'txtPaid2
        '
        Me.txtPaid2.DataField = "Total"
        Me.txtPaid2.Height = 0.1666667!
        Me.txtPaid2.Left = 8.791667!
        Me.txtPaid2.Name = "txtPaid2"
        Me.txtPaid2.OutputFormat = resources.GetString("txtPaid2.OutputFormat")
        Me.txtPaid2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtPaid2.Tag = ""
        Me.txtPaid2.Top = 0.04166667!
        Me.txtPaid2.Width = 0.8333333!
        '
        'txtQRISParticipation
        '
        Me.txtQRISParticipation.DataField = "QRISParticipation"
        Me.txtQRISParticipation.Height = 0.1666667!
        Me.txtQRISParticipation.Left = 4.749!
        Me.txtQRISParticipation.Name = "txtQRISParticipation"
        Me.txtQRISParticipation.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtQRISParticipation.Tag = ""
        Me.txtQRISParticipation.Text = "ProgramCode"
        Me.txtQRISParticipation.Top = 0.042!
        Me.txtQRISParticipation.Width = 0.428!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'CDD801BReport_ChildrenSchedule
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCDD801B_ChildSchedule]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.4583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstNameMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHours1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCareType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHours2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQRISParticipation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtChildNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLastName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFirstNameMI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box352 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box353 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box354 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box355 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box356 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box358 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box359 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box360 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box361 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box362 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtHours1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCareType1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaid1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHours2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaid2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtQRISParticipation As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
