''' <summary>
''' Constructs this report object, calling InitializeComponent once in its constructor.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST116

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
