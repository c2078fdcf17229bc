' Builds a printed roster as a GrapeCity ActiveReports section report, marking only the weekday
' slots each record has. DataInitialize registers extra field names before any data is read.
' FetchData then copies the parent's name into FamilyName for each record. Detail_Format and
' ScheduleIDFooter_Format run the same scan over their own section's controls: for each of 25
' names of the form "Has" + weekday + number, they show or hide the controls bound to that name
' according to the bound value. The code never resets visibility, so a control is only changed
' when its field holds a non-null value.
Partial Public Class RosterReport_MimeNo
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Group footer handled by ScheduleIDFooter_Format; its controls bound to Has-day fields follow
    ''' the same show-or-hide rule as the detail section.
    ''' </summary>
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line60 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line61 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line63 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line64 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line66 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line68 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line69 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line70 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line75 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line77 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox81 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox79 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox80 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox70 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox71 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox72 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox68 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox69 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox94 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs before any record is fetched, so these names exist as fields that FetchData can assign
    ''' and controls can bind to; of them, only FamilyName and ChildName get values in this code.
    ''' </summary>
    Private Sub RosterReport_MimeNo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DaySchedule")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ReportTitle")
    End Sub

    ''' <summary>
    ''' Called once for each record, before the sections that show it are formatted.
    ''' </summary>
    Private Sub RosterReport_MimeNo_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' FamilyName takes whatever the ParentName field holds, so a control bound to FamilyName
        ' prints the parent's name.
        Me.Fields("FamilyName").Value = Fields("ParentName").Value
        ' Assigns ChildName its own current value, leaving its content unchanged.
        Me.Fields("ChildName").Value = Fields("ChildName").Value
    End Sub

    ''' <summary>
    ''' Runs for each detail row, after the row's bound values are loaded, so the checks below see
    ''' that record's values.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'Fix days
        Dim dayStr As String
        Dim i As Integer = 1

        Dim j As Integer = 1
        ' i is the numeric suffix and j picks the weekday, so the nested loops build 25 field
        ' names; for example i = 2 and j = 3 give "HasWednesday2".
        For i = 1 To 5
            For j = 1 To 5
                dayStr = ""

                ' Each j from 1 to 5 matches a case, so dayStr is always a weekday name when the
                ' field name is built.
                Select Case j
                    Case 1
                        dayStr = "Monday"
                    Case 2
                        dayStr = "Tuesday"
                    Case 3
                        dayStr = "Wednesday"
                    Case 4
                        dayStr = "Thursday"
                    Case 5
                        dayStr = "Friday"
                End Select

                ' Every control in the section is compared with the current name, so several
                ' controls bound to the same field change together, and controls bound to any
                ' other field keep their visibility.
                For Each obj In Detail.Controls
                    If obj.DataField = ("Has" + dayStr + i.ToString) Then
                        ' A DBNull or Nothing value leaves the control's visibility as it already
                        ' was, from the designer or an earlier record.
                        If obj.value IsNot DBNull.Value And obj.value IsNot Nothing Then
                            ' Only a value equal to 1 shows the control; any other value, such as
                            ' 0 or 2, hides it.
                            If obj.value = 1 Then
                                obj.visible = True
                            Else
                                obj.visible = False
                            End If
                        End If
                    End If
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Repeats the detail scan over the footer's own controls each time a ScheduleIDFooter group
    ''' footer is formatted, so the footer's day marks follow the values bound at that point.
    ''' </summary>
    Private Sub ScheduleIDFooter_Format(sender As Object, e As EventArgs) Handles ScheduleIDFooter.Format
        Dim dayStr As String
        Dim i As Integer = 1
        For i = 1 To 5

            Dim j As Integer = 1
            For j = 1 To 5
                dayStr = ""

                Select Case j
                    Case 1
                        dayStr = "Monday"
                    Case 2
                        dayStr = "Tuesday"
                    Case 3
                        dayStr = "Wednesday"
                    Case 4
                        dayStr = "Thursday"
                    Case 5
                        dayStr = "Friday"
                End Select

                For Each obj In ScheduleIDFooter.Controls
                    If obj.DataField = ("Has" + dayStr + i.ToString) Then
                        ' As in the detail section, a null value leaves the footer control's
                        ' visibility unchanged rather than hiding it.
                        If obj.value IsNot DBNull.Value And obj.value IsNot Nothing Then
                            If obj.value = 1 Then
                                obj.visible = True
                            Else
                                obj.visible = False
                            End If
                        End If
                    End If
                Next
            Next
        Next
    End Sub
End Class
