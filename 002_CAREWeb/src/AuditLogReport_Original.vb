' Builds the report's designer-defined layout when constructed, and adds no cleanup of its own
' when disposed.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports DDU = GrapeCity.ActiveReports.Document.Section
Imports SRM = GrapeCity.ActiveReports.SectionReportModel

Public Class AuditLogReport_Original

    Public Sub New()
        '
        ' Required for Visual Basic.NET Report Designer support
        '
        InitializeComponent()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Passes the flag on unchanged so the base class still runs its own cleanup.
        MyBase.Dispose(disposing)

    End Sub

End Class
