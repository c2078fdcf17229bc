''' <summary>
''' Shapes the report from its parameters: DataInitialize registers criteria fields, FetchData fills
''' them and the date text for each fetched record, and ReportStart sets section visibility before
''' that.
''' </summary>
Public Class WaivedFeeReport
    Private Sub WaivedFeeReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields must exist here before FetchData assigns them by name.
        Me.Fields.Add("Cri_ShowChildren")
        Me.Fields.Add("Cri_ShowSchedules")
        Me.Fields.Add("DateRange")
    End Sub

    Private Sub WaivedFeeReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("Cri_ShowChildren").Value = Me.Parameters("_ShowActiveChildren").Value
        Me.Fields("Cri_ShowSchedules").Value = Me.Parameters("_ShowScheduleData").Value

        'Parameters value changing the Report Title:
        lblEffectiveDate.Value = "from " & Me.Fields("Cri_EffectiveDateFrom").Value & " to " & Me.Fields("Cri_EffectiveDateTo").Value

    End Sub

    Private Sub WaivedFeeReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Parameters value changing the Report Views:
        Me.ChildIDHeader.Visible = Me.Parameters("_ShowActiveChildren").Value
        Me.ScheduleIDHeader.Visible = Me.Parameters("_ShowScheduleData").Value
        ' Detail rows follow the same parameter as the schedule header, so schedule data shows or
        ' hides as one unit.
        Me.Detail.Visible = Me.Parameters("_ShowScheduleData").Value

        Me.CriteriaHeader.Visible = Me.Parameters("_ShowCriteria").Value

    End Sub
End Class
