<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal_Agency

    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'Required by the Visual Basic designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultOriginal_Agency))
        Dim OleDBDB1 As New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCityState = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAgenceRep = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgenceRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.txtExtension, Me.Label9, Me.Label1, Me.Label5, Me.Label7, Me.Label11, Me.txtZipCode, Me.txtCityState, Me.txtAgenceRep, Me.txtPhone, Me.txtAgencyName, Me.txtStreetAddress, Me.Label14, Me.Line6, Me.Label8, Me.Label0, Me.Label12})
        Me.Detail1.Height = 1.75!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Telephone Number  "
        Me.Label4.Top = 0.9166667!
        Me.Label4.Width = 3.916667!
        '
        'txtExtension
        '
        Me.txtExtension.DataField = "Extension"
        Me.txtExtension.Height = 0.1666667!
        Me.txtExtension.Left = 2.625!
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                                "lign: left"
        Me.txtExtension.Tag = "Source=Phone;Format=PhoneNumber"
        Me.txtExtension.Text = "Extension"
        Me.txtExtension.Top = 0.9791667!
        Me.txtExtension.Width = 0.7083333!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.25!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.458333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Zip"
        Me.Label9.Top = 0.6666667!
        Me.Label9.Width = 1.458333!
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
        Me.Label1.Text = "Name"
        Me.Label1.Top = 0.1666667!
        Me.Label1.Width = 3.916667!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.25!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Address"
        Me.Label5.Top = 0.4166667!
        Me.Label5.Width = 3.916667!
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
        Me.Label7.Text = "City"
        Me.Label7.Top = 0.6666667!
        Me.Label7.Width = 2.458333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1458333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Agency Representative (Print)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label11.Top = 1.166667!
        Me.Label11.Width = 1.229167!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 3.09375!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                              "lign: left"
        Me.txtZipCode.Tag = "Source=ZipCode;Format=ZipCode"
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 0.7291667!
        Me.txtZipCode.Width = 0.7916667!
        '
        'txtCityState
        '
        Me.txtCityState.DataField = "CityState"
        Me.txtCityState.Height = 0.1666667!
        Me.txtCityState.Left = 0.5416667!
        Me.txtCityState.Name = "txtCityState"
        Me.txtCityState.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                               "lign: left"
        Me.txtCityState.Tag = "Source=City"
        Me.txtCityState.Text = "CityState"
        Me.txtCityState.Top = 0.7291667!
        Me.txtCityState.Width = 1.84375!
        '
        'txtAgenceRep
        '
        Me.txtAgenceRep.DataField = "Specialist"
        Me.txtAgenceRep.Height = 0.1666667!
        Me.txtAgenceRep.Left = 1.770833!
        Me.txtAgenceRep.Name = "txtAgenceRep"
        Me.txtAgenceRep.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                                "lign: left"
        Me.txtAgenceRep.Tag = "Source=AgencyRep"
        Me.txtAgenceRep.Text = "Specialist"
        Me.txtAgenceRep.Top = 1.229167!
        Me.txtAgenceRep.Width = 2.104167!
        '
        'txtPhone
        '
        Me.txtPhone.Height = 0.1666667!
        Me.txtPhone.Left = 0.8645833!
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                            "lign: left"
        Me.txtPhone.Tag = "Source=Phone;Format=PhoneNumber"
        Me.txtPhone.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.txtPhone.Top = 0.9791667!
        Me.txtPhone.Width = 1.177083!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.5416667!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                                 "lign: left"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2291667!
        Me.txtAgencyName.Width = 3.072917!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.5416667!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
                                    "lign: left"
        Me.txtStreetAddress.Tag = "Source=Address1"
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 0.4791667!
        Me.txtStreetAddress.Width = 3.072917!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3333333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Signature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label14.Top = 1.416667!
        Me.Label14.Width = 2.416667!
        '
        'Line6
        '
        Me.Line6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Height = 1.375!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.04166667!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 0.0!
        Me.Line6.Y1 = 0.04166667!
        Me.Line6.Y2 = 1.416667!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.3333333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.416667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Title" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label8.Top = 1.416667!
        Me.Label8.Width = 1.5!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold;" & _
                          " text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "AGENCY INFORMATION"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 3.916667!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.25!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.166667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" & _
                          "t-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = " ext."
        Me.Label12.Top = 0.9166667!
        Me.Label12.Width = 1.75!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'FamilyNOAReport_ZENROVEX_DefaultOriginal_Agency
        '
        Me.MasterReport = False
        OleDBDB1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\MGarvedex\Documents\CAREReport" & _
                                    "2000(5.18).mdb"
        OleDBDB1.SQL = "Select * from [qrptFamilyNOA_Agency]"
        Me.DataSource = OleDBDB1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgenceRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCityState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgenceRep As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
End Class
