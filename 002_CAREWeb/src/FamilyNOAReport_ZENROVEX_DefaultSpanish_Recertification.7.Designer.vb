Partial Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader6 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter6 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader7 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter7 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtEffectiveDateActions As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label420 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label437 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label265 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label497 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label499 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label512 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label513 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label524 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label525 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label527 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label528 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label545 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label546 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label547 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label548 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label551 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label554 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label555 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label559 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label561 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label562 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label563 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label414 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label208 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtSecondaryName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents PrimaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label482 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line484 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line486 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line487 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
