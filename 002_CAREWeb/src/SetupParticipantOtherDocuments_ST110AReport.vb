''' <summary>
''' Report class whose only shown logic is calling InitializeComponent on construction.
''' </summary>
Public Class SetupParticipantOtherDocuments_ST110AReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
