' Report class whose constructor only calls InitializeComponent to build its layout.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DDFormatLib.WebReportFormat

Public Class SetupFamilyStatusReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
