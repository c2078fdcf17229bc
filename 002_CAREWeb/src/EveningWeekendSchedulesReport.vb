' Computes display fields for a section report from the bound data: three calculated fields are
' registered before binding, filled for each record as it is fetched, and the group header is
' shown or hidden once at report start from the sort parameter.
Imports GrapeCity.ActiveReports.SectionReport

Public Class EveningWeekendSchedulesReport

    Private Sub EveningWeekendSchedulesReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Fields added here become calculated fields that FetchData sets for every row.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
    End Sub

    Private Sub EveningWeekendSchedulesReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Builds "Last, First", so Smith and Ann give "Smith, Ann".
        Me.Fields("FamilyName").Value = Me.Fields("PrimaryLastName").Value & ", " & Me.Fields("PrimaryFirstName").Value
        Me.Fields("ChildName").Value = Me.Fields("LastName").Value & ", " & Me.Fields("FirstName").Value
        ' Age is taken at the @criEffectiveDate parameter, not the run date; it is left blank
        ' when BirthDate is null.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value), System.Convert.ToDateTime(Me.Parameters("@criEffectiveDate").Value.ToString)) Else Me.Fields("ChildAge").Value = ""
    End Sub

    Private Sub EveningWeekendSchedulesReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' A sort ID of 1 hides the group header and any other value shows it.
        Me.GroupIDHeader.Visible = Not (System.Convert.ToByte(Me.Parameters("@criSortID").Value) = 1)
    End Sub

End Class
