Public Class SetupAgencyReport

    ' create a custom field in DataInitialize
    Private Sub SetupAgencyReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' TextBox7 binds to this calculated field, so it must be added before any record is
        ' fetched.
        MyBase.Fields.Add("FormattedPhone")
    End Sub

    ' set the field value in FetchData
    Private Sub SetupAgencyReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Runs once per record and reads the source's Phone column.
        MyBase.Fields("FormattedPhone").Value = Utilities.FormatField(MyBase.Fields("Phone").Value, "PhoneNumber")
    End Sub
End Class
