''' <summary>
''' Turns each record's ID and name pairs into joined display labels, and hides the family grouping
''' band for one report format. The label fields are registered at data initialization and then
''' filled for each record as data is fetched.
''' </summary>
Public Class FamilyFeeHistoryReport
    ''' <summary>
    ''' These six names become calculated fields, and FetchData can only fill them because they are
    ''' added here first.
    ''' </summary>
    Private Sub FamilyFeeHistoryReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("Child")
        Me.Fields.Add("Program")
        Me.Fields.Add("User")
        Me.Fields.Add("Family")
        Me.Fields.Add("Provider")
        Me.Fields.Add("GroupTypeDisplay")
    End Sub

    ''' <summary>
    ''' Runs once for each record, joining ID, a hyphen and name, so a ChildID of 42 and a ChildName
    ''' of Ann give 42-Ann.
    ''' </summary>
    Private Sub FamilyFeeHistoryReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("Child").Value = Me.Fields("ChildID").Value.ToString() + "-" + Me.Fields("ChildName").Value
        Me.Fields("Program").Value = Me.Fields("ProgramID").Value.ToString() + "-" + Me.Fields("ProgramName").Value
        Me.Fields("User").Value = Me.Fields("UserID").Value.ToString() + "-" + Me.Fields("UserName").Value
        Me.Fields("Family").Value = Me.Fields("FamilyID").Value.ToString() + "-" + Me.Fields("FamilyName").Value
        Me.Fields("Provider").Value = Me.Fields("ProviderID").Value.ToString() + "-" + Me.Fields("ProviderName").Value
        Me.Fields("GroupTypeDisplay").Value = Me.Fields("GroupID").Value.ToString() + "-" + Me.Fields("GroupName").Value
    End Sub

    Private Sub FamilyFeeHistoryReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'get the criteria for display only child/program/family detail level
        Me.FamilyIDHeader.Visible = Not (System.Convert.ToByte(Me.Parameters("@criReportFormat").Value) = 1)
        ' The header and footer use the same test, so a format value of 1 hides both and any other
        ' value shows both; the value must convert to a byte.
        Me.FamilyIDFooter.Visible = Not (System.Convert.ToByte(Me.Parameters("@criReportFormat").Value) = 1)
    End Sub
End Class
