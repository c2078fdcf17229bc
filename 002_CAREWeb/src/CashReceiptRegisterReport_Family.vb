''' <summary>
''' Builds a family-level cash receipt register section. A computed FamilyName field is declared
''' when the report's data initializes and filled for each record from the primary first and last
''' names. At report start, the header shows the user name, and the _IsExceptionReport parameter
''' picks which title label is shown.
''' </summary>
Public Class CashReceiptRegisterReport_Family

    Private Sub CashReceiptRegisterReport_Family_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' Declared here so that FetchData can assign it for every record.
        Fields.Add("FamilyName")
    End Sub

    Private Sub CashReceiptRegisterReport_Family_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Fields("FamilyName").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 0)
    End Sub
    Private Sub CashReceiptRegisterReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' An empty user name counts the same as a missing one and blanks the header.
        If (Fields.Item("UserName").Value IsNot Nothing AndAlso Len(Fields.Item("UserName").Value.ToString) > 0) Then
            txtUserNameHeader.Value = "For user " & Fields.Item("UserName").Value
        Else
            txtUserNameHeader.Value = ""
        End If
        'Exceptions Report
        lblExceptions.Visible = Parameters("_IsExceptionReport").Value
        'Register Report
        lblRegister.Visible = Not CBool(Parameters("_IsExceptionReport").Value)
    End Sub
    Private Sub ReportHeader_Format(sender As Object, e As EventArgs)
        If txtUserName.Value IsNot Nothing Then
            txtUserNameHeader.Value = "For user " & txtUserName.Value
            txtUserNameHeader.Visible = True
        Else
            txtUserNameHeader.Visible = False
        End If
    End Sub
End Class
