' Declares a GrapeCity section report class that adds no members of its own and only calls
' InitializeComponent when constructed.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Page
Imports GrapeCity.ActiveReports.Barcode
Imports GrapeCity.ActiveReports.Export.Pdf

Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal_Agency
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
