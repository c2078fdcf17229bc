Partial Class AttendanceSheetReport_SELVITOR
    ' The designer code that creates and places this report's controls is not in the project.
    Private Sub InitializeComponent()
        DesignerLayout.CreateDeclaredControls(Me)
        DesignerLayout.LayOutDeclaredControls(Me)
    End Sub
End Class
