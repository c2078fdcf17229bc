Imports GrapeCity.ActiveReports

Public Class RateTypeExceptionReport

    'SUBROUTINES
    Private Sub RateTypeExceptionReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        'Create calculated fields in dataset
        Me.Fields.Add("FamilyName")
        ' These names must match the DataField of TextBox3 and TextBox10.
        Me.Fields.Add("ChildName")
    End Sub

    ''' <summary>
    ''' Runs once per record, so each name is rebuilt from the current row.
    ''' </summary>
    Private Sub RateTypeExceptionReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'Fill calculated fields in dataset
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, Utilities.NameType.clientFirstLast)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, Utilities.NameType.clientFirstLast)
    End Sub

    ''' <summary>
    ''' Header shows for every sort ID except 1; a Nothing value converts to 0 and keeps it visible.
    ''' </summary>
    Private Sub RateTypeExceptionReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'If it was asked to do so, hide GroupIDHeader
        Me.GroupIDHeader.Visible = Not (Convert.ToInt32(Me.Parameters("@criSortID").Value) = 1)
    End Sub
End Class
