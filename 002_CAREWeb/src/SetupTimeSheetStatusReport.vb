' Declares a public class with no body here, importing printing and ActiveReports section
' namespaces.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section


Public Class SetupTimeSheetStatusReport

End Class
