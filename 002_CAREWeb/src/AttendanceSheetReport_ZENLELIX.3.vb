' Fills one attendance sheet per fetched record by deriving display fields (names, city/state/zip
' lines, phone, and start and stop date strings) from the raw source columns. It also sets
' controls that are not bound to fields: a referral-end notice, the agency logo, and provider rate
' lines. The rate lines come from a stored procedure that runs once for each record. When the
' report starts, a report parameter decides whether the group header is shown, so that parameter
' must be supplied before the report runs.
Imports System.IO
Imports System.Data.SqlClient
Imports CAREWeb.ReportHelper
Imports CAREData
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Word
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing


Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub AttendanceSheetReport_ZENLELIX_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ParentName").Value = Me.Fields("FamilyFirstName").Value & " " & Me.Fields("FamilyLastName").Value
        Me.Fields("ChildName").Value = Me.Fields("ChildFirstName").Value & " " & Me.Fields("ChildLastName").Value
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value,
                                                Me.Fields("AgencyState").Value,
                                                Me.Fields("AgencyZipCode").Value,
                                                False)
        Me.Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value,
                                              Me.Fields("ProviderState").Value,
                                              Me.Fields("ProviderZipCode").Value,
                                              False)

        ' The notice appears only when SchedStopDate falls between StartDate and one month after
        ' StopDate, both ends included. DateAdd clamps to month end, so a StopDate on the 31st
        ' extends to the last day of a shorter next month.
        If CDate(Me.Fields("SchedStopDate").Value) >= CDate(Me.Fields("StartDate").Value) And CDate(Me.Fields("SchedStopDate").Value) <= DateAdd("M", 1, CDate(Me.Fields("StopDate").Value)) Then
            txtReferralStop.Visible = True
            txtReferralStop.Value = "THIS REFERRAL WILL END ON " & Utilities.FormatField(Me.Fields("SchedStopDate").Value, "mmmm d yyyy")
        Else
            ' Cleared here so that a notice shown for one record does not carry over to the next
            ' record.
            txtReferralStop.Visible = False
            txtReferralStop.Value = ""
        End If

        If (Me.Fields("AgencyLogo") IsNot Nothing) Then
            If (Me.Fields("AgencyLogo").Value IsNot DBNull.Value) Then
                Dim data As Byte() = Me.Fields("AgencyLogo").Value
                ' Arrays of one byte or fewer are treated as having no logo and are skipped.
                If (data.Length > 1) Then
                    Dim img As Image = Image.FromStream(New IO.MemoryStream(data))
                    LogoImage.Image = img
                End If
            End If
        End If

        Dim db As New DatabaseUtilities
        Dim reportData As DataSet
        Dim paramList As New List(Of SqlParameter)
        paramList.Add(New SqlParameter("@criScheduleID", Me.Fields("ScheduleID").Value))
        paramList.Add(New SqlParameter("@criProgramID", Me.Fields("ProgramID").Value))
        paramList.Add(New SqlParameter("@criStartDate", Me.Fields("StartDate").Value))
        paramList.Add(New SqlParameter("@criStopDate", Me.Fields("StopDate").Value))
        paramList.Add(New SqlParameter("@criChildAge", Me.Fields("ChildAge").Value))
        ' Queried with the current record's schedule, program, date range and child age, once for
        ' each record fetched.
        reportData = db.ExecuteProcedureReturnDataSet("srptTimeSheet_Calendar_SchedData", paramList.ToArray)

        ' Both lines are reset for each record. The loop reads columns by position. With several
        ' rows, each non-null FT value replaces the text and each non-null PT value is appended,
        ' so a row giving FT 10, PT 5 and unit "hr" yields "Reg FT: $10.00 PT: $5.00 hr" in a US
        ' culture.
        txtProvRateReg.Value = ""
        txtProvRateVac.Value = ""
        For Each row As DataRow In reportData.Tables(0).Rows
            If row.ItemArray(6) IsNot DBNull.Value Then txtProvRateReg.Value = "Reg FT: " & Format(row.ItemArray(6), "Currency")
            If row.ItemArray(7) IsNot DBNull.Value Then txtProvRateReg.Value += " PT: " & Format(row.ItemArray(7), "Currency") & " " & row.ItemArray(5)
            If row.ItemArray(9) IsNot DBNull.Value Then txtProvRateVac.Value = "Vac FT: " & Format(row.ItemArray(9), "Currency")
            If row.ItemArray(10) IsNot DBNull.Value Then txtProvRateVac.Value += " PT: " & Format(row.ItemArray(10), "Currency") & " " & row.ItemArray(8)
        Next

        ' Produces the month name, day, a comma and the year, with no space after the comma.
        Me.Fields("StartDateString").Value = MonthName(CDate(Me.Fields("StartDate").Value).Month) & " " & CDate(Me.Fields("StartDate").Value).Day & "," & CDate(Me.Fields("StartDate").Value).Year
        Me.Fields("StopDateString").Value = MonthName(CDate(Me.Fields("StopDate").Value).Month) & " " & CDate(Me.Fields("StopDate").Value).Day & "," & CDate(Me.Fields("StopDate").Value).Year
    End Sub

    Private Sub AttendanceSheetReport_ZENLELIX_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The parameter value is converted to Boolean, so the slip-sheet header prints only when
        ' it is true.
        GroupHeader1.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

End Class
