''' <summary>
''' Constructing an instance runs the base constructor, then InitializeComponent to set up its
''' components.
''' </summary>
Public Class InitialSheetReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
