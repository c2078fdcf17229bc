' Report class whose only own logic is calling InitializeComponent when constructed.
Imports GrapeCity.ActiveReports.Document.Section
Public Class MELRATIA9600ReportSpanish_Eligibility

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
