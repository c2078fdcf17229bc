' Builds the display values for a provider report and controls what its footer and detail rows
' show. At initialization it registers the calculated fields, which each data fetch then fills
' from the source fields. The notes footer is hidden when the notes are empty. Detail rows hide a
' weekday label that repeats the previous row's, using two class fields that carry the last value
' from row to row, so rows must be formatted in order.
Public Partial Class ProviderNOAReport_Evvavik_Spanish

    Private Sub ProviderNOAReport_Evvavik_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Calculated fields are registered here so that FetchData can assign them values.
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("PrintDate")
    End Sub

    Private Sub ProviderNOAReport_Evvavik_Spanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Format phone number
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        ' Create CityStateZip
        Fields("AgencyCityStateZip").Value = Fields("AgencyCityState").Value & " " & Fields("AgencyZipCode").Value

        ' Create ProviderAddress
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value

        ' Create City/State/Zip
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' Set Print Date
        Fields("PrintDate").Value = Date.Today

    End Sub

    Private Sub NotesFooter_Format(sender As Object, e As EventArgs) Handles NotesFooter.Format
        ' The footer shows only when DefaultIfEmpty gives something other than Nothing for the
        ' notes value.
        NotesFooter.Visible = Not (Utilities.DefaultIfEmpty(txtNotes.Value, Nothing) Is Nothing)
    End Sub

    ' Display weekday headers only when values change
    Dim regularWeekdayValue As String
    Dim vacationWeekdayValue As String
    ''' <summary>
    ''' Before the first row, both stored values are Nothing, which VB string comparison treats as
    ''' equal to "". So an empty first weekday stays hidden and a non-empty one shows.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Hide WeekdayHeader when same as previous value
        If Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            ' For example, rows Mon, Mon, Tue show the label on the first and third rows only.
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If

        ' Set Previous value
        regularWeekdayValue = Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "")


        ' Hide WeekdayHeader when same as previous value
        If Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            txtVacationWeekDay.Visible = False
        Else
            txtVacationWeekDay.Visible = True
        End If

        ' Set Previous value
        vacationWeekdayValue = Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "")

    End Sub

End Class
