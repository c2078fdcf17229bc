' Builds a readable check-date-range caption for the report: a calculated field is registered
' before data binding, then filled for each fetched row from that row's StartDate and StopDate
' values.
Imports GrapeCity.ActiveReports

Public Class PaymentsIntoGEARSReport

    Private Sub PaymentsIntoGEARSReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field must exist before FetchData runs, since FetchData only assigns its value.
        Me.Fields.Add("CheckDateRange")
    End Sub

    Private Sub PaymentsIntoGEARSReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim startDate As String = ""
        ' startDate stays blank unless the value passes this check, and the caption wording below
        ' depends on which dates are blank.
        If Utilities.DefaultIfEmpty(Me.Fields("StartDate").Value, Nothing) IsNot Nothing Then
            startDate = Convert.ToDateTime(Me.Fields("StartDate").Value.ToString).ToShortDateString
        End If
        Dim stopDate As String = ""
        If Utilities.DefaultIfEmpty(Me.Fields("StopDate").Value, Nothing) IsNot Nothing Then
            stopDate = Convert.ToDateTime(Me.Fields("StopDate").Value.ToString).ToShortDateString
        End If

        Dim dateRangeFootnote As String = ""
        ' Open-ended ranges read "through" the stop date or "after" the start date, and both dates
        ' give "start - stop" in short-date form.
        If startDate = "" Then
            If stopDate = "" Then
                dateRangeFootnote = " "
            Else
                dateRangeFootnote = "through " & stopDate
            End If
        Else
            If stopDate = "" Then
                dateRangeFootnote = "after " & startDate
            Else
                dateRangeFootnote = startDate & " - " & stopDate
            End If
        End If

        Me.Fields("CheckDateRange").Value = dateRangeFootnote
    End Sub
End Class
