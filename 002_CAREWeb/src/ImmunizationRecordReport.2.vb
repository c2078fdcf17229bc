' Fills computed display fields for each record of an immunization report as the record is
' fetched. Names are joined, phone and zip are formatted through Utilities.FormatField, the two
' sex flags become one gender label, and the Hispanic flag becomes two complementary 0/1 fields.
' The Detail and InstructionsFooter format handlers do nothing.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "1. Report Events"

    ''' <summary>
    ''' Sets calculated report fields.
    ''' </summary>
    Private Sub ImmunizationRecordReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        '1. student
        Fields("StudentName").Value = Fields("LastName").Value + "," + Fields("FirstName").Value
        ' Joined with a comma and no space, giving "Last,First".
        Fields("ParentName").Value = Fields("PrimaryLastName").Value + "," + Fields("PrimaryFirstName").Value
        Fields("PrimaryHomePhone_formatted").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("ZipCode_formatted").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' The male flag is tested first, so a record with both flags set to 1 shows "Male".
        If Fields("SexMale").Value = 1 Then
            Fields("Gender").Value = "Male"
        ElseIf Fields("SexFemale").Value = 1 Then
            Fields("Gender").Value = "Female"
        Else
            Fields("Gender").Value = ""
        End If
        ' Exactly one of these two fields is 1. Any Hispanic value other than 1, such as 0, counts
        ' as not Hispanic.
        Fields("IsHispanic").Value = If(Fields("Hispanic").Value = 1, 1, 0)
        Fields("IsNotHispanic").Value = If(Fields("Hispanic").Value = 1, 0, 1)


    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

    End Sub

    Private Sub InstructionsFooter_Format(sender As Object, e As EventArgs) Handles InstructionsFooter.Format

    End Sub

#End Region

End Class
