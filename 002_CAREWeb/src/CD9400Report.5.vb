Imports System.IO
Imports System.Web.UI
Imports GrapeCity.ActiveReports.Export
Imports Path = System.IO.Path
Imports System.Runtime.CompilerServices

Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
