''' <summary>
''' Builds a parent sign-in sheet as an ActiveReports section report, with one detail row per
''' fetched record. DataInitialize registers the calculated fields. FetchData fills them for every
''' record from the source fields: the title, formatted phones, the specialist name, addresses, and
''' a day label joined with that weekday's schedule value. Detail_Format then shades the row and
''' toggles the closed text and the Wednesday label from flag values. It first applies the
''' third-Wednesday styling, then lets the service and closed flags override it.
''' </summary>
Public Class SignInSheetReport_PRINOVIK

    ''' <summary>
    ''' These calculated fields must be added here so that FetchData can assign them. The other
    ''' names FetchData reads, such as MonthName or RegMon, are expected from the data source.
    ''' </summary>
    Private Sub SignInSheetReportSheetReport_DefaultMonthly_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ProviderAddress")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("DaySchedule")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ReportTitle")
    End Sub

    Private Sub SignInSheetReportSheetReport_DefaultMonthly_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ReportTitle").Value = "PARENT SIGN IN SHEET - " & Fields("MonthName").Value
        ' The phone values are replaced in place with their formatted text.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")

        Fields("FamilyName").Value = Fields("ParentName").Value
        Fields("ChildName").Value = Fields("ChildName").Value
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

        ' The two address lines and the city/state/zip text are joined with single spaces.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        Dim DayValue As DayOfWeek = CDate(Fields("CalendarDate").Value).DayOfWeek
        ' Month and day are not zero-padded, so month 11 and day 5 give "11/5".
        Dim MD As String = CDate(Fields("CalendarDate").Value).Month.ToString() & "/" & CDate(Fields("CalendarDate").Value).Day.ToString()
        Dim result As String = ""

        ' The case matching the weekday picks the Reg field for that day. A Wednesday gives "Wed
        ' 11/5", a line break, then the RegWed value.
        Select Case DayValue
            Case DayOfWeek.Monday
                result = "Mon " + MD + vbCrLf + Fields("RegMon").Value
            Case DayOfWeek.Tuesday
                result = "Tues " + MD + vbCrLf + Fields("RegTue").Value
            Case DayOfWeek.Wednesday
                result = "Wed " + MD + vbCrLf + Fields("RegWed").Value
            Case DayOfWeek.Thursday
                result = "Thurs " + MD + vbCrLf + Fields("RegThu").Value
            Case DayOfWeek.Friday
                result = "Fri " + MD + vbCrLf + Fields("RegFri").Value
            Case DayOfWeek.Saturday
                result = "Sat " + MD + vbCrLf + Fields("RegSat").Value
            Case DayOfWeek.Sunday
                result = "Sun " + MD + vbCrLf + Fields("RegSun").Value
        End Select

        Fields("DaySchedule").Value = result
    End Sub

    ''' <summary>
    ''' The first If sets the background and the Wednesday label from the third-Wednesday flag. The
    ''' second If can override both.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        'change to PRINOVIK formats
        If txt3rdWedFlag.Value = 1 Then                                 'check to see if third wednesday

            Detail.BackColor = Drawing.Color.LightGray    'change formatting for field report
            lblWed.Visible = True
        Else

            Detail.BackColor = Drawing.Color.White                    'change formatting for field report
            lblWed.Visible = False
        End If

        'for third wednesday making "addition" to reports:
        'if hasservice = 0 and isclosed = 1, then close label font grey, background light grey
        If (txtHasService.Value = 0 And txtIsClosed.Value = 1) Then

            Detail.BackColor = Drawing.Color.LightGray    'change formatting for PRINOVIK
            txtClosed.Visible = True 'change to open text for assignment
            lblWed.Visible = False 'take away text for third wednesday
        ElseIf (txtHasService.Value = 0 And txtIsClosed.Value = 0) Then
            Detail.BackColor = Drawing.Color.LightGray    'change formatting for PRINOVIK
            txtClosed.Visible = False
            lblWed.Visible = False

        Else
            If txt3rdWedFlag.Value = 0 Then 'make the background for non third wed schedules white
                Detail.BackColor = Drawing.Color.White
            End If
            txtClosed.Visible = False
        End If

    End Sub
End Class
