' Fills three calculated report fields for each record with the family name and the family and
' agency city-state-zip lines, formatted by Utilities helpers.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class CashReceiptRegisterReport_Family_MimeNo
    ''' <summary>
    ''' Fields added here exist before fetching starts, so FetchData can assign them for each
    ''' record.
    ''' </summary>
    Private Sub CashReceiptRegisterReport_Family_MimeNo_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("AgencyCityStZip")
    End Sub

    ''' <summary>
    ''' Reads source columns of the current record, which the bound data must supply.
    ''' </summary>
    Private Sub CashReceiptRegisterReport_Family_MimeNo_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("FamilyName").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 0)

        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True)
        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, True)

    End Sub
End Class
