''' <summary>
''' Adds two calculated name fields when the report initializes, then fills them for each fetched
''' record by passing the source first and last name fields to Utilities.FixName.
''' </summary>
Public Class ProviderPaymentWaivedDelinquentFeeReport
    Private Sub ProviderPaymentWaivedDelinquentFeeReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
    End Sub

    Private Sub ProviderPaymentWaivedDelinquentFeeReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' This relies on DataInitialize having added FamilyName and ChildName first, because this
        ' handler only assigns their values.
        Fields("FamilyName").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 0)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 0)
    End Sub

End Class
