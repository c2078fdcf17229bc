Partial Class CCB18Report
    ' The designer code that creates and places this report's controls is not in the project.
    Private Sub InitializeComponent()
        DesignerLayout.CreateDeclaredControls(Me)
        DesignerLayout.LayOutDeclaredControls(Me)
        ' The count boxes show the procedure's columns of their names (the month's counts of lines A1 and A2).
        A1Month1Cnt.DataField = "A1Month1Cnt"
        A2Month1Cnt.DataField = "A2Month1Cnt"
        ' The header labels that FetchData fills and the count boxes, one under another in the page header.
        For Each header In {lblCounty, lblVersion, lblYear, lblQuarter, lblDate, A1Month1Cnt, A2Month1Cnt}
            header.Top = PageHeader.Height
            header.Width = 7.5!
            header.Height = 0.2!
            PageHeader.Controls.AddRange({header})
            PageHeader.Height += 0.2!
        Next
    End Sub
End Class
