' Adds extra fields to the report when its data initializes, then fills them for each fetched
' record from the report parameters and the record's own fields. The fields must be added in
' DataInitialize before FetchData writes to them. The page header also shows a continuation label
' after the first page.
Option Explicit On

Public Class FoodProgramEligibilityReport_Extended

    Private Sub FoodProgramEligibilityReport_Extended_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("DateRange")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("AgencySponsorName")
        Me.Fields.Add("ProviderClassroom")
        Me.Fields.Add("Month")
        Me.Fields.Add("Year")
    End Sub

    Private Sub FoodProgramEligibilityReport_Extended_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim cDisp As String = ""
        ' A missing or empty start date leaves the left side of the range blank, giving " - "
        ' followed by the stop date.
        If Not Me.Parameters("@criStartDate").Value Is Nothing And Me.Parameters("@criStartDate").Value <> "" Then
            cDisp = Convert.ToDateTime(Me.Parameters("@criStartDate").Value).ToShortDateString()
        End If

        Dim cEndDisp As String = ""
        If Not Me.Parameters("@criStopDate").Value Is Nothing And Me.Parameters("@criStopDate").Value <> "" Then
            cEndDisp = Convert.ToDateTime(Me.Parameters("@criStopDate").Value).ToShortDateString()
        End If

        Me.Fields("DateRange").Value = String.Format("{0} - {1}", cDisp, cEndDisp)
        ' FirstName and LastName come from the data source, not from the fields added in
        ' DataInitialize.
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, Convert.ToByte(Me.Parameters("@criSortBy").Value))
        Me.Fields("AgencySponsorName").Value = Me.Parameters("AgencySponsorName").Value
        Dim sClass As String
        ' A null or empty class name yields the provider name followed by one space; otherwise a
        ' backslash joins them, so "Provider" and "Room1" give "Provider\ Room1".
        If IsDBNull(Me.Fields("ClassName").Value) OrElse Me.Fields("ClassName").Value = "" Then
            sClass = " "
        Else
            sClass = "\ " & Me.Fields("ClassName").Value
        End If
        Me.Fields("ProviderClassroom").Value = Me.Fields("ProviderName").Value & sClass
        ' Month and Year both come from the start date, not the stop date.
        Me.Fields("Month").Value = MonthName(DatePart(DateInterval.Month, Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString())))
        Me.Fields("Year").Value = DatePart(DateInterval.Year, Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString()))
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format
        ' The label is hidden on page 1 and shown on every later page.
        lblContinued.Visible = (Me.PageNumber > 1)
    End Sub

End Class
