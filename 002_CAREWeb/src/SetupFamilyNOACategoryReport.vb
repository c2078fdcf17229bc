' Declares a public class with an empty body, bringing ActiveReports and printing namespaces into
' scope.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Controls
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Public Class SetupFamilyNOACategoryReport

End Class
