<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MELRATIA9600Report_Child
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLastName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialNeedCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtNativeLanguageCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label376 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line378 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtrMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line386 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line387 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line388 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line389 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line390 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line391 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line392 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line393 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line394 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line395 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line396 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line397 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtMale As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEthnicityCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line402 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line403 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line404 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtvMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line412 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text430 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line431 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line439 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtFemale As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line441 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label432 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line108 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line426 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label428 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line436 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line437 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line438 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
