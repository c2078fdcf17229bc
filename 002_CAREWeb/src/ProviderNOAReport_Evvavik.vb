' Builds a provider notice report. DataInitialize registers four calculated fields, and FetchData
' fills them for each record from the source fields. The notes footer is hidden when the notes are
' empty. Detail rows hide a weekday text box when its value repeats the previous row's, using two
' private fields that carry the last row's values from one Detail_Format call to the next.
Partial Public Class ProviderNOAReport_Evvavik

    Private regularWeekdayValue As String
    Private vacationWeekdayValue As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' These fields must be registered here so that FetchData can assign them for each record.
    ''' </summary>
    Private Sub ProviderNOAReport_Evvavik_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("PrintDate")
    End Sub

    Private Sub ProviderNOAReport_Evvavik_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        ' For example, AgencyCityState "Town, ST" and AgencyZipCode "12345" give "Town, ST 12345".
        Fields("AgencyCityStateZip").Value = Fields("AgencyCityState").Value & " " & Fields("AgencyZipCode").Value
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        Fields("PrintDate").Value = System.DateTime.Today
    End Sub

    Private Sub NotesFooter_Format(sender As Object, e As EventArgs) Handles NotesFooter.Format
        NotesFooter.Visible = Utilities.DefaultIfEmpty(txtNotes.Value, Nothing) IsNot Nothing
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A weekday repeated from the previous row is hidden, so rows Mon, Mon, Tue print Mon,
        ' blank, Tue.
        If Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If
        ' This is saved after the comparison so that the next row is compared against this one.
        regularWeekdayValue = Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "")

        If Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            txtVacationWeekDay.Visible = False
        Else
            txtVacationWeekDay.Visible = True
        End If
        vacationWeekdayValue = Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "")
    End Sub

End Class
