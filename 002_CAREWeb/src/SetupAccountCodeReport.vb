' Declares the public class SetupAccountCodeReport, whose body here defines no members, and
' imports the ActiveReports namespaces.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class SetupAccountCodeReport

End Class
