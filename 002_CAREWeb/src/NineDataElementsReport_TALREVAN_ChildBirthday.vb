''' <summary>
''' Creating the report runs InitializeComponent to set up its components.
''' </summary>
Public Class NineDataElementsReport_TALREVAN_ChildBirthday

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
