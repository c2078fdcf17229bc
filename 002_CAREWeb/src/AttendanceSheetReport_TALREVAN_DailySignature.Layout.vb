Partial Class AttendanceSheetReport_TALREVAN_DailySignature
    ' The designer's first part, which creates the controls that the parts below place, is not in the project.
    Private Sub InitializeComponent()
        DesignerLayout.CreateDeclaredControls(Me)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
