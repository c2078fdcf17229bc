' Declares part of a designer-generated ActiveReports section report class that holds one private
' byte array field.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_GARBEMEX_DORROVO
    Inherits SectionReport

    Private imageByte As Byte()

End Class
