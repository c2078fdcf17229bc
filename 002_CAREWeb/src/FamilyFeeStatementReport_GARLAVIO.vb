' Builds an ActiveReports section report that prints a family fee statement. DataInitialize
' registers the calculated fields. FetchData fills them for each record from the bound agency,
' provider, family and statement-date fields. The Format handlers then adjust the detail, footer
' and header as they render. The @criLimitFamFeeTransactions parameter switches the report to an
' invoice showing only current charges, and FetchData, the footer and the page header each read it
' separately.
Public Partial Class FamilyFeeStatementReport_GARLAVIO

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FamilyFeeStatementReport_GARLAVIO_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Calculated fields must exist before FetchData assigns them, which is why they are added
        ' here.
        Fields.Add("StatementPeriod")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("ProviderCityStZip")
        Fields.Add("AgencyCityStZip")
        Fields.Add("CurrentCharges")
    End Sub

    Private Sub FamilyFeeStatementReport_GARLAVIO_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Me.Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)
        ' This overwrites the bound phone value in place for each record.
        Me.Fields("ProviderPhone").Value = Utilities.FixPhoneFormat(Me.Fields("ProviderPhone").Value)

        ' Both branches build the same text. A null or DBNull date becomes an empty string, so a
        ' missing start date yields "From  To " followed by only the stop date.
        If CBool(Me.Parameters("@criLimitFamFeeTransactions").Value) = True Then
            Dim d1 = Me.Fields("StatementStart").Value
            Dim d2 = Me.Fields("StatementStop").Value

            d1 = If(d1 Is Nothing Or d1 Is DBNull.Value, "", (DateTime.Parse(d1).ToShortDateString))
            d2 = If(d2 Is Nothing Or d2 Is DBNull.Value, "", (DateTime.Parse(d2).ToShortDateString))

            Me.Fields("StatementPeriod").Value = "From " & d1 & " To " & d2
        Else
            Dim d1 = Me.Fields("StatementStart").Value
            Dim d2 = Me.Fields("StatementStop").Value

            d1 = If(d1 Is Nothing Or d1 Is DBNull.Value, "", (DateTime.Parse(d1).ToShortDateString))
            d2 = If(d2 Is Nothing Or d2 Is DBNull.Value, "", (DateTime.Parse(d2).ToShortDateString))
            Me.Fields("StatementPeriod").Value = "From " & d1 & " To " & d2

        End If


        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        Me.Fields("ProviderCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("ProvCity").Value, Me.Fields("ProvState").Value, Me.Fields("ProvZipCode").Value, True)

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' The DBNull test comes first, and AndAlso skips the zero comparison when there is no
        ' value. A zero credit then prints as a blank instead of 0.
        If Me.txtCredit.Value IsNot DBNull.Value AndAlso Me.txtCredit.Value = 0 Then
            Me.txtCredit.Value = ""
        End If

    End Sub

    Private Sub FamilyIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilyIDFooter.Format
        ' Empty prior charges count as 0, so prior 25.50 plus current 40 gives 65.50. Current
        ' charges must already hold a number for CDec to succeed.
        Me.txtAmountDue.Value = CDec(Utilities.DefaultIfEmpty(Me.txtPriorCharges.Value, 0)) + CDec(Me.txtCurrentCharges.Value)
        Me.txtAmountDueStub.Value = CDec(Utilities.DefaultIfEmpty(Me.txtPriorCharges.Value, 0)) + CDec(Me.txtCurrentCharges.Value)

        ' When the amount due is zero or negative, TextBox19 and Label14 are hidden and the label
        ' is reset. Only a positive balance shows them.
        If Utilities.DefaultIfEmpty(Me.txtAmountDue.Value, 0) = 0 Then
            Me.lblTAD.Text = "Total Amount Due:"
            Me.TextBox19.Visible = False
            Me.Label14.Visible = False
        ElseIf Utilities.DefaultIfEmpty(Me.txtAmountDue.Value, 0) < 0 Then
            Me.lblTAD.Text = "Total Amount Due:"
            Me.TextBox19.Visible = False
            Me.Label14.Visible = False
        Else
            Me.TextBox19.Visible = True
            Me.Label14.Visible = True
        End If

        ' This block runs after the balance logic, so in invoice mode its values win. With prior
        ' 25.50 and current 40, the amount due becomes 40. Visibility then follows current charges
        ' alone.
        If CBool(Me.Parameters("@criLimitFamFeeTransactions").Value) = True Then
            Me.lblPriorCharges.Visible = False
            Me.txtPriorCharges.Visible = False
            Me.lblTotalAmountDue.Visible = False
            Me.txtAmountDue.Visible = False
            Me.lblCurrentCharges.Text = "Current Charges Due"
            Me.lblTAD.Text = "Current Amount Due"
            Me.txtAmountDue.Value = CDec(Me.txtCurrentCharges.Value)
            Me.txtAmountDueStub.Value = CDec(Me.txtCurrentCharges.Value)
            Me.TextBox19.Visible = CDec(Me.txtCurrentCharges.Value) > 0
            Me.Label14.Visible = CDec(Me.txtCurrentCharges.Value) > 0
            Me.lblAmountEnclosed.Visible = False
            Me.lnEnclosed.Visible = False
        End If

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Outside invoice mode, the designer's header text stays unchanged.
        If CBool(Me.Parameters("@criLimitFamFeeTransactions").Value) = True Then
            Me.lblPageHeader.Text = "Family Child Care Invoice"
        End If
    End Sub
End Class
