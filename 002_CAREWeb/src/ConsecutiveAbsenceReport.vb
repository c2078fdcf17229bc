Imports GrapeCity.ActiveReports

Public Class ConsecutiveAbsenceReport

    'Programmer Notes:
    'The underlying SQL calls the stored procedure srptChildAbsence
    'In this report you can copy the DetailHeader and DetailFooter
    'sections as needed for controls you need to show once for each record
    'e.g., ChildName
    'Copy the SortIDFooter to perform any summary totals at the end of each person

    Private Sub ConsecutiveAbsenceReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

    End Sub

    Private Sub ConsecutiveAbsenceReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Always Run
        txtStartDate.Value = Me.Parameters("_StartDate").Value()
        txtStopdate.Value = Me.Parameters("_StopDate").Value()
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        'Always Run
        'Remove leading carriage return
        If txtAttendanceDate.Value IsNot DBNull.Value Then
            ' Trim strips spaces only, so the line feed is taken out first. Example: " " & vbLf &
            ' "A " becomes "A".
            txtAttendanceDate.Value = Trim(ReplaceFirst(txtAttendanceDate.Value, vbLf, ""))
        End If
        If txtAbsCode.Value IsNot DBNull.Value Then
            txtAbsCode.Value = Trim(ReplaceFirst(txtAbsCode.Value, vbLf, ""))
        End If
        If txtAbsName.Value IsNot DBNull.Value Then
            txtAbsName.Value = Trim(ReplaceFirst(txtAbsName.Value, vbLf, ""))
        End If
        'Give all textboxes the height of the tallest textbox in the row
        Dim Height As Decimal
        ' Heights are read after the boxes have grown, so the row borders line up. Example: 0.38,
        ' 0.38 and 0.57 all become 0.57.
        Height = Linq.Enumerable.Max(New Decimal() {txtCounter.Height, txtChildName.Height, txtProviderName.Height, txtClassroom.Height,
        txtAttendanceDate.Height, txtAbsCode.Height, txtAbsName.Height})
        txtCounter.Height = Height
        txtChildName.Height = Height
        txtProviderName.Height = Height
        txtClassroom.Height = Height
        txtAttendanceDate.Height = Height
        txtAbsCode.Height = Height
        txtAbsName.Height = Height
    End Sub
    'Function added to support carriage returns, otherwise trim function won't work
    Public Function ReplaceFirst(expression As String, find As String, replacement As String) As String
        Dim location = expression.IndexOf(find)
        If location < 0 Then
            Return expression
        End If
        ' Only the first occurrence is replaced; later line feeds stay in the text.
        Return expression.Remove(location, find.Length).Insert(location, replacement)
    End Function

    Private Sub CriteriaHeader_Format(sender As Object, e As EventArgs) Handles CriteriaHeader.Format
        'Always Run
        Dim DataSourceNum As String = Me.Parameters("_DataSource").Value
        ' Any value other than 1, including 2, shows "Schedule". CDbl throws if the parameter is
        ' empty or not numeric, and this value replaces whatever the DataSource field supplied.
        txtDataSource.Value = If(CDbl(DataSourceNum) = 1, "Attendance", "Schedule")
    End Sub
End Class
