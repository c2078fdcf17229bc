Imports DDCssLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_TALREVAN_ST110
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label340 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label348 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label355 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label366 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line370 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label374 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line376 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label379 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label380 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label381 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label384 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line385 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line386 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text388 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label390 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line393 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label394 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label395 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label396 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SpecialistPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label402 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label403 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label404 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text405 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text407 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST110))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label348 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line370 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line376 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line385 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text388 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line393 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label394 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label396 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SpecialistPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text405 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text407 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialistPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.03124952!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.GroupHeader1.Height = 0.3542!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.3542!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0104!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Confirmation of Receipt of Your CalWORKs Child Care Request"
        Me.Label1.Top = 0!
        Me.Label1.Width = 6.5313!
        '
        'Footer1
        '
        Me.Footer1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label340, Me.Label348, Me.Label351, Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Label357, Me.Label358, Me.Label359, Me.Label360, Me.Label361, Me.Label362, Me.Label363, Me.Label364, Me.Label366, Me.Label367, Me.Label368, Me.Line369, Me.Line370, Me.Label374, Me.Line376, Me.Label379, Me.Label380, Me.Label381, Me.Label382, Me.Label383, Me.Label384, Me.Line385, Me.Line386, Me.Text388, Me.Label389, Me.Label390, Me.Line393, Me.Label394, Me.Label395, Me.Label396, Me.SpecialistPhone, Me.Label402, Me.Label403, Me.Label404, Me.Text405, Me.AgencyName, Me.Text407, Me.TextBox1})
        Me.Footer1.Height = 9.9896!
        Me.Footer1.Name = "Footer1"
        '
        'Label340
        '
        Me.Label340.Height = 0.21875!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 0.3847222!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label340.Tag = ""
        Me.Label340.Text = "If you and your provider are found eligible, a child care Notice of Action, "
        Me.Label340.Top = 0.4895833!
        Me.Label340.Width = 4.90625!
        '
        'Label348
        '
        Me.Label348.Height = 0.7395833!
        Me.Label348.HyperLink = Nothing
        Me.Label348.Left = 0.07291666!
        Me.Label348.Name = "Label348"
        Me.Label348.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label348.Tag = ""
        Me.Label348.Text = resources.GetString("Label348.Text")
        Me.Label348.Top = 2.260417!
        Me.Label348.Width = 6.385417!
        '
        'Label351
        '
        Me.Label351.Height = 0.21875!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 5.260417!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label351.Tag = ""
        Me.Label351.Text = "Approval"
        Me.Label351.Top = 0.4895833!
        Me.Label351.Width = 0.75!
        '
        'Label352
        '
        Me.Label352.Height = 0.21875!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 5.958333!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label352.Tag = ""
        Me.Label352.Text = "of "
        Me.Label352.Top = 0.4895833!
        Me.Label352.Width = 0.5!
        '
        'Label353
        '
        Me.Label353.Height = 0.3854167!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 0.3854167!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label353.Tag = ""
        Me.Label353.Text = "Child Care Services, will be sent to you and our agency will arrange for child care payment to your child care provider."
        Me.Label353.Top = 0.6666667!
        Me.Label353.Width = 6.072917!
        '
        'Label354
        '
        Me.Label354.Height = 0.21875!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 0.375!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label354.Tag = ""
        Me.Label354.Text = "If you and/or your provider are not eligible, a Notice of Action, "
        Me.Label354.Top = 1.229167!
        Me.Label354.Width = 4.208333!
        '
        'Label355
        '
        Me.Label355.Height = 0.21875!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 4.5625!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label355.Tag = ""
        Me.Label355.Text = "Denial"
        Me.Label355.Top = 1.229167!
        Me.Label355.Width = 0.5520833!
        '
        'Label356
        '
        Me.Label356.Height = 0.21875!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 5.072917!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "of Child Care"
        Me.Label356.Top = 1.229167!
        Me.Label356.Width = 1.385417!
        '
        'Label357
        '
        Me.Label357.Height = 0.2083333!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 0.375!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label357.Tag = ""
        Me.Label357.Text = "Services, will be sent to you. If you receive a "
        Me.Label357.Top = 1.40625!
        Me.Label357.Width = 3.104167!
        '
        'Label358
        '
        Me.Label358.Height = 0.21875!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 3.416667!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "Denial"
        Me.Label358.Top = 1.40625!
        Me.Label358.Width = 0.5!
        '
        'Label359
        '
        Me.Label359.Height = 0.2083333!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 3.916667!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label359.Tag = ""
        Me.Label359.Text = "of Child Care services and you "
        Me.Label359.Top = 1.40625!
        Me.Label359.Width = 2.541667!
        '
        'Label360
        '
        Me.Label360.Height = 0.2083333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 0.375!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "disagree with the denial or feel that we have not approved the correct number of hours of "
        Me.Label360.Top = 1.583333!
        Me.Label360.Width = 6.083333!
        '
        'Label361
        '
        Me.Label361.Height = 0.2083333!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 0.375!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label361.Tag = ""
        Me.Label361.Text = "child care, you have a "
        Me.Label361.Top = 1.75!
        Me.Label361.Width = 1.583333!
        '
        'Label362
        '
        Me.Label362.Height = 0.21875!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 1.958333!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label362.Tag = ""
        Me.Label362.Text = "RIGHT TO APPEAL"
        Me.Label362.Top = 1.75!
        Me.Label362.Width = 1.4375!
        '
        'Label363
        '
        Me.Label363.Height = 0.2083333!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 3.416667!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "the decision. Information about how to  "
        Me.Label363.Top = 1.75!
        Me.Label363.Width = 3.041667!
        '
        'Label364
        '
        Me.Label364.Height = 0.2083333!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 1.166667!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Denial"
        Me.Label364.Top = 1.916667!
        Me.Label364.Width = 0.5!
        '
        'Label366
        '
        Me.Label366.Height = 0.2083333!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 1.6875!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label366.Tag = ""
        Me.Label366.Text = "is on the back of the Notice of Action."
        Me.Label366.Top = 1.916667!
        Me.Label366.Width = 4.041667!
        '
        'Label367
        '
        Me.Label367.Height = 0.2395833!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.07291666!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label367.Tag = ""
        Me.Label367.Text = "If you need help in finding a child care provider, please contact"
        Me.Label367.Top = 3.166667!
        Me.Label367.Width = 6.385417!
        '
        'Label368
        '
        Me.Label368.Height = 0.2395833!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 3.145833!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = ", at"
        Me.Label368.Top = 3.458333!
        Me.Label368.Width = 0.2916667!
        '
        'Line369
        '
        Me.Line369.Height = 0!
        Me.Line369.Left = 3.4375!
        Me.Line369.LineWeight = 0!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 3.635417!
        Me.Line369.Width = 3.03125!
        Me.Line369.X1 = 3.4375!
        Me.Line369.X2 = 6.46875!
        Me.Line369.Y1 = 3.635417!
        Me.Line369.Y2 = 3.635417!
        '
        'Line370
        '
        Me.Line370.Height = 0!
        Me.Line370.Left = 0.05208333!
        Me.Line370.LineWeight = 0!
        Me.Line370.Name = "Line370"
        Me.Line370.Tag = ""
        Me.Line370.Top = 3.625!
        Me.Line370.Width = 3.072917!
        Me.Line370.X1 = 0.05208333!
        Me.Line370.X2 = 3.125!
        Me.Line370.Y1 = 3.625!
        Me.Line370.Y2 = 3.625!
        '
        'Label374
        '
        Me.Label374.Height = 0.2395833!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 3.135417!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label374.Tag = ""
        Me.Label374.Text = "to request referrals to licensed child care."
        Me.Label374.Top = 3.927083!
        Me.Label374.Width = 3.25!
        '
        'Line376
        '
        Me.Line376.Height = 0!
        Me.Line376.Left = 0.04166668!
        Me.Line376.LineWeight = 0!
        Me.Line376.Name = "Line376"
        Me.Line376.Tag = ""
        Me.Line376.Top = 4.135417!
        Me.Line376.Width = 3.072916!
        Me.Line376.X1 = 0.04166668!
        Me.Line376.X2 = 3.114583!
        Me.Line376.Y1 = 4.135417!
        Me.Line376.Y2 = 4.135417!
        '
        'Label379
        '
        Me.Label379.Height = 0.2083333!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 0.07291666!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label379.Tag = ""
        Me.Label379.Text = "[Staff Name]"
        Me.Label379.Top = 3.645833!
        Me.Label379.Width = 3.072917!
        '
        'Label380
        '
        Me.Label380.Height = 0.2083333!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 4.34375!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label380.Tag = ""
        Me.Label380.Text = "[Child Care Agency]"
        Me.Label380.Top = 3.645833!
        Me.Label380.Width = 1.416667!
        '
        'Label381
        '
        Me.Label381.Height = 0.2083333!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 1.223611!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label381.Tag = ""
        Me.Label381.Text = "[Phone #]"
        Me.Label381.Top = 4.177083!
        Me.Label381.Width = 0.7083333!
        '
        'Label382
        '
        Me.Label382.Height = 0.2083333!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 0.073!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "Thank you."
        Me.Label382.Top = 4.812!
        Me.Label382.Width = 0.9270833!
        '
        'Label383
        '
        Me.Label383.Height = 0.2083333!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 0.07291666!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "Sincerely,"
        Me.Label383.Top = 5.135417!
        Me.Label383.Width = 0.9270833!
        '
        'Label384
        '
        Me.Label384.Height = 0.2395833!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 6.333333!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = ", "
        Me.Label384.Top = 5.5625!
        Me.Label384.Width = 0.1145833!
        '
        'Line385
        '
        Me.Line385.Height = 0!
        Me.Line385.Left = 3.395833!
        Me.Line385.LineWeight = 0!
        Me.Line385.Name = "Line385"
        Me.Line385.Tag = ""
        Me.Line385.Top = 5.770833!
        Me.Line385.Width = 2.9375!
        Me.Line385.X1 = 3.395833!
        Me.Line385.X2 = 6.333333!
        Me.Line385.Y1 = 5.770833!
        Me.Line385.Y2 = 5.770833!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 0.05208333!
        Me.Line386.LineWeight = 0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 5.770833!
        Me.Line386.Width = 3.072917!
        Me.Line386.X1 = 0.05208333!
        Me.Line386.X2 = 3.125!
        Me.Line386.Y1 = 5.770833!
        Me.Line386.Y2 = 5.770833!
        '
        'Text388
        '
        Me.Text388.CanGrow = False
        Me.Text388.DataField = "SpecialistName"
        Me.Text388.Height = 0.2076389!
        Me.Text388.Left = 0.07291666!
        Me.Text388.Name = "Text388"
        Me.Text388.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.Text388.Tag = ""
        Me.Text388.Text = "SpecialistName"
        Me.Text388.Top = 5.541667!
        Me.Text388.Width = 3.072917!
        '
        'Label389
        '
        Me.Label389.Height = 0.2083333!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.07291666!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "[Staff Name]"
        Me.Label389.Top = 5.802083!
        Me.Label389.Width = 3.072917!
        '
        'Label390
        '
        Me.Label390.Height = 0.2083333!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 4.786111!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label390.Tag = ""
        Me.Label390.Text = "[Title]"
        Me.Label390.Top = 5.8125!
        Me.Label390.Width = 0.4375!
        '
        'Line393
        '
        Me.Line393.Height = 0!
        Me.Line393.Left = 0.07291666!
        Me.Line393.LineWeight = 0!
        Me.Line393.Name = "Line393"
        Me.Line393.Tag = ""
        Me.Line393.Top = 6.395833!
        Me.Line393.Width = 3.072916!
        Me.Line393.X1 = 0.07291666!
        Me.Line393.X2 = 3.145833!
        Me.Line393.Y1 = 6.395833!
        Me.Line393.Y2 = 6.395833!
        '
        'Label394
        '
        Me.Label394.Height = 0.2083333!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 1.114583!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Label394.Tag = ""
        Me.Label394.Text = "[Telephone #]"
        Me.Label394.Top = 6.416667!
        Me.Label394.Width = 0.9895833!
        '
        'Label395
        '
        Me.Label395.Height = 0.3541667!
        Me.Label395.HyperLink = Nothing
        Me.Label395.Left = 0.03125!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decoration: underline"
        Me.Label395.Tag = ""
        Me.Label395.Text = "Confirmation of Receipt of Your CalWORKs Child Care Request"
        Me.Label395.Top = 0.03125!
        Me.Label395.Width = 6.510417!
        '
        'Label396
        '
        Me.Label396.Height = 0.2083333!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 0.375!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label396.Tag = ""
        Me.Label396.Text = "appeal the "
        Me.Label396.Top = 1.916667!
        Me.Label396.Width = 0.7916667!
        '
        'SpecialistPhone
        '
        Me.SpecialistPhone.CanGrow = False
        Me.SpecialistPhone.DataField = "SpecialistPhone"
        Me.SpecialistPhone.Height = 0.2076389!
        Me.SpecialistPhone.Left = 0.08333334!
        Me.SpecialistPhone.Name = "SpecialistPhone"
        Me.SpecialistPhone.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.SpecialistPhone.Tag = ""
        Me.SpecialistPhone.Text = "SpecialistPhone"
        Me.SpecialistPhone.Top = 6.166667!
        Me.SpecialistPhone.Width = 3.0!
        '
        'Label402
        '
        Me.Label402.Height = 0.2291667!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 0.08263889!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label402.Tag = ""
        Me.Label402.Text = "ST1-10 Rev. 5/10 (Confirmation of Receipt of Participant Request) "
        Me.Label402.Top = 9.760417!
        Me.Label402.Width = 4.458333!
        '
        'Label403
        '
        Me.Label403.Height = 0.2395833!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 0.02083333!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: right"
        Me.Label403.Tag = ""
        Me.Label403.Text = " *"
        Me.Label403.Top = 0.4895833!
        Me.Label403.Width = 0.2916667!
        '
        'Label404
        '
        Me.Label404.Height = 0.2395833!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 0.02083333!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: right"
        Me.Label404.Tag = ""
        Me.Label404.Text = " *"
        Me.Label404.Top = 1.229167!
        Me.Label404.Width = 0.2916667!
        '
        'Text405
        '
        Me.Text405.CanGrow = False
        Me.Text405.DataField = "SpecialistName"
        Me.Text405.Height = 0.2076389!
        Me.Text405.Left = 0.05208333!
        Me.Text405.Name = "Text405"
        Me.Text405.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.Text405.Tag = ""
        Me.Text405.Text = "SpecialistName"
        Me.Text405.Top = 3.395833!
        Me.Text405.Width = 3.072917!
        '
        'AgencyName
        '
        Me.AgencyName.CanGrow = False
        Me.AgencyName.DataField = "AgencyName"
        Me.AgencyName.Height = 0.2076389!
        Me.AgencyName.Left = 3.510417!
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.AgencyName.Tag = ""
        Me.AgencyName.Text = "AgencyName"
        Me.AgencyName.Top = 3.40625!
        Me.AgencyName.Width = 2.90625!
        '
        'Text407
        '
        Me.Text407.CanGrow = False
        Me.Text407.DataField = "SpecialistPhone"
        Me.Text407.Height = 0.2076389!
        Me.Text407.Left = 0.0625!
        Me.Text407.Name = "Text407"
        Me.Text407.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.Text407.Tag = ""
        Me.Text407.Text = "SpecialistPhone"
        Me.Text407.Top = 3.90625!
        Me.Text407.Width = 3.0!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "SpecialistTitle"
        Me.TextBox1.Height = 0.2076389!
        Me.TextBox1.Left = 3.375!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SpecialistTitle"
        Me.TextBox1.Top = 5.542!
        Me.TextBox1.Width = 2.875!
        '
        'Header2
        '
        Me.Header2.Height = 0!
        Me.Header2.Name = "Header2"
        Me.Header2.Visible = False
        '
        'Footer2
        '
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5})
        Me.Footer2.Height = 0.2917!
        Me.Footer2.Name = "Footer2"
        '
        'Label5
        '
        Me.Label5.Height = 0.1979!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0833!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "ST1-10 Rev. 5/10 (Confirmation of Receipt of Participant Request) "
        Me.Label5.Top = 0.021!
        Me.Label5.Width = 4.4583!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.Shape1, Me.TextBox3, Me.TextBox4, Me.Label3, Me.Label6, Me.Line1, Me.Label7, Me.Line2, Me.Label8, Me.Line4, Me.Line6, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Label9, Me.Label10, Me.Line7, Me.Label11, Me.Line8, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label17, Me.Label18, Me.Label19, Me.Line9, Me.Label20, Me.Label21, Me.Label2, Me.Label4, Me.Label16, Me.Label22, Me.Label23, Me.Shape2, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.CheckBox2})
        Me.GroupHeader2.Height = 9.479166!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.2076389!
        Me.TextBox2.Left = 0.515525!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 1.28125!
        Me.TextBox2.Width = 2.583333!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.8020833!
        Me.Shape1.Left = 0.359275!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 3.583333!
        Me.Shape1.Width = 5.65625!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "EffectiveDate"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.432524!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "EffectiveDate"
        Me.TextBox3.Top = 3.833!
        Me.TextBox3.Width = 0.6560003!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "EffectiveDateDisplay"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.004525!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "EffectiveDateDisplay"
        Me.TextBox4.Top = 1.614!
        Me.TextBox4.Width = 0.9689993!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.036525!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "[Date]."
        Me.Label3.Top = 1.614!
        Me.Label3.Width = 0.4791667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.786358!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "[Date]"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 0.75!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.06760836!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.2291667!
        Me.Line1.Width = 2.666667!
        Me.Line1.X1 = 0.06760836!
        Me.Line1.X2 = 2.734275!
        Me.Line1.Y1 = 0.2291667!
        Me.Line1.Y2 = 0.2291667!
        '
        'Label7
        '
        Me.Label7.Height = 0.1875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.786358!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "[Case Name]"
        Me.Label7.Top = 0.28125!
        Me.Label7.Width = 1.229167!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.06760836!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.4895833!
        Me.Line2.Width = 2.666667!
        Me.Line2.X1 = 0.06760836!
        Me.Line2.X2 = 2.734275!
        Me.Line2.Y1 = 0.4895833!
        Me.Line2.Y2 = 0.4895833!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.786358!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "[Address]"
        Me.Label8.Top = 0.5208333!
        Me.Label8.Width = 0.9791667!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.06760836!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.75!
        Me.Line4.Width = 2.666667!
        Me.Line4.X1 = 0.06760836!
        Me.Line4.X2 = 2.734275!
        Me.Line4.Y1 = 0.75!
        Me.Line4.Y2 = 0.75!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.06760836!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.010417!
        Me.Line6.Width = 2.666667!
        Me.Line6.X1 = 0.06760836!
        Me.Line6.X2 = 2.734275!
        Me.Line6.Y1 = 1.010417!
        Me.Line6.Y2 = 1.010417!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "NOADate"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 0.109275!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "NOADate"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 2.583333!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "FamilyName"
        Me.TextBox6.Height = 0.2076389!
        Me.TextBox6.Left = 0.109275!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "FamilyName"
        Me.TextBox6.Top = 0.2604167!
        Me.TextBox6.Width = 2.583333!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "StreetAddress"
        Me.TextBox7.Height = 0.2076389!
        Me.TextBox7.Left = 0.109275!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "StreetAddress"
        Me.TextBox7.Top = 0.5208333!
        Me.TextBox7.Width = 2.586111!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "FamCityStateZipCode"
        Me.TextBox8.Height = 0.2076389!
        Me.TextBox8.Left = 0.109275!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.TextBox8.Top = 0.78125!
        Me.TextBox8.Width = 2.586111!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.08844169!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Dear"
        Me.Label9.Top = 1.291667!
        Me.Label9.Width = 0.4270833!
        '
        'Label10
        '
        Me.Label10.Height = 0.1979167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.161358!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = ", [Participant's Name]"
        Me.Label10.Top = 1.270833!
        Me.Label10.Width = 1.53125!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.484275!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.489583!
        Me.Line7.Width = 2.666667!
        Me.Line7.X1 = 0.484275!
        Me.Line7.X2 = 3.150942!
        Me.Line7.Y1 = 1.489583!
        Me.Line7.Y2 = 1.489583!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.08844169!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "We received your request for CalWORKs Stage 1 Child Care services on"
        Me.Label11.Top = 1.583333!
        Me.Label11.Width = 5.000084!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 5.088525!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.802!
        Me.Line8.Width = 0.9266677!
        Me.Line8.X1 = 5.088525!
        Me.Line8.X2 = 6.015193!
        Me.Line8.Y1 = 1.802!
        Me.Line8.Y2 = 1.802!
        '
        'Label12
        '
        Me.Label12.Height = 0.5416667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.08844169!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.Top = 1.958333!
        Me.Label12.Width = 6.427083!
        '
        'Label13
        '
        Me.Label13.Height = 0.7708333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.08844169!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.Top = 2.645833!
        Me.Label13.Width = 6.427083!
        '
        'Label14
        '
        Me.Label14.Height = 0.21875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.3801084!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Please  be sure to turn in"
        Me.Label14.Top = 3.833333!
        Me.Label14.Width = 1.760417!
        '
        'Label15
        '
        Me.Label15.Height = 0.21875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.3696917!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "IMPORTANT:"
        Me.Label15.Top = 3.604167!
        Me.Label15.Width = 1.010417!
        '
        'Label17
        '
        Me.Label17.Height = 0.21875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.130108!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label17.Tag = ""
        Me.Label17.Text = "ALL"
        Me.Label17.Top = 3.833333!
        Me.Label17.Width = 0.3333333!
        '
        'Label18
        '
        Me.Label18.Height = 0.21875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.453025!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "the requested information by"
        Me.Label18.Top = 3.833333!
        Me.Label18.Width = 1.989583!
        '
        'Label19
        '
        Me.Label19.Height = 0.21875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 5.234275!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "[Due Date]"
        Me.Label19.Top = 3.833333!
        Me.Label19.Width = 0.7604167!
        '
        'Line9
        '
        Me.Line9.Height = 0.008999825!
        Me.Line9.Left = 4.421525!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 3.991!
        Me.Line9.Width = 0.7189999!
        Me.Line9.X1 = 4.421525!
        Me.Line9.X2 = 5.140525!
        Me.Line9.Y1 = 3.991!
        Me.Line9.Y2 = 4.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.21875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.3801084!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "so we can decide your eligibility for CalWORKs Stage 1 Child Care."
        Me.Label20.Top = 4.083333!
        Me.Label20.Width = 5.552083!
        '
        'Label21
        '
        Me.Label21.Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.786358!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "[City, State, Zip Code]"
        Me.Label21.Top = 0.78125!
        Me.Label21.Width = 1.729167!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.141!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "The two most important forms with this letter are:"
        Me.Label2.Top = 4.708!
        Me.Label2.Width = 6.427083!
        '
        'Label4
        '
        Me.Label4.Height = 0.3958333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.391!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Please completely fill out and return the CalWORKs Stage 1 Child Care Participant-Provider Services Application."
        Me.Label4.Top = 5.23925!
        Me.Label4.Width = 6.177083!
        '
        'Label16
        '
        Me.Label16.Height = 0.2083333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.3285!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "1. CalWORKs Stage 1 Child Care Participant-Provider Services Application (ST1-05):"
        Me.Label16.Top = 4.978834!
        Me.Label16.Width = 6.239583!
        '
        'Label22
        '
        Me.Label22.Height = 0.59375!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.3805833!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Please review the Participant Checklist to see which items have a checkmark. The ONLY forms and documents you will need to give our agency are the ones that have a checkmark like this    ."
        Me.Label22.Top = 6.0205!
        Me.Label22.Width = 6.1875!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.3278056!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "2. Participant Checklist (ST1-10A):"
        Me.Label23.Top = 5.760084!
        Me.Label23.Width = 6.239583!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.9270833!
        Me.Shape2.Left = 0.4118333!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 6.812167!
        Me.Shape2.Width = 5.645833!
        '
        'Label24
        '
        Me.Label24.Height = 0.21875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.443083!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "It is important to get the necessary eligibility information to us as "
        Me.Label24.Top = 6.822584!
        Me.Label24.Width = 4.53125!
        '
        'Label25
        '
        Me.Label25.Height = 0.21875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.42225!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "IMPORTANT:"
        Me.Label25.Top = 6.822584!
        Me.Label25.Width = 1.010417!
        '
        'Label26
        '
        Me.Label26.Height = 0.21875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.141!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label26.Tag = ""
        Me.Label26.Text = "ALL"
        Me.Label26.Top = 7.041334!
        Me.Label26.Width = 0.3333333!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.4326667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "child care provider within 30 calendar days of the"
        Me.Label27.Top = 7.249667!
        Me.Label27.Width = 3.354167!
        '
        'Label28
        '
        Me.Label28.Height = 0.21875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.474333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "the information from you and your "
        Me.Label28.Top = 7.041334!
        Me.Label28.Width = 2.5!
        '
        'Label29
        '
        Me.Label29.Height = 0.1979167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.766!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "date of this letter,"
        Me.Label29.Top = 7.249667!
        Me.Label29.Width = 1.375!
        '
        'Label30
        '
        Me.Label30.Height = 0.1979167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.141!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "we may "
        Me.Label30.Top = 7.249667!
        Me.Label30.Width = 0.8333333!
        '
        'Label31
        '
        Me.Label31.Height = 0.6041667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.141!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Once we have the needed information for you, your children, and your child care provider, we have ten calendar days to make a decision on your child care eligibility."
        Me.Label31.Top = 7.905917!
        Me.Label31.Width = 6.427083!
        '
        'Label32
        '
        Me.Label32.Height = 0.2083333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.4326667!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "quickly as possible! If we do not receive"
        Me.Label32.Top = 7.041334!
        Me.Label32.Width = 2.729167!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.4326667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "deny your request for child care."
        Me.Label33.Top = 7.458!
        Me.Label33.Width = 2.25!
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.Height = 0.1354167!
        Me.CheckBox2.Left = 0.9430833!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 6.416252!
        Me.CheckBox2.Width = 0.1770833!
        '
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST110
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST110]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.5833!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialistPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
