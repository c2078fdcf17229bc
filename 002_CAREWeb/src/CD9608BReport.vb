' Fills an ActiveReports section report from its parameters: fields are declared when data
' initializes, then each fetch copies matching parameter values into them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class CD9608BReport

#Region " Initialization "

    Private Sub CD9608BReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' These names must match the Fields lookups in FetchData, which runs afterwards.
        Fields.Add("VendorNumber")
        Fields.Add("AgencyContact")
        Fields.Add("AgencyName")
        Fields.Add("TelephoneNumber")
    End Sub


#End Region

    Private Sub CD9608BReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Each parameter name is the field name with a leading underscore.
        Fields("VendorNumber").Value = Parameters("_VendorNumber").Value
        Fields("AgencyContact").Value = Parameters("_AgencyContact").Value
        Fields("AgencyName").Value = Parameters("_AgencyName").Value
        Fields("TelephoneNumber").Value = Parameters("_TelephoneNumber").Value
    End Sub

End Class
