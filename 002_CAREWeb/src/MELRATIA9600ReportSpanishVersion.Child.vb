' Builds a race code list for each record into a calculated field, and shows or hides the two
' hours boxes on each detail row. DataInitialize registers the field so FetchData can assign it
' for every fetched record. Detail1_Format then reads the bound hours fields while laying out the
' row.
Imports GrapeCity.ActiveReports.Document

Partial Public Class MELRATIA9600ReportSpanish_Child
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents chkLimitedEnglish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationHours As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers RaceDescription as an unbound field; FetchData writes to it by name, so it has to
    ''' exist before the first fetch.
    ''' </summary>
    Private Sub MELRATIA9600ReportSpanish_Child_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("RaceDescription")
    End Sub

    Private Sub MELRATIA9600ReportSpanish_Child_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'Race Description
        Dim RaceList As String = ""
        If Fields("Indian").Value = "Y" Then
            If Len(RaceList) > 0 Then RaceList &= ", "
            RaceList &= "1"
        End If
        If Fields("Asian").Value = "Y" Then
            If Len(RaceList) > 0 Then RaceList &= ", "
            RaceList &= "2"
        End If
        If Fields("Black").Value = "Y" Then
            If Len(RaceList) > 0 Then RaceList &= ", "
            RaceList &= "3"
        End If
        If Fields("Hawaiian").Value = "Y" Then
            If Len(RaceList) > 0 Then RaceList &= ", "
            RaceList &= "4"
        End If
        If Fields("Caucasian").Value = "Y" Then
            If Len(RaceList) > 0 Then RaceList &= ", "
            RaceList &= "5"
        End If
        Fields("RaceDescription").Value = RaceList
    End Sub
    ''' <summary>
    ''' A hours box is hidden whenever its field value equals an empty string, so blank hours print
    ''' nothing.
    ''' </summary>
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        Dim regHours As Object = Me.Fields("RegularHours").Value
        Dim vacHours As Object = Me.Fields("VacationHours").Value

        If regHours <> "" Then
            Me.txtRegularHours.Visible = True
        Else
            Me.txtRegularHours.Visible = False
        End If

        If vacHours <> "" Then
            Me.txtVacationHours.Visible = True
        Else
            Me.txtVacationHours.Visible = False
        End If
    End Sub
End Class
