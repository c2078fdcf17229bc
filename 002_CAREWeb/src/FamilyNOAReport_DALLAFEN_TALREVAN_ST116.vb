' Builds per-record display values for a section report: a combined city, state and zip field, a
' reformatted agency phone, and a label joining family name with case number.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST116

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST116_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Added at DataInitialize so the calculated field exists before FetchData fills it for
        ' each record.
        Me.Fields.Add("CityStateZip")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST116_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'Assign formatted Address / Zip for Display
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")

        txtAgencyPhone.Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("Phone").Value, ""))

        txtFamCaseNum.Value = Fields("FamilyName").Value & " " & Fields("CaseNumber").Value
    End Sub

End Class
