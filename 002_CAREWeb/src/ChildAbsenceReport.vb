Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class ChildAbsenceReport
    Inherits SectionReport

    ''' <summary>
    ''' These fields are not query columns; FetchData fills them for each row, and their names must
    ''' match the DataField of the detail and header textboxes.
    ''' </summary>
    Private Sub ChildAbsenceReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("DateRange")
        Fields.Add("ChildAge")
        Fields.Add("ChildName")
        Fields.Add("FamilyName")
        Fields.Add("SpecialistName")
    End Sub

    Private Sub ChildAbsenceReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Set a date range string value for display
        Dim CriteriaStart As String = ""
        Dim CriteriaStop As String = ""
        If (Parameters("@criStartDate").Value IsNot Nothing) And Parameters("@criStartDate").Value <> "" Then
            CriteriaStart = Convert.ToDateTime(Parameters("@criStartDate").Value).ToShortDateString
        End If
        If (Parameters("@criStopDate").Value IsNot Nothing) And Parameters("@criStopDate").Value <> "" Then
            CriteriaStop = Convert.ToDateTime(Parameters("@criStopDate").Value).ToShortDateString
        End If
        ' Feeds Header1 in DateRangeHeader. A blank or missing date leaves that side of the text
        ' empty rather than failing.
        Fields("DateRange").Value = String.Format("Children Absent From {0} To {1}", CriteriaStart, CriteriaStop)

        ' some programs have children not entered into the system yet
        ' so we show a placeholder value
        If Fields("BirthDate").Value Is Nothing Then
            Fields("ChildAge").Value = "no data"
        Else
            ' BirthDate comes from the query result, not from the fields declared above.
            Fields("ChildAge").Value = Utilities.CalculateAge(Fields("BirthDate").Value)
        End If

        ' build the display name values
        ' this is presuming that child/specialist CAN have no name, but a family cannot so we can ignore Null family names
        Fields("ChildName").Value = Utilities.Proper(Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 0))
        Fields("FamilyName").Value = Utilities.FixName(Fields("ParentFirstName").Value, Fields("ParentLastName").Value, 0)
        Fields("SpecialistName").Value = Utilities.Proper(Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0))

    End Sub

    Private Sub ChildAbsenceReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' SortIDFooter holds the per-SortID Absences subtotal, so this parameter alone decides
        ' whether group totals print.
        If CBool(Parameters("_ShowTotal").Value) = True Then
            Me.SortIDFooter.Visible = True
        Else
            Me.SortIDFooter.Visible = False
        End If
    End Sub

End Class
