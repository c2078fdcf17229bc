' Defines a one-section report that prints each record's CertificateText in a text box, with a
' hidden, stretched picture bound to Signature overlapping its lower part. The DataInitialize
' handler registers the Signature field before any records are read.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CertificateReport_Text
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The designer marks this section CanShrink and KeepTogether, so each record's block can
    ''' shrink and is not split across pages.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' InitializeComponent sets a designer OleDB source; callers replace DataSource before running.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtText, Me.SignImage})
        Me.Detail1.Height = 1.041667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtText
        '
        Me.txtText.DataField = "CertificateText"
        Me.txtText.Height = 1.041667!
        Me.txtText.Left = 0!
        Me.txtText.Name = "txtText"
        Me.txtText.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtText.Tag = "Source=Text"
        Me.txtText.Text = "CertificateText"
        Me.txtText.Top = 0!
        Me.txtText.Width = 7.875!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.3539999!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.Left = 0.097!
        Me.SignImage.LineWeight = 4!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.6350001!
        Me.SignImage.Visible = False
        Me.SignImage.Width = 3.791!
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_Text]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private Sub CertificateReport_Text_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' Signature is added so that SignImage's DataField resolves even when the data has no such
        ' column.
        Fields.Add("Signature")
    End Sub

    Private Sub CertificateReport_Text_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

    End Sub

End Class
