''' <summary>
''' Holds only a constructor, which calls InitializeComponent whenever an instance is created.
''' </summary>
Public Class CDD801AReport_PreExportError

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
