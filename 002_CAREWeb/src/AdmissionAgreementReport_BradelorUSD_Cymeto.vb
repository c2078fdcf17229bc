' Adds a computed AgencyFooter field at data initialization, then for each fetched record
' upper-cases Agency and builds the footer text from that upper-cased name.
Imports GrapeCity.ActiveReports

Public Class AdmissionAgreementReport_BradelorUSD_Cymeto

    ''' <summary>
    ''' Registering the field here lets FetchData assign AgencyFooter.
    ''' </summary>
    Private Sub AdmissionAgreementReport_BradelorUSD_Cymeto_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyFooter")
    End Sub

    ''' <summary>
    ''' Agency needs a value here, since ToString is called on it.
    ''' </summary>
    Private Sub AdmissionAgreementReport_BradelorUSD_Cymeto_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' format the agency name as upper case
        Me.Fields("Agency").Value = Me.Fields("Agency").Value.ToString.ToUpper

        ' build the footer string
        Me.Fields("AgencyFooter").Value = "The " & Me.Fields("Agency").Value & " is operated on a non-discriminatory basis. Eligible children " &
            "are served without regard to sex, sexual orientation, gender, ethnicity, race ancestry, origin, religion, " &
            "color, or disability. The program refrains from religious instruction or worship."
    End Sub

End Class
