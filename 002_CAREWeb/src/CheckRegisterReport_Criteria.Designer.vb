<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CheckRegisterReport_Criteria
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CheckRegisterReport_Criteria))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtCheckDateRangeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCheckNumberRangeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBankAccountHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDivisionHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoidHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClearedHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDatePrintedHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDataSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text151 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtCheckDateRangeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNumberRangeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBankAccountHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDivisionHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoidHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClearedHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatePrintedHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCheckDateRangeHeader, Me.Label53, Me.txtCheckNumberRangeHeader, Me.Label54, Me.txtBankAccountHeader, Me.Label55, Me.txtDivisionHeader, Me.Label56, Me.Line81, Me.txtProviderHeader, Me.Label133, Me.txtVoidHeader, Me.Label134, Me.txtClearedHeader, Me.Label135, Me.txtDatePrintedHeader, Me.Label141, Me.txtDataSource, Me.Label148, Me.txtProgramHeader, Me.Label150, Me.Text151, Me.Label152})
        Me.Detail.Height = 1.0833!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtCheckDateRangeHeader
        '
        Me.txtCheckDateRangeHeader.Height = 0.1666667!
        Me.txtCheckDateRangeHeader.Left = 5.166667!
        Me.txtCheckDateRangeHeader.Name = "txtCheckDateRangeHeader"
        Me.txtCheckDateRangeHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtCheckDateRangeHeader.Tag = ""
        Me.txtCheckDateRangeHeader.Text = "=Nz([Forms]![frptCheckRegister]![txtStartDate],""All"") & "" to "" & Nz([Forms]![frptChe" &
    "ckRegister]![txtStopDate],""All"")"
        Me.txtCheckDateRangeHeader.Top = 0.1666667!
        Me.txtCheckDateRangeHeader.Width = 2.833333!
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.083333!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Check Date Range:"
        Me.Label53.Top = 0.1666667!
        Me.Label53.Width = 1.083333!
        '
        'txtCheckNumberRangeHeader
        '
        Me.txtCheckNumberRangeHeader.Height = 0.1666667!
        Me.txtCheckNumberRangeHeader.Left = 5.166667!
        Me.txtCheckNumberRangeHeader.Name = "txtCheckNumberRangeHeader"
        Me.txtCheckNumberRangeHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtCheckNumberRangeHeader.Tag = ""
        Me.txtCheckNumberRangeHeader.Text = "=Nz([Forms]![frptCheckRegister]![txtCheckNumberStart],""All"") & "" to "" & Nz([Forms]" &
    "![frptCheckRegister]![txtCheckNumberStop],""All"")"
        Me.txtCheckNumberRangeHeader.Top = 0.0!
        Me.txtCheckNumberRangeHeader.Width = 2.833333!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.083333!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Check # Range:"
        Me.Label54.Top = 0.0!
        Me.Label54.Width = 1.083333!
        '
        'txtBankAccountHeader
        '
        Me.txtBankAccountHeader.Height = 0.1666667!
        Me.txtBankAccountHeader.Left = 1.25!
        Me.txtBankAccountHeader.Name = "txtBankAccountHeader"
        Me.txtBankAccountHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtBankAccountHeader.Tag = ""
        Me.txtBankAccountHeader.Text = "=Nz([Forms]![frptCheckRegister]![cmbBankAccount].[Column](1),""All"")"
        Me.txtBankAccountHeader.Top = 0.3333333!
        Me.txtBankAccountHeader.Width = 2.75!
        '
        'Label55
        '
        Me.Label55.Height = 0.1666667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.04166668!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Bank Account:"
        Me.Label55.Top = 0.3333333!
        Me.Label55.Width = 1.208333!
        '
        'txtDivisionHeader
        '
        Me.txtDivisionHeader.Height = 0.1666667!
        Me.txtDivisionHeader.Left = 1.25!
        Me.txtDivisionHeader.Name = "txtDivisionHeader"
        Me.txtDivisionHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtDivisionHeader.Tag = ""
        Me.txtDivisionHeader.Text = "=[Forms]![frptCheckRegister]![cmbDivision].[Column](1)"
        Me.txtDivisionHeader.Top = 0.0!
        Me.txtDivisionHeader.Width = 2.75!
        '
        'Label56
        '
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.04166668!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Division:"
        Me.Label56.Top = 0.0!
        Me.Label56.Width = 1.208333!
        '
        'Line81
        '
        Me.Line81.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 0.04166668!
        Me.Line81.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.LineWeight = 2.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 1.041667!
        Me.Line81.Width = 7.958333!
        Me.Line81.X1 = 0.04166668!
        Me.Line81.X2 = 8.0!
        Me.Line81.Y1 = 1.041667!
        Me.Line81.Y2 = 1.041667!
        '
        'txtProviderHeader
        '
        Me.txtProviderHeader.Height = 0.1666667!
        Me.txtProviderHeader.Left = 1.25!
        Me.txtProviderHeader.Name = "txtProviderHeader"
        Me.txtProviderHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtProviderHeader.Tag = ""
        Me.txtProviderHeader.Text = "=Nz([Forms]![frptCheckRegister]![txtProviderID],""All"")"
        Me.txtProviderHeader.Top = 0.5!
        Me.txtProviderHeader.Width = 2.75!
        '
        'Label133
        '
        Me.Label133.Height = 0.1666667!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 0.04166668!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Provider ID:"
        Me.Label133.Top = 0.5!
        Me.Label133.Width = 1.208333!
        '
        'txtVoidHeader
        '
        Me.txtVoidHeader.Height = 0.1666667!
        Me.txtVoidHeader.Left = 5.166667!
        Me.txtVoidHeader.Name = "txtVoidHeader"
        Me.txtVoidHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtVoidHeader.Tag = ""
        Me.txtVoidHeader.Text = "=[Forms]![frptCheckRegister]![cmbVoid].[Column](1)"
        Me.txtVoidHeader.Top = 0.6666666!
        Me.txtVoidHeader.Width = 2.833333!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 4.083333!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Void:"
        Me.Label134.Top = 0.6666666!
        Me.Label134.Width = 1.083333!
        '
        'txtClearedHeader
        '
        Me.txtClearedHeader.Height = 0.1666667!
        Me.txtClearedHeader.Left = 5.166667!
        Me.txtClearedHeader.Name = "txtClearedHeader"
        Me.txtClearedHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtClearedHeader.Tag = ""
        Me.txtClearedHeader.Text = "=[Forms]![frptCheckRegister]![cmbReconciled].[Column](1)"
        Me.txtClearedHeader.Top = 0.8333334!
        Me.txtClearedHeader.Width = 2.833333!
        '
        'Label135
        '
        Me.Label135.Height = 0.1666667!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 4.083333!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label135.Tag = ""
        Me.Label135.Text = "Cleared:"
        Me.Label135.Top = 0.8333334!
        Me.Label135.Width = 1.083333!
        '
        'txtDatePrintedHeader
        '
        Me.txtDatePrintedHeader.Height = 0.1666667!
        Me.txtDatePrintedHeader.Left = 5.166667!
        Me.txtDatePrintedHeader.Name = "txtDatePrintedHeader"
        Me.txtDatePrintedHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtDatePrintedHeader.Tag = ""
        Me.txtDatePrintedHeader.Text = "=Nz([Forms]![frptCheckRegister]![txtDatePrintedFrom],""All"") & "" to "" & Nz([Forms]![" &
    "frptCheckRegister]![txtDatePrintedTo],""All"")"
        Me.txtDatePrintedHeader.Top = 0.3333333!
        Me.txtDatePrintedHeader.Width = 2.833333!
        '
        'Label141
        '
        Me.Label141.Height = 0.1666667!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.083333!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Date Printed Range:"
        Me.Label141.Top = 0.3333333!
        Me.Label141.Width = 1.083333!
        '
        'txtDataSource
        '
        Me.txtDataSource.Height = 0.1666667!
        Me.txtDataSource.Left = 1.25!
        Me.txtDataSource.Name = "txtDataSource"
        Me.txtDataSource.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtDataSource.Tag = ""
        Me.txtDataSource.Text = "=[Forms]![frptCheckRegister]![cmbDataSource].[Column](1)"
        Me.txtDataSource.Top = 0.1666667!
        Me.txtDataSource.Width = 2.75!
        '
        'Label148
        '
        Me.Label148.Height = 0.1666667!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.04166668!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label148.Tag = ""
        Me.Label148.Text = "Data Source:"
        Me.Label148.Top = 0.1666667!
        Me.Label148.Width = 1.208333!
        '
        'txtProgramHeader
        '
        Me.txtProgramHeader.Height = 0.1666667!
        Me.txtProgramHeader.Left = 1.25!
        Me.txtProgramHeader.Name = "txtProgramHeader"
        Me.txtProgramHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtProgramHeader.Tag = ""
        Me.txtProgramHeader.Text = "=Nz([Forms]![frptCheckRegister]![txtProgramID],""All"")"
        Me.txtProgramHeader.Top = 0.6666666!
        Me.txtProgramHeader.Width = 2.75!
        '
        'Label150
        '
        Me.Label150.Height = 0.1666667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.04166668!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Program ID:"
        Me.Label150.Top = 0.6666666!
        Me.Label150.Width = 1.208333!
        '
        'Text151
        '
        Me.Text151.Height = 0.1666667!
        Me.Text151.Left = 5.166667!
        Me.Text151.Name = "Text151"
        Me.Text151.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text151.Tag = ""
        Me.Text151.Text = "=[Forms]![frptCheckRegister]![cmbCheckType].[Column](1)"
        Me.Text151.Top = 0.5!
        Me.Text151.Width = 2.833333!
        '
        'Label152
        '
        Me.Label152.Height = 0.1666667!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 4.083333!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label152.Tag = ""
        Me.Label152.Text = "Check Type:"
        Me.Label152.Top = 0.5!
        Me.Label152.Width = 1.083333!
        '
        'CheckRegisterReport_Criteria
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCheckDateRangeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNumberRangeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBankAccountHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDivisionHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoidHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClearedHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatePrintedHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtCheckDateRangeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCheckNumberRangeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBankAccountHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDivisionHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoidHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtClearedHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDatePrintedHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text151 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
