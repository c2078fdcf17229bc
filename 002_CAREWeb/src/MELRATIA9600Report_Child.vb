' A GrapeCity ActiveReports section report that adds a calculated RaceDescription field when data
' is initialized and fills it for each fetched record from five race flag fields. While formatting
' the detail section, it shows the regular-hours and vacation-hours text boxes only when their
' field values are not blank.
Partial Public Class MELRATIA9600Report_Child
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents chkLimitedEnglish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationHours As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub MELRATIA9600Report_Child_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize


        ' Registered here so that FetchData can set this calculated field on every record.
        Me.Fields.Add("RaceDescription")

    End Sub

    Private Sub MELRATIA9600Report_Child_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim race As String = ""
        ' Each flag equal to "Y" adds its code in fixed order 1 through 5, separated by ", ". For
        ' example, Asian and Caucasian give "2, 5", and no flags leave the field empty.
        If Me.Fields("Indian").Value = "Y" Then
            If Len(race) > 0 Then race += ", "
            race += "1"
        End If
        If Me.Fields("Asian").Value = "Y" Then
            If Len(race) > 0 Then race += ", "
            race += "2"
        End If
        If Me.Fields("Black").Value = "Y" Then
            If Len(race) > 0 Then race += ", "
            race += "3"
        End If
        If Me.Fields("Hawaiian").Value = "Y" Then
            If Len(race) > 0 Then race += ", "
            race += "4"
        End If
        If Me.Fields("Caucasian").Value = "Y" Then
            If Len(race) > 0 Then race += ", "
            race += "5"
        End If
        Me.Fields("RaceDescription").Value = race

    End Sub
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        Dim RegularHours As Object = Me.Fields("RegularHours").Value()
        Dim VacationHours As Object = Me.Fields("VacationHours").Value()

        ' A blank value hides the box, so that nothing prints for it.
        If RegularHours <> "" Then
            Me.txtRegularHours.Visible = True
        Else
            Me.txtRegularHours.Visible = False
        End If

        If VacationHours <> "" Then
            Me.txtVacationHours.Visible = True
        Else
            Me.txtVacationHours.Visible = False
        End If
    End Sub

End Class
