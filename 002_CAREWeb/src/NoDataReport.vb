' Empty class that declares no members or event handlers of its own.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class NoDataReport

End Class
