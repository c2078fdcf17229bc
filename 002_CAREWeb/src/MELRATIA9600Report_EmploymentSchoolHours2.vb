' Before each detail row prints, this code cleans up the seven weekday text boxes and lines them
' up as one row. It first removes one line feed from each non-null day value, then gives all seven
' boxes the height of the tallest one, and sizes the day label and the date box to match.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class MELRATIA9600Report_EmploymentSchoolHours2
    Private Sub Detail1_BeforePrint(sender As Object, e As EventArgs) Handles Detail1.BeforePrint
        ' DBNull values are skipped, and only the first line feed is removed, so later line breaks
        ' in the same value stay.
        If txtMonday.Value IsNot DBNull.Value Then txtMonday.Value = ReplaceFirst(CStr(txtMonday.Value), vbLf, "")
        If txtTuesday.Value IsNot DBNull.Value Then txtTuesday.Value = ReplaceFirst(CStr(txtTuesday.Value), vbLf, "")
        If txtWednesday.Value IsNot DBNull.Value Then txtWednesday.Value = ReplaceFirst(CStr(txtWednesday.Value), vbLf, "")
        If txtThursday.Value IsNot DBNull.Value Then txtThursday.Value = ReplaceFirst(CStr(txtThursday.Value), vbLf, "")
        If txtFriday.Value IsNot DBNull.Value Then txtFriday.Value = ReplaceFirst(CStr(txtFriday.Value), vbLf, "")
        If txtSaturday.Value IsNot DBNull.Value Then txtSaturday.Value = ReplaceFirst(CStr(txtSaturday.Value), vbLf, "")
        If txtSunday.Value IsNot DBNull.Value Then txtSunday.Value = ReplaceFirst(CStr(txtSunday.Value), vbLf, "")
        ' The seven heights are cast to Decimal so Max can compare them as one type.
        Dim dblMaxHeight As Decimal = {CDec(txtMonday.Height), CDec(txtTuesday.Height), CDec(txtWednesday.Height), CDec(txtThursday.Height), CDec(txtFriday.Height), CDec(txtSaturday.Height), CDec(txtSunday.Height)}.Max()
        txtMonday.Height = dblMaxHeight
        txtTuesday.Height = dblMaxHeight
        txtWednesday.Height = dblMaxHeight
        txtThursday.Height = dblMaxHeight
        txtFriday.Height = dblMaxHeight
        txtSaturday.Height = dblMaxHeight
        txtSunday.Height = dblMaxHeight
        ' The label and the box are 0.167 taller than the tallest day box; for example, 0.5 gives
        ' 0.667.
        lblDays.Height = CSng(dblMaxHeight + 0.167)
        boxDates.Height = CSng(dblMaxHeight + 0.167)
    End Sub

    Public Function ReplaceFirst(expression As String, find As String, replacement As String) As String
        ' For example, "8:00" & vbLf & "5:00" gives Place 4, and the result is "8:005:00".
        Dim Place As Integer = expression.IndexOf(find)
        If Place < 0 Then Return expression
        ReplaceFirst = expression.Remove(Place, find.Length).Insert(Place, replacement)
    End Function
End Class
