''' <summary>
''' Each new instance is set up by calling InitializeComponent in its constructor.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST106

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
