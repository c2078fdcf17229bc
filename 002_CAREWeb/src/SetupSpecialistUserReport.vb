Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports

''' <summary>
''' Class for the Setup > Specialist User Report
''' </summary>
Partial Public Class SetupSpecialistUserReport
End Class
