' Defines an ActiveReports report that adds a computed FamilyName field and fills it for each
' record from the primary first and last names. It also sets the user header, shows either the
' exception label or the register label, and labels each program footer total. DataInitialize must
' register the field before FetchData can assign it.
Imports GrapeCity.ActiveReports

Partial Public Class CashReceiptRegisterReport_Program

    Private Sub CashReceiptRegisterReport_Family_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")

    End Sub

    Private Sub CashReceiptRegisterReport_Family_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Runs once per record, so FamilyName holds the current row's combined name.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)

    End Sub

    Private Sub CashReceiptRegisterReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' A user name that is Nothing or empty leaves the header blank.
        If Me.Fields("UserName").Value IsNot Nothing AndAlso Len(Me.Fields("UserName").Value.ToString) > 0 Then
            txtUserNameHeader.Value = "For user " & Me.Fields("UserName").Value
        Else
            txtUserNameHeader.Value = ""
        End If

        ' The two labels always take opposite values, so exactly one of them shows.
        lblException.Visible = CBool(Me.Parameters("_IsExceptionReport").Value)
        lblRegister.Visible = Not CBool(Me.Parameters("_IsExceptionReport").Value)
    End Sub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format

        ' Only Nothing hides the header; an empty value still shows "For user ".
        If txtUserName.Value IsNot Nothing Then
            txtUserNameHeader.Value = "For user " & txtUserName.Value
            txtUserNameHeader.Visible = True
        Else
            txtUserNameHeader.Visible = False
        End If

    End Sub

    Private Sub ProgramNameFooter_Format(sender As Object, e As EventArgs) Handles ProgramNameFooter.Format

        ' For example, a program named "Alpha" produces "Alpha Total:".
        Me.lblProgramTotal.Text = txtProgramName.Value & " Total:"

    End Sub
End Class
