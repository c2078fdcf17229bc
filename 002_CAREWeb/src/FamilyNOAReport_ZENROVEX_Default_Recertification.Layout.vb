Partial Class FamilyNOAReport_ZENROVEX_Default_Recertification
    ' The designer's first part, which creates the controls that the parts below place, is not in the project.
    Private Sub InitializeComponent()
        DesignerLayout.CreateDeclaredControls(Me)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
