''' <summary>
''' Adds an AgencyFooter field when the report's data initializes, then on each fetched record
''' uppercases the Agency value and builds the footer sentence from it; the field must exist before
''' FetchData assigns it.
''' </summary>
Public Class AdmissionAgreementReport_BradelorUSD_StatePreschool

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub AdmissionAgreementReport_BradelorUSD_StatePreschool_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        'add new field
        Fields.Add("AgencyFooter")

    End Sub

    Private Sub AdmissionAgreementReport_BradelorUSD_StatePreschool_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Fields("Agency").Value = Fields("Agency").Value.ToString.ToUpper()

        ' Runs after the uppercasing above, so the footer repeats the agency name in capitals.
        Fields("AgencyFooter").Value = "The " & Fields("Agency").Value & " is operated on a non-discriminatory basis. Eligible children are served without regard to sex, sexual orientation, gender, ethnicity, race ancestry, origin, religion, color, or disability. The program refrains from religious instruction or worship."

    End Sub

End Class
