Partial Public Class ProviderNOAReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
