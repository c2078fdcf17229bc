Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GroupFooter
    Private WithEvents GroupHeader4 As GroupHeader
    Private WithEvents GroupFooter4 As GroupFooter
    Private WithEvents Label17 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label21 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Label29 As Label
    Private WithEvents txtConact As TextBox
    Private WithEvents txtAgencyPhone As TextBox
    Private WithEvents txtFaxNo As TextBox
    Private WithEvents txtAgencyName As TextBox
    Private WithEvents txtAddress1 As TextBox
    Private WithEvents txtAddress2 As TextBox
    Private WithEvents Line164 As Line
    Private WithEvents Line165 As Line
    Private WithEvents Line166 As Line
    Private WithEvents Label168 As Label
    Private WithEvents txtEMail As TextBox
    Private WithEvents Label171 As Label
    Private WithEvents Line172 As Line
    Private WithEvents Line173 As Line
    Private WithEvents Line174 As Line
    Private WithEvents txtCity As TextBox
    Private WithEvents Label177 As Label
    Private WithEvents txtZip As TextBox
    Private WithEvents Label363 As Label
    Private WithEvents Line364 As Line
    Private WithEvents Line365 As Line
    Private WithEvents Line366 As Line
    Private WithEvents Line367 As Line
    Private WithEvents Line368 As Line
    Private WithEvents Label400 As Label
    Private WithEvents Line401 As Line
    Private WithEvents Line402 As Line
    Private WithEvents Label403 As Label
    Private WithEvents Label391 As Label
    Private WithEvents Label392 As Label
End Class
