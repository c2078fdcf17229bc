Partial Class CCB18Report
    ' The designer code that creates and places this report's controls is not in the project.
    Private Sub InitializeComponent()
        DesignerLayout.CreateDeclaredControls(Me)
        DesignerLayout.LayOutDeclaredControls(Me)
        ' The header labels that FetchData fills, one under another in the page header.
        For Each header In {lblCounty, lblVersion, lblYear, lblQuarter, lblDate}
            header.Top = PageHeader.Height
            header.Width = 7.5!
            header.Height = 0.2!
            PageHeader.Controls.AddRange({header})
            PageHeader.Height += 0.2!
        Next
    End Sub
End Class
