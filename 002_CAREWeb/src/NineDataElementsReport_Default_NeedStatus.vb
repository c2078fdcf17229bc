''' <summary>
''' Creating an instance runs InitializeComponent from its parameterless constructor, with no other
''' setup.
''' </summary>
Public Class NineDataElementsReport_Default_NeedStatus

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
