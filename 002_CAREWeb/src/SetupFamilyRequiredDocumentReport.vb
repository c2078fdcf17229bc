' Declares a GrapeCity ActiveReports section report whose constructor runs base setup before
' calling InitializeComponent.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports Data = GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document

Public Class SetupFamilyRequiredDocumentReport
    Inherits SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub


End Class
