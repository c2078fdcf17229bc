' Builds the display values for an ActiveReports child aging report. The DataInitialize handler
' registers five calculated fields. The FetchData handler then fills them for each record, using
' the report parameters and bound fields such as BirthDate and the first and last name columns.
' The heading text is rebuilt on every fetch from the same three parameters.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Public Class ChildAgingReport

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Calculated fields are registered here, before any FetchData, so that FetchData can assign to
    ''' them by name.
    ''' </summary>
    Private Sub ChildAgingReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("DateRange")
        Fields.Add("ChildAge")
        Fields.Add("ChildName")
        Fields.Add("FamilyName")
        Fields.Add("SpecialistName")
    End Sub

    Private Sub ChildAgingReport_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        Dim FilterAge As String = ""
        ' A missing or empty age parameter gives "Any Age"; otherwise a value of 3 gives "Age 3".
        If Me.Parameters("@criChildAge").Value IsNot Nothing And Me.Parameters("@criChildAge").Value <> "" Then
            FilterAge = "Age " & Me.Parameters("@criChildAge").Value.ToString()
        Else
            FilterAge = "Any Age"
        End If

        Dim FilterStartDate As String = ""
        If Me.Parameters("@criStartDate").Value IsNot Nothing And Me.Parameters("@criStartDate").Value <> "" Then
            FilterStartDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value).ToShortDateString()
        End If

        Dim FilterStopDate As String = ""
        If Me.Parameters("@criStopDate").Value IsNot Nothing And Me.Parameters("@criStopDate").Value <> "" Then
            FilterStopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value).ToShortDateString()
        End If

        ' Four cases: no dates gives "At Any Point", start only gives "On Or After", both dates
        ' give "Between ... And ...", and stop only gives "On Or Before".
        Dim FilterDateRange As String = ""
        If FilterStartDate = "" And FilterStopDate = "" Then
            FilterDateRange = "At Any Point"
        ElseIf FilterStartDate <> "" Then
            If FilterStopDate = "" Then
                FilterDateRange = $"On Or After {FilterStartDate}"
            Else
                FilterDateRange = $"Between {FilterStartDate} And {FilterStopDate}"
            End If
        ElseIf FilterStopDate <> "" Then
            FilterDateRange = $"On Or Before {FilterStopDate}"
        End If
        ' For example, age 3 with only a start date gives "Children Turning Age 3 On Or After"
        ' followed by the short start date.
        Me.Fields("DateRange").Value = $"Children Turning {FilterAge} {FilterDateRange}"

        ' A missing or database-null birth date shows "no data" instead of a calculated age.
        If Me.Fields("BirthDate").Value Is Nothing Or Me.Fields("BirthDate").Value Is DBNull.Value Then
            Me.Fields("ChildAge").Value = "no data"
        Else
            Me.Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value))
        End If

        ' Child and specialist names go through Utilities.Proper after FixName, while the family
        ' name uses FixName only.
        Me.Fields("ChildName").Value = Utilities.Proper(Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 0))
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)
        Me.Fields("SpecialistName").Value = Utilities.Proper(Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0))
    End Sub
End Class
