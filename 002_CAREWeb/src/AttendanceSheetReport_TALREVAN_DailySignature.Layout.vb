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
        ' Nor is the part that puts the controls into their sections: those that no section holds go into the sheet's
        ' detail, where Detail_Format looks for the month's day boxes.
        Dim placed = Sections.Cast(Of GrapeCity.ActiveReports.SectionReportModel.Section)().SelectMany(Function(s) s.Controls.Cast(Of Object)()).ToList()
        For Each p In GetType(AttendanceSheetReport_TALREVAN_DailySignature).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
            Dim control = TryCast(If(p.GetIndexParameters().Length = 0, p.GetValue(Me), Nothing), GrapeCity.ActiveReports.SectionReportModel.ARControl)
            If control IsNot Nothing AndAlso Not placed.Contains(control) Then Detail.Controls.AddRange({control})
        Next
    End Sub
End Class
