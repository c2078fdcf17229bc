' Attendance-sheet section report that fills calculated fields per record, shows or hides the
' slip-sheet group header from a report parameter, and shades each detail row by its service and
' closed flags. DataInitialize must register the calculated fields before FetchData writes to them
' for each record.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceSheetReport_WelvorixCollege

    '--------------------------------------------------------------------------------------
    Private Sub AttendanceSheetReport_WelvorixCollege_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderCityStateZipCode")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ParentName")
        Me.Fields.Add("ParentPhone")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("AgencyCityStateZipCode")
        Me.Fields.Add("AgencyPhone")
        Me.Fields.Add("ReceivedBy")
    End Sub

    '--------------------------------------------------------------------------------------
    Private Sub AttendanceSheetReport_WelvorixCollege_FetchData(ByVal sender As System.Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' A comma and space are appended to the city before the city, state and zip code are
        ' passed to the formatter.
        Me.Fields("ProviderCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value & ", ", Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' The two address lines are joined with a single space even when either part is empty.
        Me.Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Me.Fields("ProviderAddress1").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("ProviderAddress2").Value, "")
        Me.Fields("ParentName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
    End Sub


    Private Sub AttendanceSheetReport_WelvorixCollege_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The group header is shown only when the _PrintSlipSheet parameter is true.
        Me.GroupHeader1.Visible = Me.Parameters("_PrintSlipSheet").Value

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Both branches set the color because the Detail section is formatted again for every
        ' record, so a gray row would otherwise carry over.
        If Me.txtHasService.Value = 0 Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Me.Detail.BackColor = System.Drawing.Color.White
        End If

        ' Both labels are shown or hidden together, and each record sets them again.
        If Me.txtClosed.Value = True Then
            Me.lblClosed.Visible = True
            Me.lblClosed_2.Visible = True
        Else
            Me.lblClosed.Visible = False
            Me.lblClosed_2.Visible = False
        End If


    End Sub

End Class
